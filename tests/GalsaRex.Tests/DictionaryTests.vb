Imports System.IO
Imports System.Windows.Forms
Imports GalsaRex
Imports Xunit

''' <summary>
''' The dictionary window (frmQualenixDicForm), opened as the main window opens it: sGoR0 holds the
''' word and Nstnb its entry number. Volume 01 ("a") is the program's, the others the add-on's.
''' </summary>
<Collection("Program")>
Public Class DictionaryTests
    Implements IDisposable

    ''' <summary>
    ''' A relative path: AddToVolume01 joins it to Folder, so volume 01 rows go into the program's
    ''' own Db folder, while volume 11 is kept under AddOn.
    ''' </summary>
    Private Const Volume01 As String = "Db\QualenixDic01.mdb"
    ''' <summary>
    ''' The Db subfolder of this folder holds volume 11, and the constructor points
    ''' strQualenixDicPath here so the window looks for the add-on volumes in it.
    ''' </summary>
    Private ReadOnly AddOn As String = Path.Combine(Folder, "QualenixDicTest")

    ''' <summary>
    ''' Volume 11 is deleted and rebuilt for every test, so each test starts from the same four
    ''' rows; File.Delete does not throw when the file is missing.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(AddOn, "Db"))
        Dim volume11 As String = Path.Combine(AddOn, "Db", "QualenixDic11.mdb")
        File.Delete(volume11)
        ' Rows 11 and 12 carry stnb '0' and an empty GOr and follow row 10 (logos, 3056); the
        ' first test expects their text after "word, one" but not row 13's, which has its own
        ' number 3057.
        Execute(volume11, "CREATE TABLE QualenixDicF1 (oID INTEGER PRIMARY KEY, stnb TEXT, GOr TEXT, rtf TEXT);" &
                "INSERT INTO QualenixDicF1 VALUES (10, '3056', 'logos', '{\rtf1\ansi word, one\par}');" &
                "INSERT INTO QualenixDicF1 VALUES (11, '0', '', '{\rtf1\ansi speech, two\par}');" &
                "INSERT INTO QualenixDicF1 VALUES (12, '0', '', '{\rtf1\ansi reason, three\par}');" &
                "INSERT INTO QualenixDicF1 VALUES (13, '3057', 'loipos', '{\rtf1\ansi the rest\par}');")
        Restore(Volume01)
        SetShared("変数_特殊", "strQualenixDicPath", AddOn)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied into a list first, because closing a form removes it from
        ' Application.OpenForms while the loop walks it.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
        Restore(Volume01)
        ' These are the four pages that TheSpecialPagesLoadTheirFiles writes into Folder\temp.
        For Each name As String In {"karpos.rtf", "qualenix_the.rtf", "Odadic142.rtf", "3618.rtf"}
            File.Delete(Path.Combine(Folder, "temp", name))
        Next
    End Sub

    ''' <summary>
    ''' The word and number must be set before the window is created and shown, since the window
    ''' shows the entry for the values these shared variables hold.
    ''' </summary>
    Private Shared Function Open(ByVal word As String, ByVal number As Integer) As frmQualenixDicForm
        SetShared("変数_特殊", "sGoR0", word)
        SetShared("変数_特殊", "Nstnb", number)
        Dim window As New frmQualenixDicForm
        SetShared("変数フォーム", "mcfOdC", window)
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' The label holds "stbn:" with the number and then the credit, as in "stbn:3056  サンプル工房", or
    ''' the credit alone for the page of "o".
    ''' </summary>
    Private Shared Function Status(ByVal window As frmQualenixDicForm) As String
        Return CType(Find(Of StatusStrip)(window, "StatusStrip1").Items("ToolStripStatusLabel1"), ToolStripStatusLabel).Text
    End Function

    Private Shared Sub AddToVolume01(ByVal rows As String)
        Execute(Path.Combine(Folder, Volume01), rows)
    End Sub

    <Fact>
    Public Sub AnEntryShowsWithTheRowsThatContinueIt()
        ' logos 3056 is row 10 of volume 11, so the window shows rows 10 to 12 and stops before
        ' row 13.
        Dim window As frmQualenixDicForm = Open("logos", 3056)
        Assert.Equal("logos", Find(Of Label)(window, "Label1").Text)
        Assert.Equal("stbn:3056  サンプル工房", Status(window))
        Dim text As String = Find(Of RichTextBox)(window, "RichTextBox1").Text
        ' \s+ and \s* allow the line breaks between rows, and ^ and $ rule out any text from row
        ' 13.
        Assert.Matches("^word, one\s+speech, two\s*reason, three\s*$", text)

        ' Volume 01 ("a") is read from the program's own Db folder.
        AddToVolume01("INSERT INTO QualenixDicF1 VALUES (1, '26', 'agape', '{\rtf1\ansi love\par}');")
        ' The row is added after the first window is open, and a new window opened afterwards
        ' reads it.
        window = Open("agape", 26)
        Assert.Equal("love", Find(Of RichTextBox)(window, "RichTextBox1").Text.Trim())
        Assert.Equal("stbn:26  サンプル工房", Status(window))
    End Sub

    <Fact>
    Public Sub AWordNotEnteredSaysSo()
        ' This test adds no agape row to volume 01, so entry 26 is not found and the pane shows
        ' the not-entered message while Label1 still shows the word.
        Dim window As frmQualenixDicForm = Open("agape", 26)
        Assert.Equal("この単語は、エントリーされていません。", Find(Of RichTextBox)(window, "RichTextBox1").Text)
        Assert.Equal("agape", Find(Of Label)(window, "Label1").Text)
        ' Looked up with the flag cleared, an empty result closes the window and reads no field.
        SetShared("変数フォーム", "OpenMakerOdC", 0)
        window.UseQualenixDicDb()
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheSpecialPagesLoadTheirFiles()
        ' Each page gets its own text, so an assertion can tell which file the window loaded in
        ' place of the database text.
        For Each name As String In {"karpos", "qualenix_the", "Odadic142", "3618"}
            File.WriteAllText(Path.Combine(Folder, "temp", name & ".rtf"), "{\rtf1\ansi page " & name & "\par}")
        Next
        AddToVolume01("INSERT INTO QualenixDicF1 VALUES (1, '142', 'aggelos', '{\rtf1\ansi messenger\par}');" &
                      "INSERT INTO QualenixDicF1 VALUES (2, '3618', 'apostolos', '{\rtf1\ansi envoy\par}');" &
                      "INSERT INTO QualenixDicF1 VALUES (3, '3619', 'aphesis', '{\rtf1\ansi release\par}');")
        Assert.Equal("page karpos", Find(Of RichTextBox)(Open("karpos", 0), "RichTextBox1").Text.Trim())
        Dim the As frmQualenixDicForm = Open("o", 0)
        Assert.Equal("page qualenix_the", Find(Of RichTextBox)(the, "RichTextBox1").Text.Trim())
        ' Unlike entry 3618, the page of "o" has no "stbn:" part, only the credit.
        Assert.Equal("サンプル工房", Status(the))
        Dim entry142 As frmQualenixDicForm = Open("aggelos", 142)
        Assert.Equal("page Odadic142", Find(Of RichTextBox)(entry142, "RichTextBox1").Text.Trim())
        Assert.Equal("aggelos", Find(Of Label)(entry142, "Label1").Text)
        Dim entry3618 As frmQualenixDicForm = Open("apostolos", 3618)
        Assert.Equal("page 3618", Find(Of RichTextBox)(entry3618, "RichTextBox1").Text.Trim())
        Assert.Equal("stbn:3618  サンプル工房", Status(entry3618))
    End Sub

    <Fact>
    Public Sub CopyPutsTheEntryAndTheCreditOnTheClipboard()
        Dim window As frmQualenixDicForm = Open("logos", 3056)
        Using boxes As New MessageBoxes
            Find(Of Button)(window, "Button1").PerformClick()
            ' Copying the whole entry shows exactly one message box.
            Assert.Single(boxes.Texts)
            Assert.StartsWith("山田一郎　新約聖書ｷﾞﾘｼｱ語小辞典の情報をｸﾘｯﾌﾟﾎﾞｰﾄﾞに送りました。", boxes.Texts(0))
        End Using
        ' Mono's RichTextBox writes the credit's Japanese in a form that it does not read back: the
        ' test looks for the credit's start.
        Dim copied As New RichTextBox With {.Rtf = Clipboard.GetText(TextDataFormat.Rtf)}
        Assert.Contains("speech, two", copied.Text)
        Assert.Contains("(c) ", copied.Text)

        ' A selection is copied alone, with the credit.
        Dim pane As RichTextBox = Find(Of RichTextBox)(window, "RichTextBox1")
        ' Characters 0 to 3 are "word", so the copy starts with "word" and leaves out the later
        ' rows.
        pane.Select(0, 4)
        Using New MessageBoxes
            Find(Of Button)(window, "Button1").PerformClick()
        End Using
        copied.Rtf = Clipboard.GetText(TextDataFormat.Rtf)
        Assert.StartsWith("word", copied.Text)
        Assert.DoesNotContain("speech", copied.Text)
    End Sub

    <Fact>
    Public Sub CopyRefusesMoreThan501Characters()
        ' The entry text is 600 characters, over the limit of 500, so the message reports 600 and
        ' nothing is copied.
        AddToVolume01("INSERT INTO QualenixDicF1 VALUES (1, '26', 'agape', '{\rtf1\ansi " & New String("x"c, 600) & "}');")
        Dim window As frmQualenixDicForm = Open("agape", 26)
        ' A known value is put on the clipboard first, so the last assertion can prove the refusal
        ' left it unchanged.
        Clipboard.SetText("before")
        Using boxes As New MessageBoxes
            Find(Of Button)(window, "Button1").PerformClick()
            Assert.Equal({"コピーする文字数が500文字を超えています。(600文字)" & vbCrLf & "分割してコピーしてください。"}, boxes.Texts)
        End Using
        Assert.Equal("before", Clipboard.GetText())
    End Sub
End Class
