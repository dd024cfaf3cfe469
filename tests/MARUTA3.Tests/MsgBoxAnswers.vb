''' <summary>
''' Answers the message boxes that Form3 opens on this thread: a Timer clicks, on each new box, the
''' button named next (or, when none is left, the box's last button: No or OK), and keeps each
''' message's text.
''' </summary>
Friend NotInheritable Class MsgBoxAnswers
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 10}
    Private answered As Form

    Public Sub New(ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim box = Application.OpenForms.OfType(Of Form)().FirstOrDefault(
            Function(f) f IsNot answered AndAlso f.GetType().Name = "MessageBoxForm")
        If box Is Nothing Then Return
        answered = box
        ' Mono's message box draws its text itself and keeps it in this field.
        Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
        Dim name = If(answers.Count > 0, answers.Dequeue(), Nothing)
        Dim buttons = box.Controls.OfType(Of Button)()
        Call If(buttons.FirstOrDefault(Function(b) b.Text = name), buttons.Last()).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
