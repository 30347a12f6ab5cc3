' Stand-in for TalneVia's updater CGUIAUPD32.exe, which stubs/UpdateServer serves and TalneVia
' downloads and starts to install an update. It installs nothing: it records that it ran,
' appending a line to CGUIAUPD32.log in the current folder (TalneVia's working folder).
Module Updater
    Sub Main(args As String())
        Dim line = DateTime.Now.ToString("s") & " CGUIAUPD32 ran " & String.Join(" ", args)
        IO.File.AppendAllText("CGUIAUPD32.log", line & Environment.NewLine)
        Console.WriteLine(line)
    End Sub
End Module
