''' <summary>
''' The Podcast reference window: frmJournal's window under its own title.
''' </summary>
Public Class frmPodcast
    Inherits frmJournal

    Public Sub New()
        Me.Text = "Podcast"
    End Sub
End Class
