Imports System.Diagnostics
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Starts one of the suite's programs as a user does (mono, MONO_IOMAP=all, the test's display) in
''' a copy of the program folder, and looks at its windows through xdotool.
''' </summary>
Public NotInheritable Class ProgramRun
    Implements IDisposable

    Public ReadOnly Folder As String
    Private ReadOnly mProcess As Process

    ''' <summary>
    ''' prepare gets the copied folder before the program starts, to lay out the test's own data.
    ''' </summary>
    Public Sub New(ByVal exe As String, Optional ByVal prepare As Action(Of String) = Nothing)
        Dim bin As String = Path.GetDirectoryName(Path.GetDirectoryName(GetType(ProgramRun).Assembly.Location))
        Folder = Path.Combine(Path.GetTempPath(), "galsarex-" & Guid.NewGuid().ToString("N"))
        CopyFolder(bin, Folder)
        If prepare IsNot Nothing Then prepare(Folder)
        Dim psi As New ProcessStartInfo("mono", exe) With {.WorkingDirectory = Folder, .UseShellExecute = False}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        mProcess = Process.Start(psi)
    End Sub

    Private Shared Sub CopyFolder(ByVal source As String, ByVal target As String)
        Directory.CreateDirectory(target)
        For Each file As String In Directory.GetFiles(source)
            System.IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)))
        Next
        For Each dir As String In Directory.GetDirectories(source)
            If Path.GetFileName(dir) <> "tests" Then CopyFolder(dir, Path.Combine(target, Path.GetFileName(dir)))
        Next
    End Sub

    ''' <summary>
    ''' Whether a window whose title matches the pattern (a regular expression) shows within the time.
    ''' </summary>
    Public Function WaitForWindow(ByVal pattern As String, Optional ByVal seconds As Integer = 40) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            If HasWindow(pattern) Then Return True
            Thread.Sleep(500)
        Loop While Date.Now < until
        Return False
    End Function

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
