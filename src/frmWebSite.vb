''' <summary>
''' The Web Site reference window: frmJournal's window under its own title.
''' </summary>
Public Class frmWebSite
    Inherits frmJournal

    Public Sub New()
        Me.Text = "Web Site"
    End Sub
End Class
