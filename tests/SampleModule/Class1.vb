''' <summary>The module's entry: loader() leaves the file "module loaded" in the current folder.</summary>
Public Class Class1
    Public Sub loader()
        System.IO.File.WriteAllText("module loaded", "Tasklistz")
    End Sub
End Class
