''' <summary>
''' The Book reference window: frmJournal's window under its own title.
''' </summary>
Public Class frmBook
    Inherits frmJournal

    Public Sub New()
        Me.Text = "Book"
    End Sub
End Class
