''' <summary>
''' Form that closes itself when its cmdClose button is clicked.
''' </summary>
Public Class frmJournal

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
