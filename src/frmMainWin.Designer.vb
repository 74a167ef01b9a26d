<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainWin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpInputFields = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtJournalTitle = New System.Windows.Forms.TextBox()
        Me.txtEndPage = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtStartPage = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtIssueNum = New System.Windows.Forms.TextBox()
        Me.txtVolume = New System.Windows.Forms.TextBox()
        Me.txtPlacePublished = New System.Windows.Forms.TextBox()
        Me.txtPublisher = New System.Windows.Forms.TextBox()
        Me.txtPubYear = New System.Windows.Forms.TextBox()
        Me.txtAuthors = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSourceTitle = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFormat = New System.Windows.Forms.TextBox()
        Me.txtDateAccessed = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdJournal = New System.Windows.Forms.Button()
        Me.grpSelectMedia = New System.Windows.Forms.GroupBox()
        Me.cmdBook = New System.Windows.Forms.Button()
        Me.cmdPresentation = New System.Windows.Forms.Button()
        Me.cmdPodcast = New System.Windows.Forms.Button()
        Me.cmdBlog = New System.Windows.Forms.Button()
        Me.cmdWebSite = New System.Windows.Forms.Button()
        Me.ApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.txtEdition = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtWebAddress = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.grpInputFields.SuspendLayout()
        Me.grpSelectMedia.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 34)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(103, 24)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "RefMagic"
        '
        'lblTitle2
        '
        Me.lblTitle2.AutoSize = True
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(16, 58)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(232, 18)
        Me.lblTitle2.TabIndex = 1
        Me.lblTitle2.Text = "Harvard Referencing Application"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Title:"
        '
        'grpInputFields
        '
        Me.grpInputFields.BackColor = System.Drawing.Color.MediumTurquoise
        Me.grpInputFields.Controls.Add(Me.Label14)
        Me.grpInputFields.Controls.Add(Me.txtWebAddress)
        Me.grpInputFields.Controls.Add(Me.Label10)
        Me.grpInputFields.Controls.Add(Me.txtEdition)
        Me.grpInputFields.Controls.Add(Me.Label13)
        Me.grpInputFields.Controls.Add(Me.txtJournalTitle)
        Me.grpInputFields.Controls.Add(Me.txtEndPage)
        Me.grpInputFields.Controls.Add(Me.Label12)
        Me.grpInputFields.Controls.Add(Me.txtStartPage)
        Me.grpInputFields.Controls.Add(Me.Label11)
        Me.grpInputFields.Controls.Add(Me.Label9)
        Me.grpInputFields.Controls.Add(Me.txtIssueNum)
        Me.grpInputFields.Controls.Add(Me.txtVolume)
        Me.grpInputFields.Controls.Add(Me.txtPlacePublished)
        Me.grpInputFields.Controls.Add(Me.txtPublisher)
        Me.grpInputFields.Controls.Add(Me.txtPubYear)
        Me.grpInputFields.Controls.Add(Me.txtAuthors)
        Me.grpInputFields.Controls.Add(Me.Label8)
        Me.grpInputFields.Controls.Add(Me.txtSourceTitle)
        Me.grpInputFields.Controls.Add(Me.Label7)
        Me.grpInputFields.Controls.Add(Me.txtFormat)
        Me.grpInputFields.Controls.Add(Me.txtDateAccessed)
        Me.grpInputFields.Controls.Add(Me.Label6)
        Me.grpInputFields.Controls.Add(Me.Label5)
        Me.grpInputFields.Controls.Add(Me.Label4)
        Me.grpInputFields.Controls.Add(Me.Label3)
        Me.grpInputFields.Controls.Add(Me.Label2)
        Me.grpInputFields.Controls.Add(Me.Label1)
        Me.grpInputFields.Location = New System.Drawing.Point(12, 88)
        Me.grpInputFields.Name = "grpInputFields"
        Me.grpInputFields.Size = New System.Drawing.Size(739, 224)
        Me.grpInputFields.TabIndex = 3
        Me.grpInputFields.TabStop = False
        Me.grpInputFields.Text = "Source Details"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Journal Title:"
        '
        'txtJournalTitle
        '
        Me.txtJournalTitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtJournalTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJournalTitle.Location = New System.Drawing.Point(123, 85)
        Me.txtJournalTitle.Name = "txtJournalTitle"
        Me.txtJournalTitle.Size = New System.Drawing.Size(229, 20)
        Me.txtJournalTitle.TabIndex = 19
        '
        'txtEndPage
        '
        Me.txtEndPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEndPage.Location = New System.Drawing.Point(503, 140)
        Me.txtEndPage.Name = "txtEndPage"
        Me.txtEndPage.Size = New System.Drawing.Size(64, 20)
        Me.txtEndPage.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(380, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 17)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "End Page:"
        '
        'txtStartPage
        '
        Me.txtStartPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtStartPage.Location = New System.Drawing.Point(503, 114)
        Me.txtStartPage.Name = "txtStartPage"
        Me.txtStartPage.Size = New System.Drawing.Size(64, 20)
        Me.txtStartPage.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(380, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 17)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Start Page:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(380, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 17)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Issue Number:"
        '
        'txtIssueNum
        '
        Me.txtIssueNum.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtIssueNum.Location = New System.Drawing.Point(503, 88)
        Me.txtIssueNum.Name = "txtIssueNum"
        Me.txtIssueNum.Size = New System.Drawing.Size(98, 20)
        Me.txtIssueNum.TabIndex = 15
        '
        'txtVolume
        '
        Me.txtVolume.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtVolume.Location = New System.Drawing.Point(503, 62)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(98, 20)
        Me.txtVolume.TabIndex = 14
        '
        'txtPlacePublished
        '
        Me.txtPlacePublished.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPlacePublished.Location = New System.Drawing.Point(503, 36)
        Me.txtPlacePublished.Name = "txtPlacePublished"
        Me.txtPlacePublished.Size = New System.Drawing.Size(174, 20)
        Me.txtPlacePublished.TabIndex = 13
        '
        'txtPublisher
        '
        Me.txtPublisher.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPublisher.Location = New System.Drawing.Point(123, 137)
        Me.txtPublisher.Name = "txtPublisher"
        Me.txtPublisher.Size = New System.Drawing.Size(229, 20)
        Me.txtPublisher.TabIndex = 12
        '
        'txtPubYear
        '
        Me.txtPubYear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPubYear.Location = New System.Drawing.Point(123, 111)
        Me.txtPubYear.Name = "txtPubYear"
        Me.txtPubYear.Size = New System.Drawing.Size(73, 20)
        Me.txtPubYear.TabIndex = 11
        '
        'txtAuthors
        '
        Me.txtAuthors.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAuthors.Location = New System.Drawing.Point(123, 59)
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.Size = New System.Drawing.Size(229, 20)
        Me.txtAuthors.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(380, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Volume:"
        '
        'txtSourceTitle
        '
        Me.txtSourceTitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSourceTitle.Location = New System.Drawing.Point(123, 33)
        Me.txtSourceTitle.Name = "txtSourceTitle"
        Me.txtSourceTitle.Size = New System.Drawing.Size(229, 20)
        Me.txtSourceTitle.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(380, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Place Published:"
        '
        'txtFormat
        '
        Me.txtFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFormat.Location = New System.Drawing.Point(123, 189)
        Me.txtFormat.Name = "txtFormat"
        Me.txtFormat.Size = New System.Drawing.Size(126, 20)
        Me.txtFormat.TabIndex = 8
        '
        'txtDateAccessed
        '
        Me.txtDateAccessed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDateAccessed.Location = New System.Drawing.Point(123, 163)
        Me.txtDateAccessed.Name = "txtDateAccessed"
        Me.txtDateAccessed.Size = New System.Drawing.Size(146, 20)
        Me.txtDateAccessed.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Format:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Date Accessed:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Publisher:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Year:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Authors:"
        '
        'cmdJournal
        '
        Me.cmdJournal.BackColor = System.Drawing.Color.Silver
        Me.cmdJournal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdJournal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJournal.Location = New System.Drawing.Point(6, 19)
        Me.cmdJournal.Name = "cmdJournal"
        Me.cmdJournal.Size = New System.Drawing.Size(99, 23)
        Me.cmdJournal.TabIndex = 7
        Me.cmdJournal.Text = "Journal"
        Me.cmdJournal.UseVisualStyleBackColor = False
        '
        'grpSelectMedia
        '
        Me.grpSelectMedia.BackColor = System.Drawing.Color.Turquoise
        Me.grpSelectMedia.Controls.Add(Me.cmdBook)
        Me.grpSelectMedia.Controls.Add(Me.cmdPresentation)
        Me.grpSelectMedia.Controls.Add(Me.cmdPodcast)
        Me.grpSelectMedia.Controls.Add(Me.cmdBlog)
        Me.grpSelectMedia.Controls.Add(Me.cmdWebSite)
        Me.grpSelectMedia.Controls.Add(Me.cmdJournal)
        Me.grpSelectMedia.Location = New System.Drawing.Point(12, 321)
        Me.grpSelectMedia.Name = "grpSelectMedia"
        Me.grpSelectMedia.Size = New System.Drawing.Size(638, 53)
        Me.grpSelectMedia.TabIndex = 11
        Me.grpSelectMedia.TabStop = False
        Me.grpSelectMedia.Text = "Select Media: "
        '
        'cmdBook
        '
        Me.cmdBook.BackColor = System.Drawing.Color.Silver
        Me.cmdBook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBook.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBook.Location = New System.Drawing.Point(111, 19)
        Me.cmdBook.Name = "cmdBook"
        Me.cmdBook.Size = New System.Drawing.Size(99, 23)
        Me.cmdBook.TabIndex = 12
        Me.cmdBook.Text = "Book"
        Me.cmdBook.UseVisualStyleBackColor = False
        '
        'cmdPresentation
        '
        Me.cmdPresentation.BackColor = System.Drawing.Color.Silver
        Me.cmdPresentation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPresentation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPresentation.Location = New System.Drawing.Point(321, 19)
        Me.cmdPresentation.Name = "cmdPresentation"
        Me.cmdPresentation.Size = New System.Drawing.Size(99, 23)
        Me.cmdPresentation.TabIndex = 12
        Me.cmdPresentation.Text = "Presentation"
        Me.cmdPresentation.UseVisualStyleBackColor = False
        '
        'cmdPodcast
        '
        Me.cmdPodcast.BackColor = System.Drawing.Color.Silver
        Me.cmdPodcast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPodcast.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPodcast.Location = New System.Drawing.Point(426, 19)
        Me.cmdPodcast.Name = "cmdPodcast"
        Me.cmdPodcast.Size = New System.Drawing.Size(99, 23)
        Me.cmdPodcast.TabIndex = 12
        Me.cmdPodcast.Text = "Podcast"
        Me.cmdPodcast.UseVisualStyleBackColor = False
        '
        'cmdBlog
        '
        Me.cmdBlog.BackColor = System.Drawing.Color.Silver
        Me.cmdBlog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBlog.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBlog.Location = New System.Drawing.Point(531, 19)
        Me.cmdBlog.Name = "cmdBlog"
        Me.cmdBlog.Size = New System.Drawing.Size(99, 23)
        Me.cmdBlog.TabIndex = 12
        Me.cmdBlog.Text = "Blog"
        Me.cmdBlog.UseVisualStyleBackColor = False
        '
        'cmdWebSite
        '
        Me.cmdWebSite.BackColor = System.Drawing.Color.Silver
        Me.cmdWebSite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdWebSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWebSite.Location = New System.Drawing.Point(216, 19)
        Me.cmdWebSite.Name = "cmdWebSite"
        Me.cmdWebSite.Size = New System.Drawing.Size(99, 23)
        Me.cmdWebSite.TabIndex = 12
        Me.cmdWebSite.Text = "Web Site"
        Me.cmdWebSite.UseVisualStyleBackColor = False
        '
        'ApplicationToolStripMenuItem
        '
        Me.ApplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.ApplicationToolStripMenuItem.Name = "ApplicationToolStripMenuItem"
        Me.ApplicationToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.ApplicationToolStripMenuItem.Text = "Application"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.BackColor = System.Drawing.Color.LightGray
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineHelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.BackColor = System.Drawing.Color.LightGray
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Help..."
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.LightGray
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(767, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'txtEdition
        '
        Me.txtEdition.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEdition.Location = New System.Drawing.Point(503, 166)
        Me.txtEdition.Name = "txtEdition"
        Me.txtEdition.Size = New System.Drawing.Size(109, 20)
        Me.txtEdition.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(380, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Edition:"
        '
        'txtWebAddress
        '
        Me.txtWebAddress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtWebAddress.Location = New System.Drawing.Point(503, 193)
        Me.txtWebAddress.Name = "txtWebAddress"
        Me.txtWebAddress.Size = New System.Drawing.Size(225, 20)
        Me.txtWebAddress.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(380, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 17)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "URL:"
        '
        'frmMainWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(767, 386)
        Me.Controls.Add(Me.grpSelectMedia)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpInputFields)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMainWin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RefMagic 0.7"
        Me.grpInputFields.ResumeLayout(False)
        Me.grpInputFields.PerformLayout()
        Me.grpSelectMedia.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpInputFields As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSourceTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtFormat As System.Windows.Forms.TextBox
    Friend WithEvents txtDateAccessed As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdJournal As System.Windows.Forms.Button
    Friend WithEvents txtIssueNum As System.Windows.Forms.TextBox
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents txtPlacePublished As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisher As System.Windows.Forms.TextBox
    Friend WithEvents txtPubYear As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtStartPage As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtJournalTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtEndPage As System.Windows.Forms.TextBox
    Friend WithEvents grpSelectMedia As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWebSite As System.Windows.Forms.Button
    Friend WithEvents cmdBook As System.Windows.Forms.Button
    Friend WithEvents cmdPresentation As System.Windows.Forms.Button
    Friend WithEvents cmdPodcast As System.Windows.Forms.Button
    Friend WithEvents cmdBlog As System.Windows.Forms.Button
    Friend WithEvents ApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEdition As System.Windows.Forms.TextBox
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
