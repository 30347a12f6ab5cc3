Imports System.IO
Imports System.Text
Imports System.Reflection
Imports System.Security.Cryptography
Module modularity
    Dim modulename As String = "Modularity"
    Dim baseproduc As String = "TalneVia"
    Dim buildver As String = "v0.0.1"
    Dim desc As String = "Modularity for TalneVia. Used for dll2app."
    Public Function modulog(ByVal modularitymodulename As String, ByVal desc As String) As Object
        Try
            ' Adds the module tags before handing the line to log, so modulog("lowDLL", "x")
            ' passes "[Modularity] [lowDLL] x".
            log("[Modularity] [" & modularitymodulename & "] " & desc)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function verifyDLL(ByVal hashtype As String, ByVal ExpectedHash As String, ByVal file2check As String) As Object
        ' Any hashtype other than "md5" or "sha256" falls through to False.
        Select Case hashtype
            Case "md5"
                Dim ReadHash As Object = eMD5this(file2check)
                ' eMD5this returns False instead of a string when the file cannot be read, and the
                ' type check keeps that from matching. The comparison ignores case, so a
                ' lower-case expected hash matches the upper-case hex produced here.
                If TypeOf ReadHash Is String AndAlso String.Equals(CStr(ReadHash), ExpectedHash, StringComparison.OrdinalIgnoreCase) Then
                    'SUCESS.
                    Return True
                End If
            Case "sha256"
                ' A new SHA256 instance is created for each call because HashFileHex disposes
                ' whatever algorithm it receives.
                Dim ReadHash As String = HashFileHex(SHA256.Create(), file2check)
                If ReadHash IsNot Nothing AndAlso String.Equals(ReadHash, ExpectedHash, StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
        End Select
        Return False
    End Function
    Private Function HashFileHex(ByVal algorithm As HashAlgorithm, ByVal f2c As String) As String
        Try
            Using algorithm
                Using stream As FileStream = New FileStream(f2c, FileMode.Open, FileAccess.Read, FileShare.Read)
                    Dim sb As New StringBuilder()
                    ' Each byte becomes two upper-case hex digits, so SHA-256's 32 bytes give a
                    ' 64-character string.
                    For Each b As Byte In algorithm.ComputeHash(stream)
                        sb.Append(b.ToString("X2"))
                    Next
                    Return sb.ToString
                End Using
            End Using
        Catch ex As Exception
            ' Nothing tells verifyDLL that the file could not be read, since no hex string can be
            ' Nothing.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Loads the assembly at f2l, creates the type named startref plus .Class1 and calls its loader
    ''' method late-bound; for example, startref MyApp gives MyApp.Class1. Any failure opens an
    ''' AppCrash window and returns False.
    ''' </summary>
    Public Function loadwDLL(ByVal f2l As String, ByVal startref As String) As Object
        Try
            ' Load the assembly from file.
            Dim SourceFile As Assembly = Assembly.LoadFrom(f2l.ToString)
            ' Get the startup class from the assembly.
            Dim _type As Type = SourceFile.GetType(startref & ".Class1")
            ' Create instance
            Dim _class As Object = Activator.CreateInstance(_type)
            ' Call function "loader"
            _class.loader()
            Return True
        Catch ex As Exception
            Dim AppCrshLog As New AppCrash()
            Dim ModularityExcep As String = ex.Message.ToString
            AppCrshLog.Tag = "Modularity"
            ' A missing Class1 type makes GetType return Nothing, and CreateInstance then fails
            ' with an argument-null message that lands in this branch.
            If ModularityExcep.Contains("Value cannot be null.") Then
                AppCrshLog.TextBox1.Text = "This application requires your computer to be restarted before you can start using it. If this error keeps occurring, please reinstall the software." & Environment.NewLine & Environment.NewLine & "=====[FULL ERROR LOG]=====" & Environment.NewLine & ex.Message.ToString
            ElseIf ModularityExcep.Contains("0x80131515") Then
                ' For this error code the crash window's unblock option is switched on and given
                ' the file path.
                AppCrshLog.allowUnblock = True
                AppCrshLog.unblockpath = f2l.ToString
                AppCrshLog.TextBox1.Text = "This application hasn't been trusted. You need to restart your computer before you can use it, alternatively, trust the file." & Environment.NewLine & Environment.NewLine & "=====[FULL ERROR LOG]=====" & Environment.NewLine & ex.Message.ToString
            Else
                AppCrshLog.TextBox1.Text = ex.Message.ToString
            End If
            ' Show is non-modal, so False is returned while the crash window stays open.
            AppCrshLog.Show()
            Return False
        End Try

    End Function
    Public Function eMD5this(ByVal f2c As String) As Object
        Dim md5 As MD5 = MD5.Create()
        Dim hash() As Byte
        Dim sb As New StringBuilder()
        Try
            Using stream As FileStream = New FileStream(f2c, FileMode.Open, FileAccess.Read, FileShare.Read)
                hash = md5.ComputeHash(stream)
            End Using
            For Each b As Byte In hash
                sb.Append(b.ToString("X2"))
            Next
            Return sb.ToString
        Catch ex As Exception
            ' Returns Boolean False rather than a string on failure, so callers must check the
            ' result's type, as verifyDLL does.
            Return False
        End Try
    End Function
    Public Function modularityFatExcep(ByVal errnm As String) As Object
        ' Only logs the error, and always returns True.
        modulog("Error Handler", "Fatal error occurred: " & errnm)
        Return True
    End Function
    Public Function lowDLL(ByVal fname As String, ByVal ref As String, ByVal bypasshash As Boolean) As Object
        modulog("lowDLL", "Initiating Modularity now. Please wait while Modularity verifies the file and loads.")
        modulog("lowDLL", "Attempt to load: " & fname & Environment.NewLine & ref & ".Class1")
        ' With bypasshash set the file is loaded without any hash check, and loadwDLL's True or
        ' False is returned.
        If bypasshash = True Then
            modulog("lowDLL", "Loading the following application: " & ref & Environment.NewLine & "located @ " & fname)
            Return loadwDLL(fname, ref)
        Else
        End If
        Return True
    End Function
End Module
