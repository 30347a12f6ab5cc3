' Stand-in for System.Management (WMI), which has no provider under Mono on Linux.
' It answers the few WMI classes and properties TalneVia asks for from this machine:
' /proc, /sys, /etc/os-release, the host name and the user. A value this machine does not
' expose is an empty string.
Namespace System.Management

    Public Class ManagementBaseObject
        Private ReadOnly props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(values As Dictionary(Of String, Object))
            For Each kv In values
                props(kv.Key) = kv.Value
            Next
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                If props.TryGetValue(propertyName, value) Then Return value
                Throw New ManagementException("Not found: " & propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementBaseObject)
        Private ReadOnly items As List(Of ManagementBaseObject)

        Friend Sub New(found As List(Of ManagementBaseObject))
            items = found
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ManagementBaseObject) Implements IEnumerable(Of ManagementBaseObject).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly className As String

        ' Only the form "SELECT * FROM <class>" is understood.
        Public Sub New(queryString As String)
            ' Unlike System.Management, where WQL with a WHERE clause or a list of properties is
            ' accepted, any query except SELECT * FROM a single class throws ManagementException
            ' here.
            Dim m = Text.RegularExpressions.Regex.Match(queryString, "^\s*SELECT\s+\*\s+FROM\s+(\w+)\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ManagementException("Invalid query: " & queryString)
            className = m.Groups(1).Value
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementBaseObject)
            Select Case className.ToLowerInvariant()
                Case "win32_computersystem"
                    ' Only these five properties exist; any other Win32_ComputerSystem property,
                    ' which WMI on Windows answers, makes the indexer throw ManagementException.
                    found.Add(New ManagementBaseObject(New Dictionary(Of String, Object) From {
                        {"manufacturer", ReadLine("/sys/class/dmi/id/sys_vendor")},
                        {"model", ReadLine("/sys/class/dmi/id/product_name")},
                        {"name", Environment.MachineName},
                        {"UserName", Environment.UserName},
                        {"NumberOfProcessors", Processors().Count}}))
                Case "win32_operatingsystem"
                    Dim caption = OsRelease("PRETTY_NAME")
                    found.Add(New ManagementBaseObject(New Dictionary(Of String, Object) From {
                        {"name", caption & "|" & Environment.GetFolderPath(Environment.SpecialFolder.Windows) & "|" & RootDevice()}}))
                Case "win32_processor"
                    For Each cpu In Processors()
                        found.Add(New ManagementBaseObject(New Dictionary(Of String, Object) From {
                            {"name", cpu.Item1}, {"NumberOfCores", cpu.Item2}}))
                    Next
                Case "win32_videocontroller"
                    For Each name In VideoControllers()
                        found.Add(New ManagementBaseObject(New Dictionary(Of String, Object) From {{"name", name}}))
                    Next
                ' Only four classes are known; any other WMI class that Windows answers, such as
                ' Win32_BIOS, throws here.
                Case Else
                    Throw New ManagementException("Invalid class: " & className)
            End Select
            Return New ManagementObjectCollection(found)
        End Function

        Private Shared Function ReadLine(path As String) As String
            Try
                Return File.ReadAllText(path).Trim()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Shared Function OsRelease(key As String) As String
            Try
                For Each line In File.ReadAllLines("/etc/os-release")
                    If line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1).Trim(""""c)
                Next
            Catch ex As Exception
            End Try
            Return ""
        End Function

        Private Shared Function RootDevice() As String
            Try
                For Each line In File.ReadAllLines("/proc/mounts")
                    Dim f = line.Split(" "c)
                    If f.Length > 1 AndAlso f(1) = "/" Then Return f(0)
                Next
            Catch ex As Exception
            End Try
            Return ""
        End Function

        ' One entry a physical package: its model name and its core count, from /proc/cpuinfo.
        Private Shared Function Processors() As List(Of Tuple(Of String, Integer))
            Dim packages As New SortedDictionary(Of String, Tuple(Of String, Integer))
            Dim model = "", cores = 0, physical = "0"
            Dim lines As String()
            Try
                lines = File.ReadAllLines("/proc/cpuinfo")
            Catch ex As Exception
                lines = New String() {}
            End Try
            For Each line In lines.Concat({""})
                Dim i = line.IndexOf(":"c)
                If i < 0 Then
                    If model <> "" OrElse cores > 0 Then packages(physical) = Tuple.Create(model, cores)
                    model = "" : cores = 0 : physical = "0"
                    Continue For
                End If
                Dim key = line.Substring(0, i).Trim(), value = line.Substring(i + 1).Trim()
                If key = "model name" Then model = value
                If key = "cpu cores" Then Integer.TryParse(value, cores)
                If key = "physical id" Then physical = value
            Next
            Return packages.Values.ToList()
        End Function

        ' Display controllers (PCI class 03) under /sys/bus/pci/devices, named by their ids.
        Private Shared Function VideoControllers() As List(Of String)
            Dim names As New List(Of String)
            Try
                For Each dev In Directory.GetDirectories("/sys/bus/pci/devices")
                    If ReadLine(Path.Combine(dev, "class")).StartsWith("0x03") Then
                        Dim label = ReadLine(Path.Combine(dev, "label"))
                        If label = "" Then label = "PCI " & ReadLine(Path.Combine(dev, "vendor")) & ":" & ReadLine(Path.Combine(dev, "device"))
                        names.Add(label)
                    End If
                Next
            Catch ex As Exception
            End Try
            Return names
        End Function
    End Class

End Namespace
