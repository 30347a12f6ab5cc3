''' <summary>
''' Wraps file-system, process, screen, network, WMI and debug-output calls so that callers get an
''' Object result instead of an exception, usually True, False or the value read. Most helpers catch
''' every exception and return False, so a caller cannot tell a failure from a genuine False answer.
''' CheckPolicy writes its progress through log, which adds a tag to each line and forwards it to
''' OngoingThing.log. The public fields hold shared engine state as module-level globals, and
''' GetEngineState hands back EngineStat, which starts as "Stopped". DetermineIfWine and
''' DetermineIfWineResults run the same WMI scoring: the first returns a verdict and the second
''' returns the raw score.
''' </summary>
Module ICEngine
    Public EngineStat As String = "Stopped"
    Public hasacatcheck As String = "false"
    Public haswactcheck As String = "false"
    Public waslastactivated As Boolean = False
    Public Function log(ByVal logtxt As String) As Object
        Try
            ' Returns False rather than throwing when forwarding fails, so a logging problem never
            ' interrupts the caller.
            OngoingThing.log("[ICEngine] " & logtxt)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function CheckPolicy(ByVal PolicyName As String) As Object
        'STARTS UP.
        log("[CheckPolicy] Starting up now...")
        log("[CheckPolicy] Searching for policy '" & PolicyName & "'")
        ' Only the SOWARN name is recognised; any other name returns False without touching the
        ' disk.
        If PolicyName = "SOWARN" Then
            log("[CheckPolicy] Checking policy SOWARN.")
            Dim directory As String
            directory = "C:\sccwgui\Programs\sowarn\policy.cgui"
            If My.Computer.FileSystem.FileExists(directory) Then
                Try
                    Dim SLPolicy As String = My.Computer.FileSystem.ReadAllText(directory)
                    log("[CheckPolicy] Reading policy..." & SLPolicy.ToString)
                    ' The whole file content must equal TRUE, so any surrounding whitespace or a
                    ' trailing newline in policy.cgui makes the policy read as off.
                    If SLPolicy = "TRUE" Then
                        Return True
                    Else
                        Return False
                    End If
                Catch ex As Exception
                    log("[CheckPolicy] " & ex.Message.ToString)
                    Return False
                End Try
            Else
                ' A missing policy file is treated the same as a disabled policy.
                log("[CheckPolicy] [" & PolicyName & "] Policy not created. Please re-run setup to resolve this issue.")
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Public Function CheckForFile(ByVal file As String) As Object
        Try
            ' FileExists returns False for a directory path, so folders must be checked with
            ' CheckForDir.
            If My.Computer.FileSystem.FileExists(file) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function CheckForDir(ByVal dir As String) As Object
        Try
            If My.Computer.FileSystem.DirectoryExists(dir) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function DeleteFile(ByVal file As String) As Object
        Try
            My.Computer.FileSystem.DeleteFile(file)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function DeleteFolder(ByVal dir As String) As Object
        Try
            ' DeleteAllContents also removes nested files and folders; a missing folder or a
            ' locked item lands in the catch and returns False.
            My.Computer.FileSystem.DeleteDirectory(dir, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function OverWriteFile(ByVal filepath As String) As Object
        Try
            ' The False argument means the file is overwritten rather than appended to, so its
            ' whole content is replaced by this fixed run of zero characters.
            My.Computer.FileSystem.WriteAllText(filepath, "000000000000000000000000000", False)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function DoesProcessExist(ByVal processname As String) As Object
        Dim procs() As System.Diagnostics.Process
        ' GetProcessesByName expects the name without the .exe extension, for example "notepad".
        ' There is no try here, so an error from the lookup reaches the caller.
        procs = System.Diagnostics.Process.GetProcessesByName(processname.ToString())
        If procs.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Function GetProcessesCount() As Object
        Dim procCount As Integer = 0
        Try
            Dim proc As System.Diagnostics.Process
            ' The count comes from enumerating the snapshot returned by GetProcesses, so it holds
            ' only for the moment of the call.
            For Each proc In System.Diagnostics.Process.GetProcesses
                procCount = procCount + 1
            Next
            Return procCount
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Function startProc(ByVal proc As String, ByVal startarguments As String) As Object
        Try
            ' In VB, comparing a String with Nothing also matches an empty string, so passing ""
            ' also starts the process without arguments.
            If startarguments = Nothing Then
                System.Diagnostics.Process.Start(proc.ToString())
                Return True
            Else
                System.Diagnostics.Process.Start(proc.ToString(), startarguments)
                Return True
            End If
        Catch ex As Exception
            ' On failure the tag and details are stored on Form1 instead of being thrown, and
            ' False is returned.
            Form1.UnsignedAppCrashTag = "StartProc"
            Form1.unsignedAppCrashLog = "StartProc failed to start the following process: " & proc.ToString & Environment.NewLine & "with the following arguments: " & startarguments
            Return False
        End Try
    End Function
    Public Function GetHostName() As Object
        Try
            Return My.Computer.Name
        Catch ex As Exception
            Return "null"
        End Try
    End Function
    Public Function GetScreenHeight() As Object
        Try
            Return My.Computer.Screen.Bounds.Height
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function GetScreenWidth() As Object
        Try
            Return My.Computer.Screen.Bounds.Width
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function GetScreenResolution() As Object
        Try
            ' Joins the two getters into text such as 1920x1080 for a 1920 by 1080 primary screen.
            Return GetScreenWidth() & "x" & GetScreenHeight()
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function MathAdd(ByVal Integer1 As Integer, ByVal Integer2 As Integer) As Object
        Try
            ' If the project keeps VB's integer overflow checks on, an out-of-range sum throws and
            ' is returned as False.
            Return Integer1 + Integer2
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function MathSubtract(ByVal Integer1 As Integer, ByVal Integer2 As Integer) As Object
        Try
            Return Integer1 - Integer2
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function MathDivide(ByVal Integer1 As Integer, ByVal Integer2 As Integer) As Object
        Try
            ' VB's / on two Integers yields a Double, so 7 and 2 give 3.5. Dividing by zero gives
            ' infinity or NaN rather than reaching the catch.
            Return Integer1 / Integer2
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function MathTimes(ByVal Integer1 As Integer, ByVal Integer2 As Integer) As Object
        Try
            Return Integer1 * Integer2
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function DetermineIfWine() As Object
        Dim winepoints As Integer = 0
        Dim OSName As String = Nothing
        Try
            'COMPUTER SYSTEM REFINEMENT
            Dim MyCompSpecs As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem") ' Win32_ComputerSystem class
            Dim MyCompManufacturer As String = "undetermined"
            Dim MyCompModel As String = "undetermined"
            Dim mo As System.Management.ManagementBaseObject
            ' If WMI returns several Win32_ComputerSystem instances, the last one's values are the
            ' ones kept.
            For Each mo In MyCompSpecs.Get()
                MyCompManufacturer = mo("manufacturer").ToString
                MyCompModel = mo("model").ToString
            Next
            ' Each matched marker adds one point, and the five checks can add at most five points.
            If MyCompManufacturer = "The Wine Project" Then
                winepoints = winepoints + 1
            End If
            If MyCompModel = "Wine" Then
                winepoints = winepoints + 1
            End If
            'OS REFINEMENT
            Dim MyOS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
            For Each mo In MyOS.Get()
                OSName = mo("name").ToString
                ' The text before the first pipe in the WMI name is kept. If the name has no pipe,
                ' IndexOf gives -1, Substring throws and the function returns False.
                OSName = OSName.Substring(0, OSName.IndexOf("|"))
            Next
            If OSName.Contains("2003") Then winepoints = winepoints + 1
            'GPU CHECK.
            Dim MyGPU As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            Dim MyGPUName As String = Nothing
            For Each mo In MyGPU.Get()
                ' With several adapters the names are joined with ", ", so the exact-name test
                ' below can only match when a single adapter reports that name.
                If MyGPUName = Nothing Then
                    MyGPUName = mo("name").ToString
                Else
                    MyGPUName = MyGPUName & ", " & mo("name").ToString
                End If
            Next
            ' With no video controllers MyGPUName stays Nothing, so ToString throws here and the
            ' function returns False.
            If MyGPUName.ToString = "NVIDIA GeForce 8800 GTX" Then
                winepoints = winepoints + 1
            End If
            ' Win32_ComputerSystem is queried again, and this time the model scores on a substring
            ' match. A model of exactly Wine therefore scores twice: once here and once in the
            ' exact test above.
            Dim MyCompDev As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem") ' Win32_ComputerSystem class
            For Each mo In MyCompDev.Get()
                MyCompModel = mo("model").ToString
            Next
            If MyCompModel.Contains("Wine") Then winepoints = winepoints + 1
            ' More than three points are needed. Manufacturer, exact model and substring model
            ' together give three, which still returns False; one more match from the OS or GPU
            ' test makes it True.
            If winepoints > 3 Then 'THEY ARE USING WINE.
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Runs the same scoring as DetermineIfWine but returns the points themselves, from 0 to 5.
    ''' </summary>
    Public Function DetermineIfWineResults() As Object
        Dim winepoints As Integer = 0
        Dim OSName As String = Nothing
        Try
            'COMPUTER SYSTEM REFINEMENT
            Dim MyCompSpecs As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem") ' Win32_ComputerSystem class
            Dim MyCompManufacturer As String = "undetermined"
            Dim MyCompModel As String = "undetermined"
            Dim mo As System.Management.ManagementBaseObject
            For Each mo In MyCompSpecs.Get()
                MyCompManufacturer = mo("manufacturer").ToString
                MyCompModel = mo("model").ToString
            Next
            If MyCompManufacturer = "The Wine Project" Then
                winepoints = winepoints + 1
            End If
            If MyCompModel = "Wine" Then
                winepoints = winepoints + 1
            End If
            'OS REFINEMENT
            Dim MyOS As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
            For Each mo In MyOS.Get()
                OSName = mo("name").ToString
                OSName = OSName.Substring(0, OSName.IndexOf("|"))
            Next
            If OSName.Contains("2003") Then winepoints = winepoints + 1
            'GPU CHECK.
            Dim MyGPU As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
            Dim MyGPUName As String = Nothing
            For Each mo In MyGPU.Get()
                If MyGPUName = Nothing Then
                    MyGPUName = mo("name").ToString
                Else
                    MyGPUName = MyGPUName & ", " & mo("name").ToString
                End If
            Next
            If MyGPUName.ToString = "NVIDIA GeForce 8800 GTX" Then
                winepoints = winepoints + 1
            End If
            Dim MyCompDev As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem") ' Win32_ComputerSystem class
            For Each mo In MyCompDev.Get()
                MyCompModel = mo("model").ToString
            Next
            If MyCompModel.Contains("Wine") Then winepoints = winepoints + 1
            ' Both branches return the same count; the threshold only marks the score at which
            ' DetermineIfWine would say True.
            If winepoints > 3 Then 'THEY ARE USING WINE.
                Return winepoints
            Else
                Return winepoints
            End If
        Catch ex As Exception
            ' On an exception the points gathered before the failing step are returned, so a
            ' partial score is possible.
            Return winepoints
        End Try
    End Function
    Public Function TriggerWINEIncompatibility() As Object
        Dim WineIncompatform As New WineIncompat
        ' Show is non-modal, so this returns True at once while a new WineIncompat window stays
        ' open; each call opens another window.
        WineIncompatform.Show()
        WineIncompatform.BringToFront()
        Return True
    End Function
    Public Function WriteDebugNL(ByVal dbgline As String) As Object
        Try
            Debug.WriteLine(dbgline)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function WriteDebugSL(ByVal dbgline As String) As Object
        Try
            Debug.Write(dbgline)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function IsStringSame(ByVal StringToCompare As String, ByVal StringAgainst As String) As Object
        Try
            ' VB treats Nothing and an empty string as equal here, so IsStringSame(Nothing, "")
            ' returns True.
            If StringToCompare = StringAgainst Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function TestPing(ByVal IPAddressOrHostname As String) As Object
        Try
            ' Returns the Boolean that Ping reports; an unresolvable host or a network error
            ' throws and is mapped to False.
            Return My.Computer.Network.Ping(IPAddressOrHostname)
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function ExMsg(ByVal extxt As String) As Object
        Try
            Debug.WriteLine("Caught Exception: " & extxt.ToString())
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function HaltThread(ByVal TimeInMS As Integer) As Object
        Try
            ' Blocks the calling thread, so on the UI thread the window stops responding for that
            ' time. A value of -1 sleeps indefinitely, and other negative values throw and yield
            ' False.
            System.Threading.Thread.Sleep(TimeInMS)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function GetEngineState() As Object
        Try
            Return EngineStat
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function StartCGUI(ByVal countdown As Integer) As Object

    End Function
    Public Function StopCGUI(ByVal countdown As Integer) As Object

    End Function
End Module
