''' <summary>
''' The form that Form3_Load creates when it has not been saved yet; nothing else is asked of it.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form
End Class
