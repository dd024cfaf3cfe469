''' <summary>
''' Answers the message boxes that Form3 opens on this thread: a Timer clicks, on each box that is
''' shown, the button named next (or, when none is left, the box's last button: No or OK), and
''' keeps each message's text.
''' </summary>
Friend NotInheritable Class MsgBoxAnswers
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 10}
    Private answered As Form
    Private reply As String

    Public Sub New(ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim box = Application.OpenForms.OfType(Of Form)().FirstOrDefault(
            Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm")
        If box Is Nothing Then Return
        If box IsNot answered Then
            answered = box
            ' Mono's message box draws its text itself and keeps it in this field.
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            reply = If(answers.Count > 0, answers.Dequeue(), Nothing)
        End If
        ' Mono's PerformClick does nothing while the button can't take the focus, so the click is
        ' repeated on each tick until the box has closed.
        Dim buttons = box.Controls.OfType(Of Button)()
        Call If(buttons.FirstOrDefault(Function(b) b.Text = reply), buttons.Last()).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
