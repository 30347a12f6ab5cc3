''' <summary>
''' Lists launcher entries kept as ".AppL" text files in c:\cgui\cspp, each holding a program path.
''' initfmgrappl builds the grid from those file names on load, on rescan and after adding or
''' scanning, and a double-click reads the chosen file and starts the path inside. The common-apps
''' scan pairs lines of two resource lists and writes an entry for each path that exists. Grid text
''' must match the file name, because launching rebuilds the path from the cell.
''' </summary>
Public Class fmgrAppL
    ''' <summary>
    ''' Must equal the scanned folder plus a trailing backslash, so Replace turns
    ''' "c:\cgui\cspp\Notepad.AppL" into "Notepad".
    ''' </summary>
    Dim InstDir As String = "c:\cgui\cspp\"
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub fmgrAppL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        initfmgrappl()
    End Sub
    ''' <summary>
    ''' Kept across recursive calls and later rescans; the form gives up once it reaches 2.
    ''' </summary>
    Dim retrycount As Integer = 0
    Public Sub initfmgrappl()
        If My.Computer.FileSystem.DirectoryExists("c:\cgui\cspp") = True Then
            Try
                Try
                    ' Clearing first stops a rescan from adding duplicate rows.
                    DataGridView1.Rows.Clear()
                Catch ex As Exception
                End Try
                For Each File In My.Computer.FileSystem.GetFiles("c:\cgui\cspp")
                    Dim File2 As String = File
                    File2 = File2.Replace(InstDir, Nothing)
                    File2 = File2.Replace(".AppL", Nothing)
                    DataGridView1.Rows.Insert(0, File2)
                Next

            Catch myEx As Exception
            End Try

        Else
            ' A missing folder is created and the method calls itself; after two attempts it shows
            ' a message and closes the form.
            If retrycount = 2 Then
                MsgBox("Failure to create directory. Cannot launch")
                Me.Close()
            Else
                Try
                    My.Computer.FileSystem.CreateDirectory("c:\cgui\cspp")
                Catch myex As Exception
                End Try
                retrycount = retrycount + 1
                initfmgrappl()
            End If
        End If
        ' Sorting makes the insert-at-top order irrelevant.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' The cell text plus ".AppL" names the entry file, and its whole text is the start
            ' target.
            Dim apppath As String = My.Computer.FileSystem.ReadAllText(InstDir & DataGridView1.CurrentCell.Value.ToString & ".AppL")
            Try
                Process.Start(apppath)
            Catch ex As Exception
                MsgBox("Unable to start the application.")
            End Try
        Catch myex As Exception
            MsgBox("Unable to start the application.")
        End Try
    End Sub

    Private Sub RescanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RescanToolStripMenuItem.Click
        initfmgrappl()
    End Sub

    Private Sub AddAnApplicationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddAnApplicationToolStripMenuItem.Click
        Dim x As New fmgrAppLPLUS
        x.ShowDialog()
        initfmgrappl()
    End Sub

    Private Sub ScanForCommonApplicationsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScanForCommonApplicationsToolStripMenuItem.Click
        Try
            MsgBox("TalneVia may freeze while recursively scanning for supported apps. Please wait until this completes. The apps list will refresh automatically.")
            My.Computer.FileSystem.WriteAllText("c:\cgui\inf\recsnm.dll", My.Resources.recAppsName, False) 'run soft coded name as variable
            My.Computer.FileSystem.WriteAllText("c:\cgui\inf\recsap.dll", My.Resources.recAppsPath, False) 'run soft coded path as variable
            ' Line i of the name list pairs with line i of the path list; fewer than 12 lines
            ' makes ElementAt throw, ending the scan in the catch with earlier entries kept.
            For i = 0 To 11
                Dim prgpath As String = System.IO.File.ReadAllLines("c:\cgui\inf\recsap.dll").ElementAt(i)
                If My.Computer.FileSystem.FileExists(prgpath) = True Then
                    Dim prgname As String = System.IO.File.ReadAllLines("c:\cgui\inf\recsnm.dll").ElementAt(i)
                    ' Overwrites any entry of the same name.
                    My.Computer.FileSystem.WriteAllText("c:\cgui\cspp\" & prgname & ".AppL", prgpath, False)
                End If
            Next
        Catch ex As Exception
            MsgBox("Error occurred during scan. The scan may have cancelled.")
        End Try
        ' Refreshes whether or not the scan completed.
        initfmgrappl()
    End Sub

    Sub recursiveScan()

    End Sub
End Class
