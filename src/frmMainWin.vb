''' <summary>
''' Builds a reference string from the entry boxes on this window and shows it in a separate form
''' for each kind of source. Each button handler shows its target form, then overwrites that form's
''' txtReferenceBox with text joined from the shared fields, so a later click replaces any earlier
''' reference. Every format opens with authors, year and source title. The formats differ only in
''' the fields and bracketed labels that follow. The menu handlers open the about form or close this
''' window.
''' </summary>
Public Class frmMainWin

    Private Sub cmdJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJournal.Click
        frmJournal.Show()
        ' No field is checked, so empty boxes still leave their separators. For example, Smith,
        ' 2010, Cells, Bio, 4, 2, 10 and 20 give "Smith. 2010. Cells. Bio. 4(2). pp. 10 - 20."
        frmJournal.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". " & txtJournalTitle.Text & ". " & txtVolume.Text & "(" & txtIssueNum.Text & "). pp. " & txtStartPage.Text & " - " & txtEndPage.Text & "."
    End Sub

    Private Sub lblYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show is non-modal, so this window stays usable while the about form is open.
        frmAbout.Show()
    End Sub

    Private Sub ApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicationToolStripMenuItem.Click

    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub cmdWebSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebSite.Click
        frmWebSite.Show()
        ' With Smith, 2010, Cells, address a and date b, this gives "Smith. 2010. Cells. [WWW]. a.
        ' (b)."
        frmWebSite.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". [WWW]. " & txtWebAddress.Text & ". (" & txtDateAccessed.Text & ")."
    End Sub

    Private Sub cmdBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBook.Click
        frmBook.Show()
        ' Unlike the other formats, this text ends with a space after the final full stop.
        frmBook.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". " & txtEdition.Text & ". " & txtPlacePublished.Text & ". " & txtPublisher.Text & ". "
    End Sub

    Private Sub cmdPresentation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPresentation.Click
        frmPresentation.Show()
        ' The date accessed box supplies the date here, and no web address is added.
        frmPresentation.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". " & txtPlacePublished.Text & ". " & txtDateAccessed.Text & "."
    End Sub

    Private Sub cmdPodcast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPodcast.Click
        frmPodcast.Show()
        ' This uses the same layout as the web site and blog references, with only the bracketed
        ' label changed, so a change to that layout must be made in all three handlers.
        frmPodcast.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". [Audio Podcast]. " & txtWebAddress.Text & ". (" & txtDateAccessed.Text & ")."
    End Sub

    Private Sub cmdBlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBlog.Click
        frmBlog.Show()
        ' The date accessed box is wrapped in brackets, the same as in the web site and podcast
        ' formats.
        frmBlog.txtReferenceBox.Text = txtAuthors.Text & ". " & txtPubYear.Text & ". " & txtSourceTitle.Text & ". [Weblog]. " & txtWebAddress.Text & ". (" & txtDateAccessed.Text & ")."
    End Sub
End Class
