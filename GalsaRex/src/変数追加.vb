''' <summary>
''' Holds program-wide shared state with no methods: flags, page and count integers, path and name
''' strings, and four form instances that other code reads and writes directly. Because module
''' members are shared, a value set by one form is the value the next form sees, so the order in
''' which forms assign and read them matters. The four New form fields are each created once, when
''' the module is first used, so every caller works with the same window object rather than a fresh
''' one.
''' </summary>
Module 変数追加

    Public ValueDic As Boolean
    Public ValueON As Boolean
    Public valueGrM As Boolean              '文法書広告選択フラグ
    Public oMrtfPage As Integer             '文法書Page

    Public oMmcf1 As Integer                '文法書

    Public wiNrtfPage As New frm文法書RtfPage
    Public wiNrtfPage1 As New frm文法書Rtf次Page
    Public wiNrtfPage2 As New frm文法書Rtf前Page
    Public oMrtfPage1 As Integer            '文法書Page
    Public oMrtfPage2 As Integer            '文法書Page

    Public PpP As Integer '関数名を共有されて処理実行される。
    Public FpP As Integer '関数名を共有されて処理実行される。
    Public oMGrR As Integer                                 '文法書登録履歴    開閉
    Public wiNGrR As New frm文法書登録履歴
    Public ValueInstVul As Boolean                        'Vul インストール
    Public ValueInstTkm As Boolean
    Public strVulPath As String                           'Vulファイルの時
    Public strTkMPath As String                           'TkMファイル場所
    Public strTable As String                             '追加用テーブル名
    Public strKaN As String                               '関数の時
    Public strKaTopicN As String                          '関数名の時
    Public intKa As Integer                               '関数
    Public strRtfN As String                              'Rtfファイル名
    Public HeaderFormM As String                          'ヘッダー保存用(文法書)
    Public strKaTopic As String                           'トピックタイトル
    Public intPage As Integer
    Public strKa As String
    Public rtfPage As String
    Public strSelT As String
    Public rtfSectionT As String                          '動的追加共通
    Public strSectionT As String
    Public IdnN_ As Integer                               '有権者を知る為の変数
    Public DbNN_ As Integer                               '挿入用データベースを確認
    Public PnN_ As Integer                                'ページ
    Public cNn_ As Integer                                'カウント
    Public f1 As String
    Public n1 As Integer
    Public intSn As Integer                               '見出し生場所取得
    Public strStopic As String
    Public intPnf As Integer                              'Topicステイタス
    Public TreeDt As String                               '[TreeView]へ
    Public Pp As Integer
    Public DbN As Integer
    Public iDn As Integer
    Public NowPage As Integer
    Public Pn As Integer
    ''' <summary>
    ''' Distinct from PpP above: the trailing underscore makes this a separate shared integer, as
    ''' with IdnN_, DbNN_, PnN_ and cNn_.
    ''' </summary>
    Public PpP_ As Integer
    Public cn As Integer

End Module
