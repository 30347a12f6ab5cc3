' A settings window whose pages sit in one tab control. On load it fixes the window size, places
' the tab control and opens the home page. Each button and the picture box only changes
' TabControl1.SelectedTab, so moving between pages never carries state from one page to another.
Imports System.Windows.Forms
Imports System.Resources
Public Class CSv2
    Private Sub CSv2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Size(783, 550)
        TabControl1.Location = New Point(-6, 34)
        Me.Text = "CSv2 (infdev CoreSettings App)"
        ' Opens on the home page whichever tab was selected in the designer.
        TabControl1.SelectedTab = SettingsHomeScreen
    End Sub

    '###########################
    '# EXTERNAL BUTTONS
    '###########################

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The picture box works as a home button from any page.
        TabControl1.SelectedTab = SettingsHomeScreen
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TabControl1.SelectedTab = talneviasettingspage
    End Sub

    ''' <summary>
    ''' Enter runs on every visit to this page, so Button7 and Button10 are disabled again each time
    ''' it is shown.
    ''' </summary>
    Private Sub talneviasettingspage_Enter(sender As Object, e As EventArgs) Handles talneviasettingspage.Enter
        'uninstall is not already written in, lol, so remove that option and the automatic updater is disabled.
        Button7.Enabled = False
        Button10.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TabControl1.SelectedTab = networkandinternetpage
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TabControl1.SelectedTab = displaypage
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TabControl1.SelectedTab = updpage
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TabControl1.SelectedTab = diagpage
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Like the other buttons, this only switches pages and loads no settings.
        TabControl1.SelectedTab = advpage
    End Sub
End Class
