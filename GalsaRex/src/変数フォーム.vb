''' <summary>
''' Open flags (1 while a window is shown, 0 once it is closed) and the windows that the program
''' keeps in a variable.
''' </summary>
Module 変数フォーム

    Public oMc01 As Integer                                '広告辞典
    Public oMc02 As Integer                                '広告文法書
    Public oMc03 As Integer                                '広告全巻朗読
    Public oMBegin As Integer                              '登録画面
    Public oMbWd As Integer                                '聖書ウインドウ
    Public oMset01 As Integer                              '設定
    Public oMrDb As Integer                                '原書講読画面
    Public oMtHelp As Integer                              'マニュアル
    Public oMSpNode As Integer
    Public oMWam As Integer                                '追加マニュアル
    Public oMwos As Integer                                'オンラインサポート
    Public oMpdf As Integer
    Public oMonKa As Integer                               '音価表
    Public oMsGKph As Integer                              '発音
    Public oMkigo As Integer                               '記号の意味
    Public oMGkey As Integer                               'キーボード対応表
    Public OpenMakerOdC As Integer                         '辞書 読込中

    Public WinSet01 As frm設定
    Public mcfOdC As frmQualenixDicForm
    Public WINrDb0 As frm原書講読画面
    Public WinWam As Web追加マニュアル
    Public WinPdf As WebFormJB2Pdf
    Public Winwos As オンラインサポートの方法
    Public WinSpNode As SplashTreeNode

End Module
