' Looks up one dictionary entry by its stnb number and shows it as RTF, or shows a fixed RTF file
' for a few headwords. Load picks a password-protected Jet database from the first letter of sGoR0
' and sets Data and FileLoc before it calls UseQualenixDicDb. The query result goes to a saved
' recordset file, which rs1 reads back. Load then fetches the rows that follow by oID and joins
' their RTF onto the entry. Shared module state (cNn1, rs, rs1, f, Data, FileLoc, Nstnb,
' OpenMakerOdC) passes values between the methods, and Button1 copies the shown text to the
' clipboard with a credit line appended.
Imports ADODB
Imports System.IO

Public Class frmQualenixDicForm

    Private Sub QualenixDicForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing the flag makes UseQualenixDicDb close mcfOdC on an empty result, not return quietly.
        OpenMakerOdC = 0
    End Sub
    ''' <summary>
    ''' Runs Data against FileLoc and saves the rows to Db\DataQualenix.dbx; the caller reads them back
    ''' through f.
    ''' </summary>
    Private Sub PanQualenixDicDb()
        ' The connection is built from FileLoc and PassW, so both must be set before the call;
        ' cNn1 must be closed on entry and is closed again at the end.
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc
            .Properties("Data Source").Value = v
            v = PassW
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        rs = cNn1.Execute(Data)
        f = My.Application.Info.DirectoryPath & "\Db\DataQualenix.dbx"
        ' The old file is removed first because ADO's Recordset.Save raises an error when the
        ' target file already exists.
        If System.IO.File.Exists(f) Then Kill(f)
        ' Persisting the result lets rs1 reopen it by path after the connection is closed.
        rs.Save(f)
        rs.Close()
        cNn1.Close()
    End Sub
    ''' <summary>
    ''' Loads the first matching row into oGreek, Nstnb, QualenixRtf and intID, reading from the saved
    ''' file.
    ''' </summary>
    Public Sub UseQualenixDicDb()
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc
            .Properties("Data Source").Value = v
            v = PassW
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With
        rs = cNn1.Execute(Data)
        f = My.Application.Info.DirectoryPath & "\Db\DataQualenix.dbx"
        If System.IO.File.Exists(f) Then Kill(f)
        rs.Save(f)
        rs.Close()
        cNn1.Close()

        ' rs1 is opened from the saved file alone, so n is the row count of the query without the
        ' database connection.
        rs1.Open(f)
        n = rs1.RecordCount
        ' With no row while the form is loading, QualenixRtf is left empty and the headword falls back
        ' to sGoR0.
        If n = 0 Then
            If OpenMakerOdC = 1 Then
                rs1.Close()
                QualenixRtf = ""
                oGreek = sGoR0
                Exit Sub
            Else
                ' When the form is not loading (OpenMakerOdC 0 after FormClosed), an empty result
                ' closes the window held in mcfOdC.
                rs1.Close()
                mcfOdC.Close()
                Exit Sub
            End If
        End If
        ' Only the current row is read, so further matching rows are ignored.
        oGreek = rs1.Fields("GOr").Value
        Nstnb = rs1.Fields("stnb").Value
        QualenixRtf = rs1.Fields("rtf").Value
        intID = rs1.Fields("oID").Value
        rs1.Close()
    End Sub

    Private Sub QualenixDicForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sQualenix As String
        Dim ic As Integer
        ' Marks the form as loading for UseQualenixDicDb.
        OpenMakerOdC = 1
        Text = "電子版　山田一郎　新約聖書ｷﾞﾘｼｬ語小辞典"
        Dt0 = sGoR0
        ' These two headwords skip the database: "karpos" in any case loads a fixed RTF and goes
        ' on to set the header, while an exact "o" loads another file and returns without the stnb
        ' status text.
        If sGoR0.ToLower = "karpos" Then
            f = My.Application.Info.DirectoryPath & "\temp\karpos.rtf"
            RichTextBox1.LoadFile(f)
            GoTo Labelend0
        ElseIf Dt0 = "o" Then
            f = My.Application.Info.DirectoryPath & "\temp\qualenix_the.rtf"
            RichTextBox1.LoadFile(f)
            Label1.Text = ""
            ToolStripStatusLabel1.Text = "サンプル工房"
            Exit Sub
        End If

        ' A final "j" becomes "s" before the first letter is taken, e.g. "logoj" becomes "logos".
        If Strings.Right(Dt0, 1) = "j" Then Dt0 = Strings.Left(Dt0, Len(Dt0) - 1) & "s"
        ' The lower-cased first letter picks the database, e.g. "Logos" gives "l" and
        ' QualenixDic11.mdb.
        sQualenix = Strings.Left(Dt0, 1).ToLower
        Select Case sQualenix

            Case "a"
                FileName = "QualenixDic01.mdb"
            Case "b"
                FileName = "QualenixDic02.mdb"
            Case "g"
                FileName = "QualenixDic03.mdb"
            Case "d"
                FileName = "QualenixDic04.mdb"
            Case "e"
                FileName = "QualenixDic05.mdb"
            Case "z"
                FileName = "QualenixDic06.mdb"
            Case "h"
                FileName = "QualenixDic07.mdb"
            Case "q"
                FileName = "QualenixDic08.mdb"
            Case "i"
                FileName = "QualenixDic09.mdb"
            Case "k"
                FileName = "QualenixDic10.mdb"
            Case "l"
                FileName = "QualenixDic11.mdb"
            Case "m"
                FileName = "QualenixDic12.mdb"
            Case "n"
                FileName = "QualenixDic13.mdb"
            Case "x"
                FileName = "QualenixDic14.mdb"
            Case "o"
                FileName = "QualenixDic15.mdb"
            Case "p"
                FileName = "QualenixDic16.mdb"
            Case "r"
                FileName = "QualenixDic17.mdb"
            Case "s"
                FileName = "QualenixDic18.mdb"
            Case "t"
                FileName = "QualenixDic19.mdb"
            Case "u"
                FileName = "QualenixDic20.mdb"
            Case "f"
                FileName = "QualenixDic21.mdb"
            Case "c"
                FileName = "QualenixDic22.mdb"
            Case "y"
                FileName = "QualenixDic23.mdb"
            Case "w"
                FileName = "QualenixDic24.mdb"
            Case Else
        End Select
        ' stnb is compared as a quoted string built from Nstnb with leading spaces trimmed, e.g.
        ' 3056 gives Where stnb ="3056".
        Data = "Select * From QualenixDicF1 Where stnb =" & Chr(34) & LTrim(Nstnb) & Chr(34)
        FileLoc = strQualenixDicPath & "\Db\" & FileName
        ' The "a" database sits under the program folder; the others sit under strQualenixDicPath.
        If sQualenix = "a" Then
            FileLoc = My.Application.Info.DirectoryPath & "\Db\" & FileName
        End If
        UseQualenixDicDb()
        ' An empty QualenixRtf means no entry was found.
        If QualenixRtf = "" Then
            Label1.Text = oGreek
            ToolStripStatusLabel1.Text = "stbn:" & Nstnb & "  サンプル工房"
            RichTextBox1.Text = "この単語は、エントリーされていません。"
            GoTo Labelend0
        End If

        ' Entry 142 is shown from a fixed file instead of the database text.
        If Nstnb = 142 Then
            Label1.Text = oGreek
            ToolStripStatusLabel1.Text = "stbn:" & Nstnb & "  サンプル工房"
            f = My.Application.Info.DirectoryPath & "\temp\Odadic142.rtf"
            RichTextBox1.LoadFile(f)
            Exit Sub
        End If

        ' An entry can span several rows, and the rows after it by oID whose stnb is 0 belong to
        ' it. For example, with intID 500, rows 501 and 502 with stnb 0 go to RtfData(1) and
        ' RtfData(2), then row 503 with stnb 4 stops the loop with ic = 2.
        RtfData(0) = QualenixRtf
        Dim nextID As Object = intID + 1
        Dim nextStnb As Integer
        Do
            Data = "Select * From QualenixDicF1 Where oId =" & LTrim(nextID)
            ' Each step reconnects and rewrites DataQualenix.dbx.
            PanQualenixDicDb()
            rs1.Open(f)
            n = rs1.RecordCount
            ' Going past the last oID ends the loop with the fragments collected so far.
            If n = 0 Then
                rs1.Close()
                Exit Do
            End If

            nextStnb = rs1.Fields("stnb").Value
            QualenixRtf = rs1.Fields("rtf").Value
            rs1.Close()
            If nextStnb = 0 Then
                ic = ic + 1
                nextID = nextID + 1
                RtfData(ic) = QualenixRtf
            Else
                Exit Do
            End If
        Loop
        If ic = 0 Then
            RichTextBox1.Rtf = RtfData(0)
        Else
            ' Each fragment goes to the end of RichCopy through the clipboard and SelectedRtf,
            ' because assigning .Rtf would replace the text rather than append to it. Whatever the
            ' clipboard held before is overwritten.
            RichCopy.Rtf = RtfData(0)
            For i = 1 To ic
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(RtfData(i), TextDataFormat.Rtf)
                RichCopy.SelectionStart = Len(RichCopy.Text)
                RichCopy.SelectionLength = 0
                RichCopy.SelectedRtf = My.Computer.Clipboard.GetText(TextDataFormat.Rtf)
            Next
            RichTextBox1.Rtf = RichCopy.Rtf
        End If

        ' Entry 3618 is replaced by a fixed file after the fragments are joined.
        If Nstnb = 3618 Then
            f = My.Application.Info.DirectoryPath & "\temp\3618.rtf"
            RichTextBox1.LoadFile(f)
        End If

