Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Runs a process of its own in a copy of a program folder, made in bin/ beside the others so that
''' the folders that the programs find beside theirs are there: one of the suite's programs, started
''' as a user starts it (mono, MONO_IOMAP=all, the test's display), or a scenario of the tests.
''' </summary>
Public NotInheritable Class ProgramRun
    Implements IDisposable

    Public ReadOnly Folder As String
    Private ReadOnly mProcess As Process
    Private ReadOnly mOutput As New StringBuilder
    Private ReadOnly mOutputEnded As New ManualResetEvent(False)

    ''' <summary>
    ''' Starts exe of bin/GalsaRex; prepare gets the copied folder first, to lay out the test's data.
    ''' </summary>
    Public Sub New(ByVal exe As String, Optional ByVal prepare As Action(Of String) = Nothing)
        Me.New(ProgramFolder, exe, "", prepare)
    End Sub

    Private Sub New(ByVal source As String, ByVal exe As String, ByVal args As String, ByVal prepare As Action(Of String),
                    Optional ByVal proxy As String = Nothing, Optional ByVal trust As String = Nothing)
        Folder = Path.Combine(BinFolder, "run-" & Guid.NewGuid().ToString("N"))
        CopyFolder(source, Folder)
        If prepare IsNot Nothing Then prepare(Folder)
        Dim psi As New ProcessStartInfo("mono", exe & " " & args) With {
            .WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        If proxy IsNot Nothing Then psi.EnvironmentVariables("http_proxy") = proxy
        If trust IsNot Nothing Then psi.EnvironmentVariables("XDG_CONFIG_HOME") = trust
        mProcess = Process.Start(psi)
        AddHandler mProcess.OutputDataReceived, Sub(s, e)
                                                    If e.Data Is Nothing Then mOutputEnded.Set()
                                                    SyncLock mOutput
                                                        mOutput.AppendLine(e.Data)
                                                    End SyncLock
                                                End Sub
        mProcess.BeginOutputReadLine()
    End Sub

    ''' <summary>
    ''' Runs a Shared Sub of the tests ("Class.Method") in a copy of the test folder: for a job that
    ''' ends the program; proxy is the http_proxy that it downloads through, trust the folder whose
    ''' Mono certificate store (.mono/new-certs/Trust) it trusts.
    ''' </summary>
    Public Shared Function Scenario(ByVal name As String, Optional ByVal prepare As Action(Of String) = Nothing,
                                    Optional ByVal proxy As String = Nothing, Optional ByVal trust As String = Nothing) As ProgramRun
        Return New ProgramRun(TestProgram.Folder, "GalsaRex.Tests.exe", name, prepare, proxy, trust)
    End Function

    Private Shared Sub CopyFolder(ByVal source As String, ByVal target As String)
        Directory.CreateDirectory(target)
        For Each file As String In Directory.GetFiles(source)
            System.IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)))
        Next
        For Each dir As String In Directory.GetDirectories(source)
            CopyFolder(dir, Path.Combine(target, Path.GetFileName(dir)))
        Next
    End Sub

    ''' <summary>
    ''' Waits for the process to end and gives what it wrote; Nothing when it is still running.
    ''' </summary>
    Public Function WaitForExit(Optional ByVal seconds As Integer = 60) As String
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do Until mProcess.HasExited OrElse Date.Now > until
            Pause()
        Loop
        If Not mProcess.HasExited Then Return Nothing
        mOutputEnded.WaitOne(5000)
        SyncLock mOutput
            Return mOutput.ToString()
        End SyncLock
    End Function

    ''' <summary>
    ''' Whether a window whose title matches the pattern (a regular expression) shows within the time.
    ''' </summary>
    Public Function WaitForWindow(ByVal pattern As String, Optional ByVal seconds As Integer = 40) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            If HasWindow(pattern) Then Return True
            Pause()
        Loop While Date.Now < until
        Return False
    End Function

    ''' <summary>
    ''' Waits a little while answering the tests' own window messages: the program asks the owner of
    ''' the clipboard, which may be the tests' process, for its text.
    ''' </summary>
    Private Shared Sub Pause()
        For n As Integer = 1 To 10
            Windows.Forms.Application.DoEvents()
            Thread.Sleep(50)
        Next
    End Sub

    Public Function HasWindow(ByVal pattern As String) As Boolean
        ' getwindowname reads the UTF-8 title (_NET_WM_NAME); search --name alone misreads Japanese.
        Dim psi As New ProcessStartInfo("xdotool", "search --onlyvisible --name . getwindowname %@") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p As Process = Process.Start(psi)
            Dim names As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return names.Split(ControlChars.Lf).Any(Function(name) Regex.IsMatch(name, pattern))
        End Using
    End Function

    Public ReadOnly Property HasExited As Boolean
        Get
            Return mProcess.HasExited
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not mProcess.HasExited Then mProcess.Kill()
        mProcess.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
