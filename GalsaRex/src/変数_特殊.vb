''' <summary>
''' Working variables shared across the whole program: one copy each.
''' </summary>
Module 変数_特殊

    ''' <summary>
    ''' Used as the title of the message boxes, as in the Bible window's copy messages.
    ''' </summary>
    Public jcbr As String = "J-ばいぶるGREEK"              'メッセージボックスのタイトル
    Public evnorex As String = "J-ばいぶるGREEK"           'メッセージボックスのタイトル
    Public Tb As String = vbTab
    ''' <summary>
    ''' Joined from the application's folder and ends in a backslash, so a database file name can be
    ''' appended directly.
    ''' </summary>
    Public DbDirPath As String = My.Application.Info.DirectoryPath & "\Db\"

    Public PassW As String                                 'データベースのパスワード
    ''' <summary>
    ''' PassW1 is the password that BibleDsp gives each translation database it opens.
    ''' </summary>
    Public PassW1 As String
    Public PassW2 As String
    Public PassW3 As String

    ''' <summary>
    ''' One connection shared by all callers: BibleDsp opens it and closes it at the end of each
    ''' lookup, so it must be closed before the next Open.
    ''' </summary>
    Public cNn1 As New ADODB.Connection
    ''' <summary>
    ''' BibleDsp replaces rs with each Command.Execute result rather than reusing the recordset.
    ''' </summary>
    Public rs As New ADODB.Recordset
    Public rs1 As New ADODB.Recordset
    Public Data As String                                  'SQL
    ''' <summary>
    ''' v carries values into the connection's Properties: first the data source path, then the
    ''' password.
    ''' </summary>
    Public v As Object

    Public f As String
    Public fileNo As Integer
    Public FileName As String
    Public FileName1 As String
    Public FileLoc As String
    Public FileLoc0 As String
    ''' <summary>
    ''' BibleDsp sets FileLoc1 to strJB1Path &amp; "\Db\" &amp; the database file name.
    ''' </summary>
    Public FileLoc1 As String
    Public FileLocQualenix As String
    Public strJB1Path As String                            'JB2017の場所
    Public strQualenixDicPath As String                    '辞書の場所
    Public strQualenixGrMPath As String                    '文法書の場所
    Public strNodeName As String

    Public Dt As String
    Public Dt0 As String
    Public Dt1 As String
    Public Dt2 As String
    Public Dt3 As String
    Public Dt4 As String
    Public Dt5 As String
    Public Dt6 As String
    Public b As String
    Public i As Long
    Public k As Long
    ''' <summary>
    ''' L holds the position of the colon while the Bible window splits CV.
    ''' </summary>
    Public L As Long
    Public n As Long
    Public response As MsgBoxResult

    ''' <summary>
    ''' CV is split into bk (the first three characters), Cp (from position 5 up to the colon) and
    ''' Vs (after the colon); "Mat 1:1" gives "Mat", "1" and "1".
    ''' </summary>
    Public CV As String                                    '節 例 "Mat 1:1"
    Public fCV As String
    Public bk As String
    Public Cp As String
    Public Vs As String
    Public CVN As Integer
    Public LCP As Integer
    Public LVS As Integer

    ''' <summary>
    ''' The bounds are upper indexes, so cDt holds 16 items, DtNo 10, DtF1 and DtF2 14 each, and
    ''' RtfData 100.
    ''' </summary>
    Public cDt(15) As String                               'MyReadDb00.ini
    Public DtNo(9) As Boolean                              'JB2017の聖書データ
    Public DtF1(13) As String                              'info F1
    Public DtF2(13) As String                              'info F2
    Public RtfData(99) As String

    Public JxInfoX As Boolean                              '登録済み
    Public jb3srNo As String
    Public CdD As String
    Public instQualenix As Boolean
    Public QualenixDicActive As Boolean
    Public GetDataJB1 As Boolean
    Public Working As Boolean

    ''' <summary>
    ''' sGoR0 and Nstnb are set before a dictionary window is created, and that window shows this
    ''' word's entry.
    ''' </summary>
    Public sGoR0 As String                                 '辞書 単語
    Public Nstnb As Integer                                '辞書 番号
    Public oGreek As String
    Public QualenixRtf As String
    Public intID As Integer

End Module