' This shared exit sets the headword label and status line.
Labelend0:
        Label1.Text = oGreek
        ToolStripStatusLabel1.Text = "stbn:" & Nstnb & "  サンプル工房"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The selection is counted if there is one, otherwise the whole text; past 501 characters
        ' the copy is refused.
        If Len(RichTextBox1.SelectedText) <> 0 Then
            L = Len(RichTextBox1.SelectedText)
        Else
            L = Len(RichTextBox1.Text)
        End If
        If L > 501 Then
            MsgBox("コピーする文字数が500文字を超えています。(" & L.ToString & "文字)" & vbCrLf & _
                   "分割してコピーしてください。", MsgBoxStyle.Critical, evnorex)
            Exit Sub
        End If
        If Len(RichTextBox1.SelectedText) = 0 Then
            RichCopy.Rtf = RichTextBox1.Rtf
            Data = vbCrLf & "(c) 山田一郎 電子版「新約聖書ｷﾞﾘｼｬ語小辞典」改訂第４版 "
            ' The credit line is put on the clipboard and read back, then inserted as plain
            ' SelectedText at the end of RichCopy. After that, the whole RTF of RichCopy replaces
            ' the clipboard contents.
            My.Computer.Clipboard.SetText(Data, TextDataFormat.Rtf)
            ' L is measured before the credit is appended, so the message reports the copied text
            ' without it.
            L = Len(RichCopy.Text)
            RichCopy.SelectionStart = L
            RichCopy.SelectionLength = 0
            RichCopy.SelectedText = My.Computer.Clipboard.GetText(TextDataFormat.Rtf)
            RichCopy.SelectAll()
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(RichCopy.SelectedRtf, TextDataFormat.Rtf)

            MsgBox("山田一郎　新約聖書ｷﾞﾘｼｱ語小辞典の情報をｸﾘｯﾌﾟﾎﾞｰﾄﾞに送りました。" & vbCrLf & _
                    "(" & L.ToString & "文字)", MsgBoxStyle.Information, evnorex)
        Else
            ' This branch matches the one above except that it starts from the selected RTF only.
            RichCopy.Rtf = RichTextBox1.SelectedRtf
            Data = vbCrLf & "(c) 山田一郎 電子版「新約聖書ｷﾞﾘｼｬ語小辞典」改訂第４版 "
            My.Computer.Clipboard.SetText(Data, TextDataFormat.Rtf)
            L = Len(RichCopy.Text)
            RichCopy.SelectionStart = L
            RichCopy.SelectionLength = 0
            RichCopy.SelectedText = My.Computer.Clipboard.GetText(TextDataFormat.Rtf)
            RichCopy.SelectAll()
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(RichCopy.SelectedRtf, TextDataFormat.Rtf)

            MsgBox("山田一郎　新約聖書ｷﾞﾘｼｱ語小辞典の情報をｸﾘｯﾌﾟﾎﾞｰﾄﾞに送りました。" & vbCrLf & _
                    "(" & L.ToString & "文字)", MsgBoxStyle.Information, evnorex)
        End If
    End Sub
End Class
