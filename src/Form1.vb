' Partial main form holding public string fields for screen resolution and latest version, date
' and build, plus a user32 ShowWindow import.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public curscreenres As String
    Public latestversion As String
    Public latestdate As String
    Public latestbuild As String

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ShowWindow applies the nCmdShow show state to the window handle hWnd, returning nonzero when
    ''' that window was previously visible.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32", EntryPoint:="ShowWindow", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> _
    Public Shared Function ShowWindow(ByVal hWnd As Integer, ByVal nCmdShow As Int32) As Integer
    End Function

End Class
