Imports System.IO
Imports System.Windows.Forms
Imports GalsaRex
Imports Xunit

''' <summary>
''' The registration screen (JB2_BeginForm000) against the stand-in of JB2017, which is unregistered
''' (owner "evnorex") with the serial 20175.
''' </summary>
<Collection("Program")>
Public Class RegistrationTests
    Implements IDisposable

    ''' <summary>
    ''' Relative path of the registration database in the test folder; the constructor and Dispose
    ''' both copy it back from ProgramFolder, so every test starts from the build's copy whatever an
    ''' earlier test wrote.
    ''' </summary>
    Private Const Info As String = "help\support\JB2info.mdb"

    ''' <summary>
    ''' UseHost comes before any screen opens, since the screen reads the host's registration
    ''' through the SolmetixPath setting.
    ''' </summary>
    Public Sub New()
        UseHost(HostFolder)
        Restore(Info)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is a snapshot: closing a form removes it from Application.OpenForms, which
        ' would break a loop over the live collection.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
        Restore(Info)
    End Sub

    ''' <summary>
    ''' Scenario Subs are Shared and run from Scenarios.Main without an instance, so the constructor
    ''' never runs for them; calling UseHost here sets the host in that process too.
    ''' </summary>
    Private Shared Function OpenScreen() As JB2_BeginForm000
        UseHost(HostFolder)
        Dim screen As New JB2_BeginForm000
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' TabPage2's 判定 with a serial: the host's registration shows.
    ''' </summary>
    Private Shared Function Judge(ByVal screen As JB2_BeginForm000, ByVal serial As String) As List(Of String)
        Find(Of TextBox)(screen, "TextBox2").Text = serial
        Using boxes As New MessageBoxes
            ' Gives back the texts MessageBoxes collected during the click; an empty list means
            ' the serial passed.
            Find(Of Button)(screen, "Button4").PerformClick()
            Return boxes.Texts
        End Using
    End Function

    Private Shared Function InfoRows(ByVal folder As String) As List(Of String())
        ' Ordered by ID, so a list index is a row position: the tests read index 0 for the owner,
        ' 6 for the host serial, 9 for the serial entered and 10 for the date.
        Return Rows(Path.Combine(folder, "help", "support", "JB2info.mdb"), "select ID, F2 from info order by ID")
    End Function

    <Fact>
    Public Sub RegisteredStartHandsOnToTheMainWindow()
        ' Before the copy starts, giving row ID 1 an owner name makes the start count as
        ' registered, so the main window opens and the registration screen does not.
        Using run As New ProgramRun("GalsaRex.exe", Sub(copy) Execute(Path.Combine(copy, "help", "support", "JB2info.mdb"), "update info set F2 = '山田太郎' where ID = 1"))
            Assert.True(run.WaitForWindow("^J-ばいぶるGREEK$"))
            Assert.False(run.HasWindow("登録画面"))
        End Using
    End Sub

    <Fact>
    Public Sub JudgeShowsTheHostsRegistration()
        Dim screen As JB2_BeginForm000 = OpenScreen()
        Assert.Empty(Judge(screen, "12345"))
        Dim list As ListBox = Find(Of ListBox)(screen, "ListBox3")
        Assert.Equal(12, list.Items.Count)
        Assert.Equal("シリアル番号：" & vbTab & "20175", list.Items(6))
        Assert.Equal("evnorex", Find(Of TextBox)(screen, "TextBox5").Text)
        Assert.Equal("20175", Find(Of TextBox)(screen, "TextBox3").Text)
        Assert.True(Find(Of Button)(screen, "Button6").Visible)
        Assert.True(Find(Of TextBox)(screen, "TextBox4").Visible)
    End Sub

    <Theory>
    <InlineData("1234")>
    <InlineData("12a45")>
    Public Sub JudgeRefusesASerialThatIsNotFiveDigits(ByVal serial As String)
        Dim screen As JB2_BeginForm000 = OpenScreen()
        ' Four digits, and a letter among five, both fail with a single box, and Button6 stays
        ' hidden.
        Assert.Equal({"正しいシリアル番号ではありません。"}, Judge(screen, serial))
        Assert.False(Find(Of Button)(screen, "Button6").Visible)
    End Sub

    <Fact>
    Public Sub StartRefusesAWrongLastDigit()
        Dim screen As JB2_BeginForm000 = OpenScreen()
        Judge(screen, "12345")
        ' The host serial shown is 20175, whose last digit is 5; entering 4 is refused with a box
        ' asking for that digit.
        Find(Of TextBox)(screen, "TextBox4").Text = "4"
        Using boxes As New MessageBoxes
            Find(Of Button)(screen, "Button6").PerformClick()
            Assert.Equal({"JB2017シリアル番号の" & vbCrLf & "最後の一桁の数字を入力してください。"}, boxes.Texts)
        End Using
        ' Nothing is written: row 0 keeps its owner and row 9, the serial entered, stays empty.
        Assert.Equal("evnorex", InfoRows(Folder)(0)(1))
        Assert.Equal("", InfoRows(Folder)(9)(1))
    End Sub

    ''' <summary>
    ''' No Fact: the right digit closes the screens and shows boxes of its own, so this runs only in
    ''' a process of its own through ProgramRun.Scenario.
    ''' </summary>
    Public Shared Sub StartWithTheRightLastDigit()
        Dim screen As JB2_BeginForm000 = OpenScreen()
        Judge(screen, "12345")
        Find(Of TextBox)(screen, "TextBox4").Text = "5"
        Using New MessageBoxes
            Find(Of Button)(screen, "Button6").PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartWritesTheRegistrationAndTheCheckStaysInForce()
        ' The database the first run wrote, carried into the second run as that run's starting
        ' file.
        Dim registration As Byte()
        Using run As ProgramRun = ProgramRun.Scenario("RegistrationTests.StartWithTheRightLastDigit")
            Dim output As String = run.WaitForExit()
            Assert.Contains("MsgBox: 必要なデータを補充します！ CDROMの挿入が必要な場合があります。", output)
            Assert.Contains("MsgBox: 終了しました。 JBGを再起動してください。", output)
            ' Printed by Scenarios.Main: the click returned and left no form open.
            Assert.Contains("returned, open forms: 0", output)
            Dim rows As List(Of String()) = InfoRows(run.Folder)
            Assert.Equal("evnorex", rows(0)(1))
            Assert.Equal("20175", rows(6)(1))
            Assert.Equal("12345", rows(9)(1))
            ' DateString is today's date as Visual Basic formats it, so the start stamps row 10
            ' with the day it ran.
            Assert.Equal(DateString, rows(10)(1))
            registration = File.ReadAllBytes(Path.Combine(run.Folder, "help", "support", "JB2info.mdb"))
        End Using
        ' The owner copied from the unregistered host is "evnorex": the next start registers no one.
        Using run As New ProgramRun("GalsaRex.exe", Sub(copy) File.WriteAllBytes(Path.Combine(copy, "help", "support", "JB2info.mdb"), registration))
            Assert.True(run.WaitForWindow("登録画面"))
        End Using
    End Sub

    <Fact>
    Public Sub CheckForTheCdFindsNone()
        Dim screen As JB2_BeginForm000 = OpenScreen()
        ' On tab 0, Button1 looks for the CD, finds none here, and Button3 stays disabled.
        Find(Of TabControl)(screen, "TabControl1").SelectedIndex = 0
        Using boxes As New MessageBoxes
            Find(Of Button)(screen, "Button1").PerformClick()
            Assert.Equal({"J-ばいぶるGREEK（2nd）のCDROMが挿入されていません。"}, boxes.Texts)
        End Using
        Assert.False(Find(Of Button)(screen, "Button3").Enabled)
    End Sub

    ''' <summary>
    ''' Behind Button1: the test enables what Button1 enables once it found the CD, after the host's
    ''' registration has been read (here by 判定, as Button1 reads it).
    ''' </summary>
    Private Shared Function BehindTheCd(ByVal serial As String) As JB2_BeginForm000
        Dim screen As JB2_BeginForm000 = OpenScreen()
        ' Judge with a valid serial comes first so the host serial is read; Button3 then records
        ' 20175 in row 6.
        Judge(screen, "12345")
        Find(Of TabControl)(screen, "TabControl1").SelectedIndex = 0
        Find(Of TextBox)(screen, "TextBox1").Enabled = True
        Find(Of TextBox)(screen, "TextBox1").Text = serial
        Find(Of Button)(screen, "Button3").Enabled = True
        Return screen
    End Function

    <Theory>
    <InlineData("123456")>
    <InlineData("1234x")>
    Public Sub RegisterRefusesABadSerial(ByVal serial As String)
        Dim screen As JB2_BeginForm000 = BehindTheCd(serial)
        Using boxes As New MessageBoxes(DialogResult.OK)
            Find(Of Button)(screen, "Button3").PerformClick()
            ' Other boxes may come first, so only the last is checked; row 9 stays empty after the
            ' refusal.
            Assert.Equal("正しいシリアル番号ではありません。", boxes.Texts.Last())
        End Using
        Assert.Equal("", InfoRows(Folder)(9)(1))
    End Sub

    Public Shared Sub RegisterWithAGoodSerial()
        ' A five-digit serial passes and the program ends within the click, which is why this runs
        ' only as a scenario.
        Dim screen As JB2_BeginForm000 = BehindTheCd("54321")
        Using New MessageBoxes(DialogResult.OK)
            Find(Of Button)(screen, "Button3").PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub RegisterWritesTheRegistrationAndEnds()
        Using run As ProgramRun = ProgramRun.Scenario("RegistrationTests.RegisterWithAGoodSerial")
            Dim output As String = run.WaitForExit()
            Assert.Contains("MsgBox: J-ばいぶるGREEKの登録・データ導入が完了しました。", output)
            ' No "returned" line: the process ended inside Button3's click, before Scenarios.Main
            ' could print.
            Assert.DoesNotContain("returned", output)
            Dim rows As List(Of String()) = InfoRows(run.Folder)
            Assert.Equal("20175", rows(6)(1))
            Assert.Equal("54321", rows(9)(1))
        End Using
    End Sub

    Public Shared Sub Cancel()
        ' Button5 cancels on the default tab and Button2 on tab 0; both must end the program
        ' before the Sub returns.
        Find(Of Button)(OpenScreen(), "Button5").PerformClick()
    End Sub

    Public Shared Sub CancelOnTabPage1()
        Dim screen As JB2_BeginForm000 = OpenScreen()
        Find(Of TabControl)(screen, "TabControl1").SelectedIndex = 0
        Find(Of Button)(screen, "Button2").PerformClick()
    End Sub

    <Theory>
    <InlineData("Cancel")>
    <InlineData("CancelOnTabPage1")>
    Public Sub CancelEndsTheProgram(ByVal scenario As String)
        Using run As ProgramRun = ProgramRun.Scenario("RegistrationTests." & scenario)
            Dim output As String = run.WaitForExit()
            Assert.NotNull(output)
            Assert.DoesNotContain("returned", output)
        End Using
    End Sub
End Class
