''' <summary>
''' A temporary working folder for one test: the program's Windows paths are file names in it.
''' It holds C:\cgui, as the installer leaves it, and becomes the current directory.
''' </summary>
Public Class TestFolder
    Implements IDisposable
    Public ReadOnly Path As String
    Private ReadOnly previous As String = Environment.CurrentDirectory

    Public Sub New()
        Path = IO.Path.Combine(IO.Path.GetTempPath(), "talnevia-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(IO.Path.Combine(Path, "C:\cgui"))
        Environment.CurrentDirectory = Path
    End Sub

    ''' <summary>The full path of a Windows path inside this folder.</summary>
    Public Function Item(windowsPath As String) As String
        Return IO.Path.Combine(Path, windowsPath)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = previous
        Try
            Directory.Delete(Path, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' Drives forms as a user would: waits for a form to open, then acts on it from the message loop
''' that the test's own call (often a ShowDialog) runs.
''' </summary>
Public Module Ui
    Public Sub WhenShown(Of T As Form)(action As Action(Of T), Optional timeoutMs As Integer = 20000)
        WhenOpen(Function(f) TypeOf f Is T, Sub(f) action(CType(f, T)), timeoutMs)
    End Sub

    ''' <summary>Answers the next message box (MsgBox) with the button of that text.</summary>
    Public Sub AnswerMessageBox(button As String, Optional seen As Action(Of Form) = Nothing, Optional timeoutMs As Integer = 20000)
        WhenOpen(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(box)
                     If seen IsNot Nothing Then seen(box)
                     box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
                 End Sub, timeoutMs)
    End Sub

    Public Sub WhenOpen(match As Func(Of Form, Boolean), action As Action(Of Form), Optional timeoutMs As Integer = 20000)
        Dim started = Environment.TickCount
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso match(x))
                                  If f IsNot Nothing OrElse Environment.TickCount - started > timeoutMs Then
                                      poll.Stop()
                                      poll.Dispose()
                                  End If
                                  If f IsNot Nothing Then action(f)
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Starts the dock as the program does: the default Form1, shown, so its Load runs.</summary>
    Public Function StartDock() As TalneVia.Form1
        Dim dock = TalneVia.My.MyProject.Forms.Form1
        dock.Show()
        Return dock
    End Function

    ''' <summary>Closes every open form and the default instances.</summary>
    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        TalneVia.My.MyProject.Forms.Form1 = Nothing
        TalneVia.My.MyProject.Forms.OngoingThing = Nothing
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time is up; returns the condition.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional timeoutMs As Integer = 20000) As Boolean
        Dim started = Environment.TickCount
        While Not condition()
            If Environment.TickCount - started > timeoutMs Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function
End Module
