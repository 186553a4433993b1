Imports System.Diagnostics
Imports System.IO
Imports GalsaRex
Imports Xunit

''' <summary>
''' Module2's public calls, through the ADODB stand-in and the files as the code names them.
''' </summary>
<Collection("Program")>
Public Class ModuleTests
    Implements IDisposable

    ''' <summary>
    ''' This throwaway host lives under the test folder and is deleted after each test.
    ''' </summary>
    Private ReadOnly Host As String = Path.Combine(Folder, "HostTest")

    Public Sub New()
        ' Only the Db folder is created, so the host has no translations until a test writes them.
        Directory.CreateDirectory(Path.Combine(Host, "JB2017", "Db"))
        UseHost(Host)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Host, True)
        File.Delete(Path.Combine(Folder, "temp", "myJB2fCV.txt"))
        ' The shared host folder is selected again for the other tests in the collection.
        UseHost(HostFolder)
    End Sub

    Private Shared Function Var(ByVal name As String) As Object
        Return Shared_("変数_特殊", name)
    End Function

    Private Shared Sub SetVar(ByVal name As String, ByVal value As Object)
        SetShared("変数_特殊", name, value)
    End Sub

    Private Shared Sub Run(ByVal name As String)
        CallShared("Module2", name)
    End Sub

    Private Shared Function Lines(ByVal relative As String) As String()
        Return File.ReadAllLines(Path.Combine(Folder, relative))
    End Function

    <Fact>
    Public Sub TheCurrentVerseIsSavedAndLoaded()
        SetVar("CV", "Joh 3:16")
        Run("SaveJB2fCV_")
        Assert.Equal({"Joh 3:16"}, Lines("temp/myJB2fCV.txt"))
        Assert.Equal("111000000110000".Select(Function(c) CStr(c)), Lines("db/ini/MyReadDb00.ini"))
        SetVar("CV", "Rom 8:28")
        Run("SaveJB2fCV")
        Run("LoadJB2fCV")
        ' Loading fills fCV, not CV.
        Assert.Equal("Rom 8:28", Var("fCV"))

        ' On first use the file is seeded with Mat 1:1.
        File.Delete(Path.Combine(Folder, "temp", "myJB2fCV.txt"))
        ' When the file is missing, it is created with Mat 1:1.
        Run("LoadJB2fCV")
        Assert.Equal("Mat 1:1", Var("fCV"))
        Restore("db/ini/MyReadDb00.ini")
    End Sub

    <Fact>
    Public Sub ValueOnFollowsTheReadingScreenOnlyWhileItIsOpen()
        Dim screen As New frm原書講読画面
        ' Module2 finds the reading screen through 変数フォーム.WINrDb0.
        SetShared("変数フォーム", "WINrDb0", screen)
        screen.Show()
        Find(Of Windows.Forms.CheckBox)(screen, "ONButton").Checked = True
        ' While the screen is open, loading copies ONButton's state into 変数追加.ValueON.
        Run("LoadJB2fCV")
        Assert.True(CBool(Shared_("変数追加", "ValueON")))
        Find(Of Windows.Forms.CheckBox)(screen, "ONButton").Checked = False
        screen.Close()
        Run("LoadJB2fCV")
        ' ValueON stays True even though the box was unchecked, because the closed screen no
        ' longer feeds it.
        Assert.True(CBool(Shared_("変数追加", "ValueON")))
    End Sub

    <Fact>
    Public Sub TheDictionaryAddOnIsFoundBesideTheProgramsFolder()
        Dim info As String = Path.Combine(BinFolder, "QualenixDic2008", "help", "support", "Odainfo.mdb")
        Run("CheckQualenixDic")
        Assert.False(CBool(Var("instQualenix")))
        ' The exe's path is set even when the add-on is not registered, joined with both "/" and
        ' "\".
        Assert.Equal(BinFolder & "/QualenixDic2008\QualenixDic2008.exe", Var("FileLocQualenix"))
        Dim shipped As Byte() = File.ReadAllBytes(info)
        Try
            Execute(info, "update info set F2 = '山田太郎' where ID = 1")
            Run("CheckQualenixDic")
            Assert.True(CBool(Var("instQualenix")))
        Finally
            File.WriteAllBytes(info, shipped)
        End Try
    End Sub

    <Fact>
    Public Sub TheBookMapsAgree()
        SetVar("bk", "Rom")
        Run("CheckBk")
        Assert.Equal(45, Var("CVN"))
        ' i is passed as a Long. Index 62 gives "1Jo", and CVCH then sets CVN, LCP and LVS to 62,
        ' 5 and 10.
        SetVar("i", 62L)
        Run("setNtbk")
        Assert.Equal("1Jo", Var("bk"))
        Run("CVCH")
        Assert.Equal({62, 5, 10}, {Var("CVN"), Var("LCP"), Var("LVS")})
        ' Outside the New Testament nothing changes.
        SetVar("i", 12L)
        Run("setNtbk")
        SetVar("bk", "Gen")
        Run("CVCH")
        Assert.Equal({62, 5, 10}, {Var("CVN"), Var("LCP"), Var("LVS")})
    End Sub

    ''' <summary>
    ''' Each row names the Module2 Sub, the database it reads and the file it exports. UseDb reads
    ''' the file named by FileName1 from the host's JB2017/Db.
    ''' </summary>
    <Theory>
    <InlineData("AccessGNM6db", "Db/GNM6.mdb", "Db/DataGNM6.dbx")>
    <InlineData("AccessUBSdb", "Db/UBS.mdb", "Db/Data2.dbx")>
    <InlineData("JB2db_", "Db/JB2db.mdb", "Db/DataJB2_.dbx")>
    <InlineData("JB2db", "Db/JB2db.mdb", "Db/DataJB2.dbx")>
    <InlineData("UseDb", "HostTest/JB2017/Db/KUG.mdb", "Db/Data.dbx")>
    Public Sub AQueryIsExportedAndReadBack(ByVal name As String, ByVal database As String, ByVal export As String)
        Dim db As String = Path.Combine(Folder, database)
        File.Delete(db)
        Execute(db, "CREATE TABLE Bible (CV TEXT, Text TEXT); INSERT INTO Bible VALUES ('Mat 1:1', 'one'), ('Mat 1:2', 'two'), ('Mat 1:3', 'three');")
        SetVar("FileName1", "KUG.mdb")
        ' The query leaves out Mat 1:2, so 2 of the 3 rows are exported.
        SetVar("Data", "select * From Bible Where CV <> 'Mat 1:2'")
        Try
            Run(name)
            Dim rs As New ADODB.Recordset
            rs.Open(Path.Combine(Folder, export))
            Assert.Equal(2, rs.RecordCount)
            ' After one MoveNext, the current row is Mat 1:3.
            rs.MoveNext()
            Assert.Equal("three", rs.Fields("Text").Value)
            rs.MoveNext()
            Assert.True(rs.EOF)
            ' Reading a field past EOF throws.
            Assert.Throws(Of InvalidOperationException)(Function() rs.Fields("Text").Value)
        Finally
            File.Delete(db)
        End Try
    End Sub

    <Fact>
    Public Sub AMissingDatabaseIsAnError()
        SetVar("Data", "select * From Bible")
        ' No database file exists, so the call fails with a FileNotFoundException inside.
        Dim e As Exception = Assert.ThrowsAny(Of Exception)(Sub() Run("AccessUBSdb"))
        Assert.IsType(Of FileNotFoundException)(e.InnerException)
        ' The failed call leaves cNn1 set, and the test closes it.
        CType(Var("cNn1"), ADODB.Connection).Close()
    End Sub

    <Fact>
    Public Sub TheHostsTranslationsAreFound()
        For Each name As String In {"KUG.mdb", "SKD.mdb", "NIV.mdb"}
            ' Empty files are enough, since only their presence is checked.
            File.WriteAllText(Path.Combine(Host, "JB2017", "Db", name), "")
        Next
        Run("CheckDb_JB1st")
        ' The flags are set at index 1 for KUG, 3 for SKD and 7 for NIV.
        Assert.Equal({False, True, False, True, False, False, False, True, False, False}, CType(Var("DtNo"), Boolean()))
    End Sub

    <Fact>
    Public Sub TheRowsAreWrittenToConDb()
        Dim db As String = Path.Combine(Folder, "Db", "JB2db.mdb")
        File.Delete(db)
        Execute(db, "CREATE TABLE T (ID INTEGER, CV TEXT, GkT TEXT, GkR TEXT, Mp TEXT, Jp TEXT, JMp TEXT);" &
                "INSERT INTO T VALUES (7, 'Mat 1:1', 'Βίβλος', 'biblos', 'N', '書', 'n');" &
                "INSERT INTO T VALUES (1234567, 'Mat 1:2', 'Ἀβραὰμ', 'abraam', 'N', 'アブラハム', 'n');")
        SetVar("Data", "select * From T")
        Try
            Run("JB2db")
            Dim rs As ADODB.Recordset = CType(Var("rs"), ADODB.Recordset)
            rs.Open(Path.Combine(Folder, "Db", "DataJB2.dbx"))
            ' n is the number of rows to write.
            SetVar("n", 2L)
            Run("MkConDb")
            ' IDs are padded to six digits (7 becomes "000007"), and longer IDs stay whole. Every
            ' field, the last included, is followed by a tab.
            Assert.Equal({"000007" & vbTab & "Mat 1:1" & vbTab & "Βίβλος" & vbTab & "biblos" & vbTab & "N" & vbTab & "書" & vbTab & "n" & vbTab,
                          "1234567" & vbTab & "Mat 1:2" & vbTab & "Ἀβραὰμ" & vbTab & "abraam" & vbTab & "N" & vbTab & "アブラハム" & vbTab & "n" & vbTab},
                         Lines("temp/ConDb.txt"))
            ' CV is left at the verse of the last row written.
            Assert.Equal("Mat 1:2", Var("CV"))
        Finally
            File.Delete(db)
        End Try
    End Sub

    <Fact>
    Public Sub TheRunningDictionaryIsSeen()
        Run("CheckJBexe")
        Assert.False(CBool(Var("QualenixDicActive")))
        Dim program As String = Path.Combine(Folder, "QualenixDic2007")
        ' /bin/sleep is copied under the dictionary's name, so a process of that name runs for 30
        ' seconds.
        File.Copy("/bin/sleep", program, True)
        Using p As Process = Process.Start(program, "30")
            Try
                Threading.Thread.Sleep(300)
                Run("CheckJBexe")
                Assert.True(CBool(Var("QualenixDicActive")))
            Finally
                ' Kill runs in Finally, so the process does not outlive a failed assertion.
                p.Kill()
            End Try
        End Using
        File.Delete(program)
    End Sub
End Class
