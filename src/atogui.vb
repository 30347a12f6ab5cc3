''' <summary>
''' Activate Windows: installs the product key typed, if any (slmgr.vbs /ipk), then activates
''' online (slmgr.vbs /ato), both through cscript, and shows what slmgr answered.
''' </summary>
Public Class atogui

    Private Sub atogui_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
    End Sub

    ''' <summary>
    ''' Runs slmgr.vbs under cscript with the given arguments and returns all it printed to standard
    ''' output; //nologo keeps cscript's banner out of that text.
    ''' </summary>
    Private Function slmgr(ByVal arguments As String) As String
        Dim psi As New ProcessStartInfo("cscript", "//nologo c:\windows\system32\slmgr.vbs " & arguments)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.CreateNoWindow = True
        Using p As Process = Process.Start(psi)
            ' Reading to the end before WaitForExit keeps the call from stalling when the output
            ' fills the pipe.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim answer As String = ""
            ' With an empty key box only /ato runs; otherwise the /ipk output comes first, then a
            ' newline, then the /ato output.
            If TextBox1.Text <> "" Then
                OngoingThing.log("[Activate Windows] Installing the product key...")
                answer = slmgr("/ipk " & TextBox1.Text) & Environment.NewLine
            End If
            OngoingThing.log("[Activate Windows] Activating online...")
            answer = answer & slmgr("/ato")
            Dim resultBox As New successbox
            resultBox.Label2.Text = answer
            resultBox.ShowDialog()
        Catch ex As Exception
            OngoingThing.log("[Activate Windows] Unable to run slmgr.vbs through cscript: " & ex.Message.ToString)
            MsgBox("Unable to activate Windows: " & ex.Message.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
