' Maps a network share to a free drive letter by running the Windows net use command. On load, the
' drive box is filled with letters whose root directory is absent. The drive box accepts only
' those entries. Clicking Button1 builds the command from the path, username and password boxes,
' then checks whether the chosen drive root now exists.
Imports System.Threading

Public Class mnd

    Private Sub mnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Opacity = Form1.appopacit
        Dim letters As String = "a,b,c,d,e,f,g,h,i,j,k,l,m,n,o,p,q,r,s,t,u,v,w,x,y,z"
        Dim AlphabetList() As String = letters.Split(",")
        Debug.WriteLine("Detecting disks, A-Z...")
        ' A letter is listed only when its root is missing, so the list offers unused letters; if
        ' C:\ exists, "c:" is left out.
        For Each alphadrive As String In AlphabetList
            If My.Computer.FileSystem.DirectoryExists(alphadrive + ":\") Then
            Else
                SelectedDrive.Items.Add(alphadrive + ":")
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Shared Function QuoteArg(value As String) As String
        ' Embedded quotes are removed rather than escaped, so ab"c becomes "abc".
        Return """" & value.Replace("""", "") & """"
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The group box is disabled while the attempt runs and is enabled again at the end on
        ' every path, including an empty path.
        GroupBox1.Enabled = False


        If SelectedPath.Text = "" Then
            MsgBox("No Drive Path")
        Else
            Try
                If SelectedUsername.Text = "" Then
                    ' The drive text is not quoted; the TextChanged check keeps it to a listed
                    ' entry or empty.
                    System.Diagnostics.Process.Start("net", "use " & SelectedDrive.Text & " " & QuoteArg(SelectedPath.Text))
                Else
                    System.Diagnostics.Process.Start("net", "use " & SelectedDrive.Text & " " & QuoteArg(SelectedPath.Text) & " /USER:" & QuoteArg(SelectedUsername.Text) & " " & QuoteArg(SelectedPassword.Text))
                End If

                ' Process.Start does not wait for net to finish, so success is judged after a
                ' fixed 4-second pause that blocks the form. A slower mapping reports failure, and
                ' so does one without a drive letter.
                System.Threading.Thread.Sleep(4000)
                If SelectedDrive.Text <> "" AndAlso My.Computer.FileSystem.DirectoryExists(SelectedDrive.Text & "\") Then
                    MsgBox("Drive successfully mapped.", MsgBoxStyle.Information)
                    Me.Close()
                Else
                    MsgBox("Failed to map drive.", MsgBoxStyle.Critical)
                End If
            Catch ex As Exception

            End Try

        End If
        Try
            GroupBox1.Enabled = True
        Catch es As Exception

        End Try
    End Sub

    Private Sub SelectedDrive_TextChanged(sender As Object, e As EventArgs) Handles SelectedDrive.TextChanged
        ' Typing "q" alone triggers the message, because only whole entries like "q:" match.
        If SelectedDrive.Items.Contains(SelectedDrive.Text) OrElse SelectedDrive.Text = "" Then
        Else
            MsgBox("Invalid drive specification")
            SelectedDrive.Text = Nothing
        End If
    End Sub
End Class
