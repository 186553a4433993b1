''' <summary>
''' Variables that Form1 shares with the rest of the updater: one copy each.
''' </summary>
Module Module1

    Public jcbr As String = "J-ばいぶるGREEK"              'メッセージボックスのタイトル
    Public i_ As Integer                                   'ダウンロードしたファイルの数
    Public i As Long
    Public b As String
    Public f As String
    Public fileNo As Integer
    Public Dt As String
    Public Box As String
    Public FileName1 As String
    Public myFileVersionInfo1 As FileVersionInfo
    Public OmHelp As Integer                               'ヘルプ画面
    Public mcf1 As helpForm

End Module
