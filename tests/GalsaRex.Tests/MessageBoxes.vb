Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Answers the program's message boxes and input boxes as a user does: while it lives, a timer on
''' the test's thread finds each open box, keeps its text and closes it with the next answer: a
''' DialogResult for a message box, the text to type for an input box (OK when none is left).
''' </summary>
Public NotInheritable Class MessageBoxes
    Implements IDisposable

    ''' <summary>
    ''' In a scenario's process each text is also written out, since the program may end at once.
    ''' </summary>
    Public Shared Echo As Boolean

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly mAnswers As Queue(Of Object)
    Private ReadOnly mTimer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As Object)
        mAnswers = New Queue(Of Object)(answers)
        AddHandler mTimer.Tick, AddressOf Answer
        mTimer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible AndAlso box.DialogResult = DialogResult.None Then
                Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                Texts.Add(text)
                If Echo Then Console.WriteLine("MsgBox: " & text.Replace(vbCrLf, " "))
                box.DialogResult = If(mAnswers.Count > 0, CType(mAnswers.Dequeue(), DialogResult), DialogResult.OK)
            ElseIf box.GetType() Is GetType(Form) AndAlso box.Visible AndAlso box.Modal AndAlso box.DialogResult = DialogResult.None Then
                ' VB's InputBox: a plain form with its prompt in a label and a text box.
                Texts.Add(box.Controls.OfType(Of Label)().First().Text)
                box.Controls.OfType(Of TextBox)().First().Text = CStr(mAnswers.Dequeue())
                box.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub
End Class
