Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports jb2pro3
Imports Xunit

''' <summary>
''' The updater jb2pro3 (Form1) against the stand-in of the update server, started by the test on
''' a folder that it lays out, with a certificate for updates.example that the scenarios trust: the
''' program itself comes over https. The jobs that download end the program, so they run as scenarios.
''' </summary>
<Collection("Program")>
Public Class UpdaterTests
    Implements IDisposable

    ''' <summary>
    ''' Path prefix of every file on the update server; Lay puts files under Files with it, and
    ''' requests are expected as GET / followed by it.
    ''' </summary>
    Private Const Site As String = "jbible/2008/renew/exe/"
    ''' <summary>
    ''' Folder the server serves; made in the constructor and deleted with its files in Dispose, so
    ''' each test lays only what it needs.
    ''' </summary>
    Private ReadOnly Files As String = Path.Combine(Folder, "updates")
    ''' <summary>
    ''' Shared, so openssl makes the certificate once when the class is first used and every test
    ''' reuses the same folder.
    ''' </summary>
    Private Shared ReadOnly Trust As String = MakeCertificate()
    Private ReadOnly Server As Process
    Private ReadOnly Proxy As String
    Private ReadOnly Requests As New Text.StringBuilder

    Public Sub New()
        Directory.CreateDirectory(Files)
        ' Binding port 0 lets the system pick a free port, which is read and released for the
        ' server to take.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        ' The server gets the folder to serve, the port and the certificate file; its standard
        ' output is redirected so each request it logs lands in Requests.
        Server = Process.Start(New ProcessStartInfo("mono", Path.Combine(BinFolder, "UpdateServer", "UpdateServer.exe") & " " & Files & " " & port &
                                                    " " & Path.Combine(Trust, "cert.pfx")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim serving As New Threading.ManualResetEvent(False)
        ' Output arrives on another thread, so appends are locked; the first line also marks the
        ' server as up.
        AddHandler Server.OutputDataReceived, Sub(s, e)
                                                   SyncLock Requests
                                                       Requests.AppendLine(e.Data)
                                                   End SyncLock
                                                   serving.Set()
                                               End Sub
        Server.BeginOutputReadLine()
        ' Waits up to ten seconds for that first line; on a timeout the constructor goes on
        ' regardless.
        serving.WaitOne(10000)
        Proxy = "http://127.0.0.1:" & port
    End Sub

    ''' <summary>
    ''' Makes, with openssl, a certificate for updates.example (cert.pfx) and a folder whose Mono
    ''' certificate store trusts it; gives the folder.
    ''' </summary>
    Private Shared Function MakeCertificate() As String
        Dim tls As String = Path.Combine(Folder, "tls")
        Dim store As String = Path.Combine(tls, ".mono", "new-certs", "Trust")
        Directory.CreateDirectory(store)
        ' A self-signed key and certificate for the server's host name, valid for two days and
        ' made fresh for each test run, with no password on the key.
        OpenSsl(tls, "req -x509 -newkey rsa:2048 -nodes -keyout key.pem -out cert.pem -days 2 -subj /CN=updates.example -addext subjectAltName=DNS:updates.example")
        ' Packs key and certificate into cert.pfx with an empty password; this is the file the
        ' server is given.
        OpenSsl(tls, "pkcs12 -export -in cert.pem -inkey key.pem -out cert.pfx -passout pass: -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1")
        ' The store file is named after the certificate's subject hash with .0 appended, as hashed
        ' certificate folders name their files.
        File.Copy(Path.Combine(tls, "cert.pem"), Path.Combine(store, OpenSsl(tls, "x509 -hash -noout -in cert.pem").Trim() & ".0"), True)
        Return tls
    End Function

    Private Shared Function OpenSsl(ByVal folder As String, ByVal args As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo("openssl", args) With {
                                                 .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            ' Standard output is read to the end before waiting, so a full pipe cannot hold the
            ' tool; only the x509 -hash call uses what comes back.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server stops first, so it no longer serves from Files when the folder is deleted.
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Files, True)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    Private Sub Lay(ByVal path As String, ByVal content As String)
        ' IO.Path and IO.File are written out because the parameter path and the local file hide
        ' Path and File, as Visual Basic ignores case.
        Dim file As String = IO.Path.Combine(Files, path)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, content)
    End Sub

    ''' <summary>
    ''' A folder with JB2008 alone, for the full update.
    ''' </summary>
    Private Shared Function Jb2008Alone() As String
        ' A fixed folder holding only an empty JB2008\Jb2008.exe; CreateDirectory and WriteAllText
        ' accept an existing folder and file, so each call returns the same path.
        Dim hosts As String = Path.Combine(Folder, "hosts2008")
        Directory.CreateDirectory(Path.Combine(hosts, "JB2008"))
        File.WriteAllText(Path.Combine(hosts, "JB2008", "Jb2008.exe"), "")
        Return hosts
    End Function

    Private Shared Function OpenUpdater() As Form1
        Dim updater As New Form1
        updater.Show()
        Return updater
    End Function

    <Fact>
    Public Sub LoadEnablesTheUpdateForTheHostThatIsThere()
        ' UseHost gets Form1's type so it sets the updater's own settings rather than those of
        ' GalsaRex.
        UseHost(HostFolder, GetType(Form1))
        Dim updater As Form1 = OpenUpdater()
        ' With HostFolder the 2017 update (Button4) is enabled and the full update (Button1) is
        ' not; with JB2008 alone it is the other way round.
        Assert.True(Find(Of Button)(updater, "Button4").Enabled)
        Assert.False(Find(Of Button)(updater, "Button1").Enabled)
        updater.Close()
        UseHost(Jb2008Alone(), GetType(Form1))
        updater = OpenUpdater()
        Assert.True(Find(Of Button)(updater, "Button1").Enabled)
        Assert.False(Find(Of Button)(updater, "Button4").Enabled)
    End Sub

    Public Shared Sub Click(ByVal button As String, Optional ByVal hosts As String = Nothing)
        ' Nothing for hosts means HostFolder.
        UseHost(If(hosts, HostFolder), GetType(Form1))
        Dim updater As Form1 = OpenUpdater()
        Dim progress As ProgressBar = Find(Of ProgressBar)(updater, "ProgressBar1")
        Using New MessageBoxes
            Find(Of Button)(updater, button).PerformClick()
        End Using
        ' Runs only if the click returns; a program that ends inside the click prints no progress
        ' line, as the 404 test checks.
        Console.WriteLine("progress: " & progress.Value)
    End Sub

    Public Shared Sub Update2008()
        Click("Button5")
    End Sub

    Public Shared Sub Update2017()
        Click("Button4")
    End Sub

    ''' <summary>
    ''' Button5 fetches the program for JB2008 from the site root and Button4 the one from 2017/,
    ''' while both take the same dictionary database.
    ''' </summary>
    <Theory>
    <InlineData("Update2008", "GalsaRex.exe", "JB2008対応")>
    <InlineData("Update2017", "2017/GalsaRex.exe", "JB2017用")>
    Public Sub AnUpdateDownloadsTheDatabaseAndTheProgram(ByVal scenario As String, ByVal program As String, ByVal says As String)
        Lay(Site & "2017/jbg/JCBRmpNT.mdb", "dictionary")
        Lay(Site & "GalsaRex.exe", "program for JB2008")
        Lay(Site & "2017/GalsaRex.exe", "program for JB2017")
        Using run As ProgramRun = ProgramRun.Scenario("UpdaterTests." & scenario, proxy:=Proxy, trust:=Trust)
            Dim output As String = run.WaitForExit()
            ' The program came through a CONNECT, over TLS: the request inside holds the path alone.
            Assert.Contains("GET /" & Site & program & " 200 OK", Requests.ToString())
            Assert.Contains("MsgBox: JBGを" & says, output)
            Assert.Contains("MsgBox: J-ばいぶるGREEKのﾌﾟﾛｸﾞﾗﾑが", output)
            Assert.Contains("progress: 4", output)
            Assert.Contains("returned, open forms: 0", output)
            ' The database lands in Db and the program replaces GalsaRex.exe in the run's folder,
            ' compared with the very file laid for that update.
            Assert.Equal("dictionary", File.ReadAllText(Path.Combine(run.Folder, "Db", "JCBRmpNT.mdb")))
            Assert.Equal(File.ReadAllText(Path.Combine(Files, Site, program)), File.ReadAllText(Path.Combine(run.Folder, "GalsaRex.exe")))
        End Using
    End Sub

    Public Shared Sub FullUpdate()
        Click("Button1", Jb2008Alone())
    End Sub

    <Fact>
    Public Sub TheFullUpdateDownloadsEachFileAndSetsTheIni()
        ' Each tuple is (folder on the server, folder in the program, file name); every file's
        ' content names it, so a file saved under the wrong place or name shows.
        Dim downloads = {("files02/", "www/", "mail_format.htm"), ("files02/", "www/", "galsarex2007_01.htm"),
                         ("files05/", "Db/", "infoQualenixGrM.mdb"), ("files05/", "Db/", "QualenixGrMRtfSp.mdb"),
                         ("files05/", "Db/", "recordGrM.mdb"), ("files05/", "Db/", "QualenixGrMidx.mdb"),
                         ("files05/", "help/", "MPDICd.TXT"), ("files02/", "temp/", "qualenix_the.rtf"),
                         ("files02/", "temp/", "Odadic142.rtf"), ("files02/", "temp/", "stefanos.rtf"),
                         ("files02/", "temp/", "karpos.rtf"), ("files02/", "temp/", "eleaw.rtf"),
                         ("files02/", "temp/", "3618.rtf"), ("files02/", "temp/", "ID3163.txt"),
                         ("files02/", "temp/", "ID3162.txt"), ("files02/", "temp/", "ID3160.txt"),
                         ("files02/", "temp/", "ID2553.txt")}
        For Each download In downloads
            Lay(Site & download.Item1 & download.Item3, download.Item3 & " from the server")
        Next
        Lay(Site & "GalsaRex.exe", "new program")
        ' The ini holds one digit per line: fifteen lines, with 1 at positions 1 to 3 and 10,
        ' before the update.
        Dim prepare As Action(Of String) = Sub(copy) File.WriteAllLines(Path.Combine(copy, "db", "ini", "MyReadDb00.ini"), "111000000100000".Select(Function(c) CStr(c)))
        Using run As ProgramRun = ProgramRun.Scenario("UpdaterTests.FullUpdate", prepare, Proxy, Trust)
            Dim output As String = run.WaitForExit()
            Assert.Contains("MsgBox: J-ばいぶるGREEKのﾌﾟﾛｸﾞﾗﾑが更新されました。ﾌﾟﾛｸﾞﾗﾑを再起動して下さい。", output)
            Assert.Contains("returned, open forms: 0", output)
            For Each download In downloads
                Assert.Equal(download.Item3 & " from the server", File.ReadAllText(Path.Combine(run.Folder, download.Item2, download.Item3)))
            Next
            ' After it the file has twelve lines and position 11 is 1 too: 111000000100000 becomes
            ' 111000000110.
            Assert.Equal("111000000110".Select(Function(c) CStr(c)), File.ReadAllLines(Path.Combine(run.Folder, "db", "ini", "MyReadDb00.ini")))
            Assert.Equal("new program", File.ReadAllText(Path.Combine(run.Folder, "GalsaRex.exe")))
            Assert.Contains("GET /" & Site & "GalsaRex.exe 200 OK", Requests.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatTheServerLacksEndsTheProgram()
        ' Only the database is laid, so the 2017 program is missing and the server answers 404.
        Lay(Site & "2017/jbg/JCBRmpNT.mdb", "dictionary")
        Using run As ProgramRun = ProgramRun.Scenario("UpdaterTests.Update2017", proxy:=Proxy, trust:=Trust)
            Dim output As String = run.WaitForExit()
            ' The box shows the download error's message; no progress line means the program ended
            ' inside the click, after the database had arrived.
            Assert.Contains("MsgBox: The remote server returned an error: (404) Not Found.", output)
            Assert.DoesNotContain("progress", output)
            Assert.Equal("dictionary", File.ReadAllText(Path.Combine(run.Folder, "Db", "JCBRmpNT.mdb")))
        End Using
    End Sub

    Public Shared Sub Cancel()
        Click("Button2")
    End Sub

    <Fact>
    Public Sub CancelEndsTheUpdater()
        Using run As ProgramRun = ProgramRun.Scenario("UpdaterTests.Cancel")
            Assert.Contains("returned, open forms: 0", run.WaitForExit())
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensAndCloses()
        UseHost(HostFolder, GetType(Form1))
        Dim updater As Form1 = OpenUpdater()
        ' The first click opens one helpForm; Single fails if there are none or several.
        Find(Of Button)(updater, "Button3").PerformClick()
        Dim help As helpForm = Application.OpenForms.OfType(Of helpForm)().Single()
        ' Open already: the button closes it and opens it anew.
        Find(Of Button)(updater, "Button3").PerformClick()
        Assert.True(help.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of helpForm)())
    End Sub
End Class
