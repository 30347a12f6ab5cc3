''' <summary>
''' Represents one running process, found by name, as a button on Form1's ToolStrip4 while the form
''' itself stays invisible, and removes that button once the process is gone. Load hides the form
''' and starts bootkicker, whose timer ticks later call InitDockTab to build the button and then
''' start appmon. On each tick appmon looks for processes with that name; when none are left it
''' removes the button and closes the form, and FormClosing then drops the name from Form1.curdocks.
''' Clicking the button brings every matching process window to the front. processname must be set
''' before Load runs.
''' </summary>
Public Class F1AutomatedDockApp


    ''' <summary>
    ''' Called with nCmdShow 9, the Win32 value for restoring a minimized window to its normal size.
    ''' </summary>
    Public Declare Function ShowWindow Lib "user32" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' A process name without its extension, as GetProcessesByName expects; it doubles as the
    ''' button text, the button tag and the form tag.
    ''' </summary>
    Public processname As String = Nothing

    ''' <summary>
    ''' The single dock button, shared by InitDockTab, GetIcon, alas_click, appmon_Tick and
    ''' FormClosing.
    ''' </summary>
    Dim alas As New ToolStripButton

    Private Sub appmon_Tick(sender As Object, e As EventArgs) Handles appmon.Tick
        ' The button is tinted goldenrod during the check and set back to white at the end of the
        ' tick.
        alas.ForeColor = Color.Goldenrod
        p = System.Diagnostics.Process.GetProcessesByName(processname.ToString)
        If p.Count > 0 Then
            alas.Visible = True
        Else
            ' With no matching process left, polling stops and Close runs the FormClosing cleanup.
            Form1.ToolStrip4.Items.Remove(alas)
            appmon.Stop()
            Me.Close()
        End If
        alas.ForeColor = Color.White
    End Sub

    Public Sub alas_click()
        ' NOW SHOWWS APPS
        Try


            ' Each matching instance is activated by its id and then restored. Errors are caught
            ' per process, so one failure does not skip the rest.
            Dim p() As Process = System.Diagnostics.Process.GetProcessesByName(processname)

            If p.Count > 0 Then
                Try
                    For Each pr In System.Diagnostics.Process.GetProcessesByName(processname)

                        Try
                            AppActivate(pr.Id)
                            ShowWindow(pr.MainWindowHandle.ToInt32(), 9)

                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
            End If
            Try
