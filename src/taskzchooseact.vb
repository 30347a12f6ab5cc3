''' <summary>
''' Acts on every running process whose name is held in the form's Tag, which must be set before the
''' form loads; with no name, the form says so and closes. Three picture buttons either ask each
''' matching process to close its main window, force-end each one, or bring each one to the front
''' restored. Each action looks the processes up again by that name, then calls tasklistz.ssreload
''' and closes the form, so the list is reloaded after every choice.
''' </summary>
Public Class taskzchooseact
    Public Declare Function ShowWindow Lib "user32" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub taskzchooseact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Me.Tag = "" Then
            MsgBox("Process not identified....")
            Me.Close()
        Else

        End If


        ' Equal minimum and maximum sizes fix the form at its designed size, and with the control
        ' box hidden the buttons are the way out.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size

        Me.ControlBox = False
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Dim ps As Process() = Process.GetProcessesByName(CStr(Me.Tag))

        ' The first lookup only decides whether to act; the loop queries again, so it uses the
        ' processes running at that moment.
        If ps.Count > 0 Then
            Try


                For Each sp As Process In Process.GetProcessesByName(CStr(Me.Tag))
                    ' CloseMainWindow only sends a close request, so the process may prompt the
                    ' user or ignore it rather than end.
                    sp.CloseMainWindow()
                Next

            Catch ex As Exception

            End Try
        End If

        tasklistz.ssreload()
        Me.Close()

    End Sub


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        Dim ps As Process() = Process.GetProcessesByName(CStr(Me.Tag))

        If ps.Count > 0 Then
            Try


                For Each sp As Process In Process.GetProcessesByName(CStr(Me.Tag))
                    ' One instance that cannot be ended is reported, and the rest are still ended.
                    Try
                        sp.Kill()
                    Catch ex As Exception
                        MsgBox("Unable to end " & sp.ProcessName & " (" & sp.Id & "): " & ex.Message.ToString, MsgBoxStyle.Critical)
                    End Try
                Next

            Catch ex As Exception

            End Try
        End If

        tasklistz.ssreload()
        Me.Close()

    End Sub

    Public Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim ps As Process() = Process.GetProcessesByName(CStr(Me.Tag))

        If ps.Count > 0 Then
            Try


                For Each sp As Process In Process.GetProcessesByName(CStr(Me.Tag))
                    Try
                        AppActivate(sp.Id)

                        ' 9 is the Win32 SW_RESTORE command, which restores a minimised window
                        ' after AppActivate focuses it; an error on one process is swallowed so
                        ' the rest are still handled.
                        ShowWindow(sp.MainWindowHandle.ToInt32(), 9)

                    Catch ex As Exception

                    End Try
                Next

            Catch ex As Exception

            End Try
        End If

        tasklistz.ssreload()
        Me.Close()

    End Sub


End Class
