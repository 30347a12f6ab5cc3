''' <summary>
''' Lists the programs that can open one file and launches the one the user double-clicks. On load
''' it seeds the grid with built-in entries. It then adds Windows utilities and bundled tools only
''' when their executables exist, inserting each at the top. A double-click picks an action by the
''' selected cell's text: startproc, the modularity loader or, for any other text,
''' defaultproclaunch; the form then closes. Failures go through callowcg_error, which passes a tag
''' and a message to Form1's crash reporter.
''' </summary>
Public Class OpenWithCGUI
    Public ApplicationType As String
    Public applicationpath As String
    Public basedir As String = "c:\cgui\"
    Private Sub OpenWithCGUI_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps a repeated load from duplicating rows.
        DataGridView1.Rows.Clear() 'Fail-Safe Check
        DataGridView1.Rows.Insert(0, "[Default] Process Starter")
        ' Insert at index 0 puts each row above the earlier ones, so Modularity sits above the
        ' Process Starter, and later addObj rows stack above both.
        DataGridView1.Rows.Insert(0, "Modularity")

        ' Defaults ApplicationType to "exe"; nothing else in this class reads it.
        If (ApplicationType = Nothing) Then
            ApplicationType = "exe"
        Else

        End If

        'Missing file protection or EXTERNAL call.
        If (Me.applicationpath = Nothing) _
        Then 'Please no defaults >:(
            ' Only a message is shown and the form still opens, but double-clicks then do nothing
            ' because the handler skips all actions while applicationpath is Nothing.
            MsgBox("No application was specified, OWCG will now launch in Association editor mode, where you can set app defaults for extensions.",
                   MsgBoxStyle.Information)

        End If
        ' Opacity is taken from Form1's shared setting.
        Me.Opacity = Form1.appopacit
        verifyWinDepStarters() ' Verify existance of Windows (without path reference) utilities
        verifyADStarters() 'Add default associated-defaults

    End Sub
    Public Sub SortDGV()
        ' Simple procedure that automatically sorts your DGV.
        DataGridView1.Sort(DataGridView1.Columns(0), ComponentModel.ListSortDirection.Ascending)

    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(
        sender As System.Object,
        e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles DataGridView1.CellDoubleClick
        ' A negative row index means the header was double-clicked, so it is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If (Me.applicationpath = Nothing) _
            Then 'Please no defaults >:(

        Else
            ' Actions are keyed on the displayed text, so each label here must match the string
            ' added at load exactly; unmatched text, such as "pcs", falls to Case Else.
            Select Case DataGridView1.CurrentCell.Value.ToString

                Case "[Default] Process Starter"
                    ' With no arguments the file itself is started, so the shell opens it with its
                    ' registered program.
                    startproc(Me.applicationpath, Nothing)

                Case "Notepad"
                    startproc("notepad", Me.applicationpath)

                Case "Windows Command Prompt"
                    startproc("cmd", Me.applicationpath)

                Case "TalneVia Application Launcher"
                    startproc(basedir + "TalneVia-MAL.exe", applicationpath)

                Case "TalneVia MD5-Gen"
                    startproc(basedir + "cguimd.exe", Me.applicationpath)

                Case "Modularity"
                    ' Passes the path and its bare file name, e.g. "c:\x\plug.dll" gives "plug".
                    modularity.loadwDLL(Me.applicationpath, IO.Path.GetFileNameWithoutExtension(Me.applicationpath))

                Case "TalneVia Photos App"
                    startproc(basedir + "cpa.exe", Me.applicationpath)

                Case Else 'In a perfect world, this Else would never happen.
                    Me.defaultproclaunch()

            End Select
            ' Runs after every case, even when startproc returned False after reporting its error.
            Me.Close()
        End If

    End Sub

    Public Sub defaultproclaunch()
        Try
            ' The selected row's text is the program to run and the file path, quoted, is its argument.
            System.Diagnostics.Process.Start(DataGridView1.CurrentCell.Value.ToString, """" & applicationpath & """")
            Me.Close()
        Catch exception As Exception
            Me.callowcg_error("DPL", exception.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Never throws; returns False after reporting the failure. appargs, a file path, is passed
    ''' quoted as one argument.
    ''' </summary>
    Public Function startproc(ByVal appath As String, ByVal appargs As String)
        Try
            ' Quoting keeps a path with spaces as one argument, e.g. C:\My Files\a.txt is passed
            ' as "C:\My Files\a.txt".
            System.Diagnostics.Process.Start(appath, If(appargs Is Nothing, Nothing, """" & appargs & """"))
            Return True
        Catch exception As Exception
            Me.callowcg_error("OWCG-->SP", exception.Message.ToString)
            Return False
        End Try

    End Function

    Public Sub verifyWinDepStarters()
        ' bfname and fname are parallel arrays: index x pairs an executable path with its grid
        ' label, and a row is added only when that file exists.
        Dim bfname As String() = {"c:\windows\notepad.exe", "c:\windows\system32\cmd.exe"}
        Dim fname As String() = {"Notepad", "Windows Command Prompt"}
        For x As Integer = 0 To bfname.Length - 1
            If (ICEngine.CheckForFile(bfname(x)) = True) Then
                Try
                    addObj(fname(x))
                Catch ex As Exception

                End Try
            End If
        Next

    End Sub
    Public Sub verifyADStarters()
        ' Unlike the other entries, pcs.exe carries no basedir prefix.
        Dim bfname As String() = {basedir + "TalneVia-MAL.exe", basedir + "cguimd.exe", basedir + "cpa.exe", "pcs.exe"}
        Dim fname As String() = {"TalneVia Application Launcher", "TalneVia MD5-Gen", "TalneVia Photos App", "pcs"}
        For x As Integer = 0 To bfname.Length - 1
            ICEngine.log("[OpenWithCGUI] OW is searching for " & bfname(x) & " also known as " & fname(x))
            If (ICEngine.CheckForFile(bfname(x)) = True) Then
                Try
                    ICEngine.log("[OpenWithCGUI] Discovered " & fname(x) & " @ " & x)
                    addObj(fname(x))
                Catch ex As Exception
                    ICEngine.log("[OpenWithCGUI] Error adding. Trying a secondary method to resolve this.")
                    Try
                        ' Retries the same insert once; if the retry also throws, both messages
                        ' are combined into one crash report for Form1.
                        addObj(fname(x)).ToString()
                        ICEngine.log("[OpenWithCGUI] No idea why this fixes it but it does. Sad.")
                    Catch ex2 As Exception
                        Form1.unsignedAppCrashLog = "Attempt 1: " & ex.Message.ToString() & Environment.NewLine _
                            & Environment.NewLine _
                            & "Attempt 2: " & ex2.Message.ToString()
                        Form1.UnsignedAppCrashTag = "OWCG/aOJ"
                        Form1.UnsignedCrash()
                        ICEngine.log("[OpenWithCGUI] Error adding. Trying a secondary method to resolve this. Failed.")
                    End Try

                End Try

            Else
                ICEngine.log("[OpenWithCGUI] Failed to locate. Skipping " & fname(x))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns True once the row is inserted; on failure it reports to Form1 and returns False
    ''' instead of throwing.
    ''' </summary>
    Public Function addObj(ByVal appnm As String)
        Try
            ICEngine.log("[addOBJ] Attempting to add " & appnm)
            DataGridView1.Rows.Insert(0, appnm)
            Return True
        Catch ex As Exception
            Form1.unsignedAppCrashLog = ex.Message.ToString
            Form1.UnsignedAppCrashTag = "OWCG/aOJ"
            Form1.UnsignedCrash()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns True after handing the error to Form1; if that reporting throws, it logs, closes the
    ''' form and returns False.
    ''' </summary>
    Public Function callowcg_error(ByVal faultingmodule As String, ByVal desc As String)
        Try
            Form1.UnsignedAppCrashTag = faultingmodule
            Form1.unsignedAppCrashLog = desc
            Form1.UnsignedCrash()
            Return True
        Catch ex As Exception
            Try
                ICEngine.log("[DAAE] Severe error not handled: " & ex.Message.ToString & Environment.NewLine _
                                   & "Please report this error.")
            Catch ex2 As Exception

            End Try
            Me.Close()
            Return False
        End Try
    End Function

End Class