FORWARDINGOUT:
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The button gets the generic launcher image first. The icon of the executable then replaces
    ''' it if extraction succeeds; otherwise the generic image stays.
    ''' </summary>
    Public Sub InitDockTab()

        Try
            With alas
                .Text = processname.ToString
                .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                .Tag = processname.ToString
                .BackColor = Nothing
                .Image = My.Resources.APPlauncherglows
                .ImageScaling = ToolStripItemImageScaling.None

            End With

            AddHandler alas.Click, AddressOf alas_click
            Form1.ToolStrip4.Items.Add(alas)


        Catch ex As Exception

        End Try

        ' Four known names use fixed system paths. For taskmgr the bundled image is set first, so
        ' it stays if extraction fails.
        If processname.ToString.ToLower = "taskmgr" Then
            alas.Image = My.Resources.taskmgr32
            If GetIcon("c:\windows\system32\Taskmgr.exe") = True Then
                Try
                    alas.Image = alas2
                Catch ex As Exception

                End Try
            Else

            End If

        ElseIf processname.ToString.ToLower = "explorer" Then
            If GetIcon("c:\windows\explorer.exe") = True Then
                Try
                    alas.Image = alas2
                Catch ex As Exception

                End Try
            Else
            End If

        ElseIf processname.ToString.ToLower = "services" Then
            If GetIcon("C:\Windows\System32\services.exe") = True Then
                Try
                    alas.Image = alas2
                Catch ex As Exception

                End Try
            Else
            End If

        ElseIf processname.ToString.ToLower = "notepad" Then
            If GetIcon("C:\Windows\System32\notepad.exe") = True Then
                Try
                    alas.Image = alas2
                Catch ex As Exception

                End Try
            Else

            End If
        Else
            For Each pr In System.Diagnostics.Process.GetProcessesByName(processname)
                If pr.ProcessName.ToString = processname Then
                    Try
                        ' Reading a process's modules can throw, for example when access is
                        ' denied. The catch then keeps the default image.
                        Dim file As String = pr.Modules(0).FileName
                        GetIcon(file)
                    Catch ex As Exception

                    End Try


                End If
            Next
        End If
        ' Hidden again because InitDockTab runs after Load, and the form is never meant to be
        ' visible.
        Me.Opacity = 0

    End Sub

    ' Process sstarter stuff
    Dim p As Process()

    Public showform As Boolean = False 'determines whether forms are going to be shown or hidden initially
    Private Sub F1AutomatedDockApp_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Tag = processname
        TextBox1.Text = "init for " & processname

        OngoingThing.log("[" & Me.Text & "] [" & processname & "] Init now, please wait....")
        ' The designer sets it already: a change here remakes the window, which Mono leaves without
        ' a handle, so Close would dispose the form without FormClosing.
        Me.ShowInTaskbar = False


        If showform = True Then
        Else
            Me.Opacity = 0
        End If

        ' With no name there is nothing to watch, so the form closes before any timer starts.
        If processname = Nothing Then
            appmon.Stop()
            Me.Close()
        Else
            bootkicker.Start()
        End If

        Me.Text = "Dock App for " & processname

        OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Init now, please wait....done!")
    End Sub

    Public alas2 As Bitmap
    ''' <summary>
    ''' Returns True as soon as the icon was extracted, even if turning it into a bitmap failed. In
    ''' that case alas2 keeps its previous value, which can be Nothing. It returns False when
    ''' extraction throws, for example for a missing file.
    ''' </summary>
    Public Function GetIcon(ByVal path As String)
        Try

            ' Adds an icon to the desktop item window
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] GetIcon Procedure is running now...")
            Dim tempicon As Icon = System.Drawing.Icon.ExtractAssociatedIcon(path)
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Attempting to read from " & path.ToString)

            Try
                alas2 = tempicon.ToBitmap
                OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Bst2Alas completed successfully.")
            Catch ex As Exception
                OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Failed conversion to bitmap. " & ex.Message.ToString)
            End Try

            Try
                Me.Icon = tempicon
            Catch ex As Exception
                OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Error caught whilst getting/converting in procedure GetIcon: " & ex.Message.ToString)
            End Try

            alas.Image = alas2
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Init finished. If no image was displayed, there was a problem reading the file.")
            Return True
        Catch ex As Exception
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Procedure GetIcon failed at " & ex.Message.ToString)
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] The error was handled successfully.")
            Return False
        End Try
    End Function

    Private Sub bootkicker_Tick(sender As Object, e As EventArgs) Handles bootkicker.Tick
        ' Tag counts timer ticks: InitDockTab runs on the tick that finds the count at 1, and Tag
        ' is reset to 0 for any later restart.
        If bootkicker.Tag = 1 Then
            bootkicker.Stop()
            bootkicker.Tag = 0
            InitDockTab()
            appmon.Start()
        Else
            bootkicker.Tag = bootkicker.Tag + 1
        End If
    End Sub

    Private Sub F1AutomatedDockApp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' removes the dock
        Try
            OngoingThing.log("[F1AutomatedDockApp] [" & processname & "] Process no longer detected, closing...")
            ' The loop runs backwards so that RemoveAt does not shift entries that are still to be
            ' checked. Every entry equal to processname is removed, not just the first one.
            For i As Integer = Form1.curdocks.Count() - 1 To 0 Step -1
                If Form1.curdocks(i) = processname Then
                    ICEngine.log("[F1AutomatedDockApp] [DEBUG] Detected: " & i.ToString() & " as " & processname & " |_/-| " & Form1.curdocks(i).ToString)
                    Form1.curdocks.RemoveAt(i)
                    Form1.curdocks.Remove(i.ToString())
                    alas.Dispose()
                End If

            Next
        Catch ex As Exception
            ICEngine.log("[F1AutomatedDockApp] [DEBUG] " & ex.Message.ToString)
        End Try
    End Sub
End Class
