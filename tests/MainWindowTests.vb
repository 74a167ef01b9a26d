''' <summary>
''' Drives the main window's default instance, as the program's start shows it, and the windows it opens.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' This is the default instance from My.Forms, so every test starts from the program's own main
    ''' window; Dispose below disposes it, and the next test's constructor then gets a new one.
    ''' </summary>
    Private ReadOnly main As frmMainWin

    ''' <summary>
    ''' Fills every source field before each test, so the expected strings are built from these
    ''' values; for example, Volume 11 and Issue 3 appear as 11(3) in the Journal reference.
    ''' </summary>
    Public Sub New()
        main = WindowsApplication1.My.MyProject.Forms.frmMainWin
        main.Show()
        main.txtAuthors.Text = "Okafor"
        main.txtPubYear.Text = "2019"
        main.txtSourceTitle.Text = "Tidal Mills"
        main.txtJournalTitle.Text = "Water History"
        main.txtVolume.Text = "11"
        main.txtIssueNum.Text = "3"
        main.txtStartPage.Text = "201"
        main.txtEndPage.Text = "219"
        main.txtEdition.Text = "2nd edn"
        main.txtPlacePublished.Text = "Leeds"
        main.txtPublisher.Text = "Quay Press"
        main.txtWebAddress.Text = "www.mills.org"
        main.txtDateAccessed.Text = "4 June 2020"
    End Sub

    ''' <summary>
    ''' Single fails the test if no open window, or more than one, has this caption, so a window
    ''' left open by an earlier click would show up here.
    ''' </summary>
    Private Shared Function OpenWindow(ByVal title As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = title)
    End Function

    ''' <summary>
    ''' Clicks a button in the media group by its control name, then finds the window it opened by
    ''' title; the cast needs that window to be frmJournal or a subclass.
    ''' </summary>
    Private Function ClickMedia(ByVal button As String, ByVal title As String) As frmJournal
        DirectCast(main.grpSelectMedia.Controls(button), Button).PerformClick()
        Return DirectCast(OpenWindow(title), frmJournal)
    End Function

    <Theory>
    <InlineData("cmdJournal", "Journal", "Okafor. 2019. Tidal Mills. Water History. 11(3). pp. 201 - 219.")>
    <InlineData("cmdBook", "Book", "Okafor. 2019. Tidal Mills. 2nd edn. Leeds. Quay Press. ")>
    <InlineData("cmdWebSite", "Web Site", "Okafor. 2019. Tidal Mills. [WWW]. www.mills.org. (4 June 2020).")>
    <InlineData("cmdPresentation", "Presentation", "Okafor. 2019. Tidal Mills. Leeds. 4 June 2020.")>
    <InlineData("cmdPodcast", "Podcast", "Okafor. 2019. Tidal Mills. [Audio Podcast]. www.mills.org. (4 June 2020).")>
    <InlineData("cmdBlog", "Blog", "Okafor. 2019. Tidal Mills. [Weblog]. www.mills.org. (4 June 2020).")>
    Public Sub MediaButtonShowsReferenceInItsWindow(ByVal button As String, ByVal title As String, ByVal expected As String)
        ' Fields a media type does not use, such as pages for Book, are absent from its expected
        ' text.
        Dim window = ClickMedia(button, title)
        Assert.True(window.Visible)
        Assert.Equal(expected, window.txtReferenceBox.Text)
    End Sub

    <Fact>
    Public Sub CloseEndsWindowAndNextClickOpensItAnew()
        Dim first = ClickMedia("cmdBook", "Book")
        first.cmdClose.PerformClick()
        ' Close has to dispose the window and take it out of OpenForms, not just hide it.
        Assert.True(first.IsDisposed)
        Assert.DoesNotContain(first, Application.OpenForms.Cast(Of Form)())

        ' The new author shows that a reopened window reads the main window's fields again.
        main.txtAuthors.Text = "Byrne"
        Dim second = ClickMedia("cmdBook", "Book")
        Assert.NotSame(first, second)
        Assert.Equal("Byrne. 2019. Tidal Mills. 2nd edn. Leeds. Quay Press. ", second.txtReferenceBox.Text)
    End Sub

    <Fact>
    Public Sub AboutOpensAboutWindowAndCloseEndsIt()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about = DirectCast(OpenWindow("About"), frmAbout)
        ' The About window takes its title labels from the main window's caption and second title
        ' label.
        Assert.Equal(main.Text, about.lblTitle.Text)
        Assert.Equal(main.lblTitle2.Text, about.lblTitle2.Text)
        about.cmdClose.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub QuitClosesMainWindow()
        main.QuitToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because disposing a form removes it from OpenForms while
        ' the loop runs.
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub
End Class
