''' <summary>
''' The Presentation reference window: frmJournal's window under its own title.
''' </summary>
Public Class frmPresentation
    Inherits frmJournal

    Public Sub New()
        Me.Text = "Presentation"
    End Sub
End Class
