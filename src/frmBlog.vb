''' <summary>
''' The Blog reference window: frmJournal's window under its own title.
''' </summary>
Public Class frmBlog
    Inherits frmJournal

    Public Sub New()
        Me.Text = "Blog"
    End Sub
End Class
