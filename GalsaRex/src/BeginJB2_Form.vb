' Reads clipboard text on load: with the marker it opens frm原書講読画面 minimized and takes CV from the
' text, otherwise it opens StartMDI_JB2 with CV "Mat 1:1".
Option Compare Text

Public Class BeginJB2_Form
    Private Sub BeginJB2_Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dt = My.Computer.Clipboard.GetText(TextDataFormat.Text)
        ' Option Compare Text makes this marker match ignore case.
        If InStr(Dt, "SMtJB2fJB1,") <> 0 Then
            GetDataJB1 = True
            L = InStr(Dt, ",")
            ' CV keeps everything after the first comma, so "SMtJB2fJB1,Gen 1:1" gives "Gen 1:1".
            CV = Strings.Right(Dt, Len(Dt) - L)
            SplashForm00.Show()
            WINrDb0 = New frm原書講読画面
            WINrDb0.Size = New Size(0, 0)
            WINrDb0.WindowState = FormWindowState.Minimized
            WINrDb0.Show()
            SplashForm00.Close()
            Me.Close()
        Else
            GetDataJB1 = False : CV = "Mat 1:1"
            StartMDI_JB2.Show()
            Me.Close()
        End If
    End Sub
End Class
