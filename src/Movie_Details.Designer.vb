Partial Class Movie_Details
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.backPictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.homepagePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.trailerPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.playPictureBox = New System.Windows.Forms.PictureBox()
        Me.editMoviePictureBox = New System.Windows.Forms.PictureBox()
        Me.UpdateMoviePictureBox = New System.Windows.Forms.PictureBox()
        Me.posterViewerPictureBox = New System.Windows.Forms.PictureBox()
        Me.backdropViewerPictureBox = New System.Windows.Forms.PictureBox()
        Me.Custom_Panel1 = New SolviRa.custom_Panel()
        Me.movieDetailsPanel = New SolviRa.custom_Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dateTimeLabel = New System.Windows.Forms.Label()
        Me.titleLabel = New System.Windows.Forms.Label()
        Me.taglineLabel = New System.Windows.Forms.Label()
        Me.Custom_Panel3 = New SolviRa.custom_Panel()
        Me.Custom_Panel4 = New SolviRa.custom_Panel()
        Me.Custom_Panel5 = New SolviRa.custom_Panel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Custom_Panel2 = New SolviRa.custom_Panel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.audioFormatPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.genreLabel2 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.ratingLabel2 = New System.Windows.Forms.Label()
        Me.audioChannelPictureBox = New System.Windows.Forms.PictureBox()
        Me.StarRate1 = New StarRateControl.StarRate()
        Me.tmdbPictureBox = New System.Windows.Forms.PictureBox()
        Me.runtimeLabel2 = New System.Windows.Forms.Label()
        Me.certificationPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.certificationPictureBox = New System.Windows.Forms.PictureBox()
        Me.Custom_Panel6 = New SolviRa.custom_Panel()
        Me.productionCompanyPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.videoQualityPictureBox = New System.Windows.Forms.PictureBox()
        Me.directorLabel2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.overviewTextBox = New SolviRa.custom_RichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.posterPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.imgResolutionLabel = New System.Windows.Forms.Label()
        Me.countryPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.countryPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.countryPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.countryPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.adultLabel = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.popularityLabel2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.revenueLabel2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.budgetLabel2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.releaseDateLabel2 = New System.Windows.Forms.Label()
        Me.castTextBox = New SolviRa.custom_RichTextBox()
        Me.characterTextBox = New SolviRa.custom_RichTextBox()
        Me.moHomepage = New System.Windows.Forms.ToolTip(Me.components)
        Me.moTrailer = New System.Windows.Forms.ToolTip(Me.components)
        Me.moPlay = New System.Windows.Forms.ToolTip(Me.components)
        Me.moEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.moUpdate = New System.Windows.Forms.ToolTip(Me.components)
        Me.moPosters = New System.Windows.Forms.ToolTip(Me.components)
        Me.moBackdrops = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.backPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.homepagePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trailerPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editMoviePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateMoviePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.posterViewerPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backdropViewerPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Custom_Panel1.SuspendLayout()
        Me.movieDetailsPanel.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Custom_Panel3.SuspendLayout()
        Me.Custom_Panel4.SuspendLayout()
        Me.Custom_Panel5.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.Custom_Panel2.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.audioFormatPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audioChannelPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmdbPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.certificationPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.certificationPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Custom_Panel6.SuspendLayout()
        CType(Me.productionCompanyPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videoQualityPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.posterPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Custom_Panel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 284.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1276, 709)
        Me.TableLayoutPanel1.TabIndex = 126
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(1259, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Size = New System.Drawing.Size(14, 20)
        Me.closeLabel.TabIndex = 8
        Me.closeLabel.Text = "X"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 863.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 255.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.backPictureBox, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(23, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1230, 62)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'backPictureBox
        '
        Me.backPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backPictureBox.Image = My.Resources.Resources.Back_Icon
        Me.backPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.backPictureBox.Name = "backPictureBox"
        Me.TableLayoutPanel2.SetRowSpan(Me.backPictureBox, 3)
        Me.backPictureBox.Size = New System.Drawing.Size(49, 47)
        Me.backPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backPictureBox.TabIndex = 0
        Me.backPictureBox.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(58, 3)
        Me.Panel2.Name = "Panel2"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel2, 3)
        Me.Panel2.Size = New System.Drawing.Size(51, 47)
        Me.Panel2.TabIndex = 2
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Home_Icon
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(39, 37)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.homepagePictureBox2)
        Me.Panel1.Controls.Add(Me.trailerPictureBox2)
        Me.Panel1.Controls.Add(Me.playPictureBox)
        Me.Panel1.Controls.Add(Me.editMoviePictureBox)
        Me.Panel1.Controls.Add(Me.UpdateMoviePictureBox)
        Me.Panel1.Controls.Add(Me.posterViewerPictureBox)
        Me.Panel1.Controls.Add(Me.backdropViewerPictureBox)
        Me.Panel1.Location = New System.Drawing.Point(978, 3)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel1, 3)
        Me.Panel1.Size = New System.Drawing.Size(249, 47)
        Me.Panel1.TabIndex = 119
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(203, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(9, 13)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "|"
        '
        'homepagePictureBox2
        '
        Me.homepagePictureBox2.Image = My.Resources.Resources.Home_Icon
        Me.homepagePictureBox2.Location = New System.Drawing.Point(218, 8)
        Me.homepagePictureBox2.Name = "homepagePictureBox2"
        Me.homepagePictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.homepagePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.homepagePictureBox2.TabIndex = 118
        Me.homepagePictureBox2.TabStop = False
        Me.homepagePictureBox2.Tag = "Go to movie homepage"
        Me.moHomepage.SetToolTip(Me.homepagePictureBox2, "Go to movie homepage")
        '
        'trailerPictureBox2
        '
        Me.trailerPictureBox2.Image = My.Resources.Resources.Trailer_Icon
        Me.trailerPictureBox2.Location = New System.Drawing.Point(58, 8)
        Me.trailerPictureBox2.Name = "trailerPictureBox2"
        Me.trailerPictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.trailerPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.trailerPictureBox2.TabIndex = 119
        Me.trailerPictureBox2.TabStop = False
        Me.trailerPictureBox2.Tag = "Trailer"
        Me.moTrailer.SetToolTip(Me.trailerPictureBox2, "Watch the movie trailer !")
        '
        'playPictureBox
        '
        Me.playPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.playPictureBox.Image = My.Resources.Resources.play_Icon
        Me.playPictureBox.Location = New System.Drawing.Point(94, 8)
        Me.playPictureBox.Name = "playPictureBox"
        Me.playPictureBox.Size = New System.Drawing.Size(28, 28)
        Me.playPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playPictureBox.TabIndex = 148
        Me.playPictureBox.TabStop = False
        Me.playPictureBox.Tag = "Play Movie"
        Me.moPlay.SetToolTip(Me.playPictureBox, "Watch the move via moVee 8 media player")
        Me.playPictureBox.Visible = False
        '
        'editMoviePictureBox
        '
        Me.editMoviePictureBox.Image = My.Resources.Resources.Edit_Icon
        Me.editMoviePictureBox.Location = New System.Drawing.Point(0, 23)
        Me.editMoviePictureBox.Name = "editMoviePictureBox"
        Me.editMoviePictureBox.Size = New System.Drawing.Size(27, 24)
        Me.editMoviePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.editMoviePictureBox.TabIndex = 123
        Me.editMoviePictureBox.TabStop = False
        Me.editMoviePictureBox.Tag = "Edit Contents"
        Me.moEdit.SetToolTip(Me.editMoviePictureBox, "Edits the contents of this movie and save locally")
        Me.editMoviePictureBox.Visible = True
        '
        'UpdateMoviePictureBox
        '
        Me.UpdateMoviePictureBox.Image = My.Resources.Resources.Update_Icon
        Me.UpdateMoviePictureBox.Location = New System.Drawing.Point(0, 3)
        Me.UpdateMoviePictureBox.Name = "UpdateMoviePictureBox"
        Me.UpdateMoviePictureBox.Size = New System.Drawing.Size(27, 23)
        Me.UpdateMoviePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.UpdateMoviePictureBox.TabIndex = 149
        Me.UpdateMoviePictureBox.TabStop = False
        Me.UpdateMoviePictureBox.Tag = "Not the right movie?"
        Me.moUpdate.SetToolTip(Me.UpdateMoviePictureBox, "Not the right movie, try our quick update")
        Me.UpdateMoviePictureBox.Visible = True
        '
        'posterViewerPictureBox
        '
        Me.posterViewerPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.posterViewerPictureBox.Image = My.Resources.Resources.Poster_Icon
        Me.posterViewerPictureBox.Location = New System.Drawing.Point(131, 8)
        Me.posterViewerPictureBox.Name = "posterViewerPictureBox"
        Me.posterViewerPictureBox.Size = New System.Drawing.Size(28, 28)
        Me.posterViewerPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.posterViewerPictureBox.TabIndex = 147
        Me.posterViewerPictureBox.TabStop = False
        Me.posterViewerPictureBox.Tag = "Change Poster"
        Me.moPosters.SetToolTip(Me.posterViewerPictureBox, "Check out the latest posters")
        '
        'backdropViewerPictureBox
        '
        Me.backdropViewerPictureBox.Image = My.Resources.Resources.Backdrop_Icon
        Me.backdropViewerPictureBox.Location = New System.Drawing.Point(168, 8)
        Me.backdropViewerPictureBox.Name = "backdropViewerPictureBox"
        Me.backdropViewerPictureBox.Size = New System.Drawing.Size(28, 28)
        Me.backdropViewerPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backdropViewerPictureBox.TabIndex = 146
        Me.backdropViewerPictureBox.TabStop = False
        Me.backdropViewerPictureBox.Tag = "Change Backdrop"
        Me.moBackdrops.SetToolTip(Me.backdropViewerPictureBox, "Check out the latest backdrops")
        '
        'Custom_Panel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Custom_Panel1, 4)
        Me.Custom_Panel1.Controls.Add(Me.movieDetailsPanel)
        Me.Custom_Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel1.LetNetPaint = True
        Me.Custom_Panel1.Location = New System.Drawing.Point(3, 91)
        Me.Custom_Panel1.Name = "Custom_Panel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Custom_Panel1, 5)
        Me.Custom_Panel1.Size = New System.Drawing.Size(1270, 615)
        Me.Custom_Panel1.TabIndex = 7
        '
        'movieDetailsPanel
        '
        Me.movieDetailsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.movieDetailsPanel.Controls.Add(Me.TableLayoutPanel3)
        Me.movieDetailsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.movieDetailsPanel.LetNetPaint = True
        Me.movieDetailsPanel.Location = New System.Drawing.Point(0, 0)
        Me.movieDetailsPanel.Name = "movieDetailsPanel"
        Me.movieDetailsPanel.Size = New System.Drawing.Size(1270, 615)
        Me.movieDetailsPanel.TabIndex = 5
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 1.417323!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 98.58268!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 289.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel9, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Custom_Panel3, 0, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 95.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 346.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1270, 615)
        Me.TableLayoutPanel3.TabIndex = 128
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel9, 3)
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 963.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 278.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.dateTimeLabel, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.titleLabel, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.taglineLabel, 1, 2)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 232.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(1264, 249)
        Me.TableLayoutPanel9.TabIndex = 137
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Highlight
        Me.TableLayoutPanel9.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(14, 63)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1235, 2)
        Me.Panel3.TabIndex = 102
        '
        'dateTimeLabel
        '
        Me.dateTimeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateTimeLabel.AutoSize = True
        Me.dateTimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.dateTimeLabel.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.dateTimeLabel.ForeColor = System.Drawing.SystemColors.Control
        Me.dateTimeLabel.Location = New System.Drawing.Point(1158, 14)
        Me.dateTimeLabel.Name = "dateTimeLabel"
        Me.dateTimeLabel.Size = New System.Drawing.Size(91, 46)
        Me.dateTimeLabel.TabIndex = 103
        Me.dateTimeLabel.Text = "Date"
        '
        'titleLabel
        '
        Me.titleLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.titleLabel.AutoSize = True
        Me.titleLabel.Font = New System.Drawing.Font("Segoe UI", 32.0!)
        Me.titleLabel.ForeColor = System.Drawing.SystemColors.Control
        Me.titleLabel.Location = New System.Drawing.Point(14, 1)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Size = New System.Drawing.Size(234, 59)
        Me.titleLabel.TabIndex = 95
        Me.titleLabel.Text = "Movie Title"
        '
        'taglineLabel
        '
        Me.taglineLabel.AutoSize = True
        Me.taglineLabel.Font = New System.Drawing.Font("Segoe UI", 13.75!)
        Me.taglineLabel.ForeColor = System.Drawing.SystemColors.Control
        Me.taglineLabel.Location = New System.Drawing.Point(14, 68)
        Me.taglineLabel.Name = "taglineLabel"
        Me.taglineLabel.Size = New System.Drawing.Size(125, 25)
        Me.taglineLabel.TabIndex = 100
        Me.taglineLabel.Text = "  taglineLabel"
        '
        'Custom_Panel3
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.Custom_Panel3, 3)
        Me.Custom_Panel3.Controls.Add(Me.Custom_Panel4)
        Me.Custom_Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel3.LetNetPaint = True
        Me.Custom_Panel3.Location = New System.Drawing.Point(3, 271)
        Me.Custom_Panel3.Name = "Custom_Panel3"
        Me.Custom_Panel3.Size = New System.Drawing.Size(1264, 341)
        Me.Custom_Panel3.TabIndex = 138
        '
        'Custom_Panel4
        '
        Me.Custom_Panel4.Controls.Add(Me.Custom_Panel5)
        Me.Custom_Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel4.LetNetPaint = True
        Me.Custom_Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Custom_Panel4.Name = "Custom_Panel4"
        Me.Custom_Panel4.Size = New System.Drawing.Size(1264, 341)
        Me.Custom_Panel4.TabIndex = 0
        '
        'Custom_Panel5
        '
        Me.Custom_Panel5.Controls.Add(Me.TableLayoutPanel11)
        Me.Custom_Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel5.LetNetPaint = True
        Me.Custom_Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Custom_Panel5.Name = "Custom_Panel5"
        Me.Custom_Panel5.Size = New System.Drawing.Size(1264, 341)
        Me.Custom_Panel5.TabIndex = 128
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel11.ColumnCount = 17
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 171.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 177.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 162.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 164.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Custom_Panel2, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.directorLabel2, 9, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label15, 8, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label12, 14, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label25, 15, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.overviewTextBox, 4, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label13, 4, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.posterPictureBox2, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.imgResolutionLabel, 1, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.countryPictureBox1, 9, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.countryPictureBox2, 10, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.countryPictureBox3, 11, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.countryPictureBox4, 12, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Label24, 8, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Label9, 8, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.adultLabel, 9, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.Label22, 8, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.popularityLabel2, 9, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label20, 8, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.revenueLabel2, 9, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.Label18, 8, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.budgetLabel2, 9, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label16, 8, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.releaseDateLabel2, 9, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.castTextBox, 14, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.characterTextBox, 15, 4)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.TableLayoutPanel11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 11
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 86.56716!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.43284!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1264, 341)
        Me.TableLayoutPanel11.TabIndex = 127
        '
        'Custom_Panel2
        '
        Me.TableLayoutPanel11.SetColumnSpan(Me.Custom_Panel2, 17)
        Me.Custom_Panel2.Controls.Add(Me.TableLayoutPanel8)
        Me.Custom_Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel2.LetNetPaint = True
        Me.Custom_Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Custom_Panel2.Name = "Custom_Panel2"
        Me.Custom_Panel2.Size = New System.Drawing.Size(1258, 52)
        Me.Custom_Panel2.TabIndex = 142
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 16
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 256.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 223.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.audioFormatPictureBox, 9, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.genreLabel2, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox23, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ratingLabel2, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.audioChannelPictureBox, 7, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.StarRate1, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.tmdbPictureBox, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.runtimeLabel2, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.certificationPictureBox2, 14, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.certificationPictureBox, 12, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Custom_Panel6, 11, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(1258, 52)
        Me.TableLayoutPanel8.TabIndex = 135
        '
        'audioFormatPictureBox
        '
        Me.audioFormatPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.audioFormatPictureBox.Location = New System.Drawing.Point(885, 8)
        Me.audioFormatPictureBox.Name = "audioFormatPictureBox"
        Me.audioFormatPictureBox.Size = New System.Drawing.Size(65, 35)
        Me.audioFormatPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.audioFormatPictureBox.TabIndex = 127
        Me.audioFormatPictureBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(641, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "RUNTIME:"
        '
        'genreLabel2
        '
        Me.genreLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.genreLabel2.AutoSize = True
        Me.genreLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.genreLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.genreLabel2.Location = New System.Drawing.Point(388, 15)
        Me.genreLabel2.Name = "genreLabel2"
        Me.genreLabel2.Size = New System.Drawing.Size(247, 21)
        Me.genreLabel2.TabIndex = 130
        Me.genreLabel2.Text = "Genres"
        Me.genreLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(1, 25)
        Me.PictureBox23.TabIndex = 127
        Me.PictureBox23.TabStop = False
        '
        'ratingLabel2
        '
        Me.ratingLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ratingLabel2.AutoSize = True
        Me.ratingLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ratingLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ratingLabel2.Location = New System.Drawing.Point(319, 15)
        Me.ratingLabel2.Name = "ratingLabel2"
        Me.ratingLabel2.Size = New System.Drawing.Size(63, 21)
        Me.ratingLabel2.TabIndex = 123
        Me.ratingLabel2.Text = "00/00"
        '
        'audioChannelPictureBox
        '
        Me.audioChannelPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.audioChannelPictureBox.Location = New System.Drawing.Point(802, 8)
        Me.audioChannelPictureBox.Name = "audioChannelPictureBox"
        Me.audioChannelPictureBox.Size = New System.Drawing.Size(65, 35)
        Me.audioChannelPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.audioChannelPictureBox.TabIndex = 1
        Me.audioChannelPictureBox.TabStop = False
        '
        'StarRate1
        '
        Me.StarRate1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StarRate1.DisplayOnly = False
        Me.StarRate1.Location = New System.Drawing.Point(65, 13)
        Me.StarRate1.Margin = New System.Windows.Forms.Padding(5, 8, 5, 8)
        Me.StarRate1.Name = "StarRate1"
        Me.StarRate1.Size = New System.Drawing.Size(250, 25)
        Me.StarRate1.StarCount = 10
        Me.StarRate1.StarGold = Nothing
        Me.StarRate1.StarGray = Nothing
        Me.StarRate1.StarHeight = 25
        Me.StarRate1.StarWidth = 25
        Me.StarRate1.TabIndex = 131
        Me.StarRate1.Value = 0
        '
        'tmdbPictureBox
        '
        Me.tmdbPictureBox.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.tmdbPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tmdbPictureBox.Image = My.Resources.Resources.TMDB_Icon
        Me.tmdbPictureBox.Location = New System.Drawing.Point(11, 9)
        Me.tmdbPictureBox.Name = "tmdbPictureBox"
        Me.tmdbPictureBox.Size = New System.Drawing.Size(46, 34)
        Me.tmdbPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tmdbPictureBox.TabIndex = 124
        Me.tmdbPictureBox.TabStop = False
        '
        'runtimeLabel2
        '
        Me.runtimeLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.runtimeLabel2.AutoSize = True
        Me.runtimeLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.runtimeLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.runtimeLabel2.Location = New System.Drawing.Point(715, 16)
        Me.runtimeLabel2.Name = "runtimeLabel2"
        Me.runtimeLabel2.Size = New System.Drawing.Size(72, 20)
        Me.runtimeLabel2.TabIndex = 98
        Me.runtimeLabel2.Text = "000mins"
        '
        'certificationPictureBox2
        '
        Me.certificationPictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel8.SetColumnSpan(Me.certificationPictureBox2, 2)
        Me.certificationPictureBox2.Location = New System.Drawing.Point(1246, 6)
        Me.certificationPictureBox2.Name = "certificationPictureBox2"
        Me.certificationPictureBox2.Size = New System.Drawing.Size(1, 40)
        Me.certificationPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.certificationPictureBox2.TabIndex = 8
        Me.certificationPictureBox2.TabStop = False
        '
        'certificationPictureBox
        '
        Me.certificationPictureBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.certificationPictureBox.Location = New System.Drawing.Point(1195, 3)
        Me.certificationPictureBox.Name = "certificationPictureBox"
        Me.certificationPictureBox.Size = New System.Drawing.Size(46, 46)
        Me.certificationPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.certificationPictureBox.TabIndex = 130
        Me.certificationPictureBox.TabStop = False
        '
        'Custom_Panel6
        '
        Me.Custom_Panel6.Controls.Add(Me.productionCompanyPictureBox2)
        Me.Custom_Panel6.Controls.Add(Me.videoQualityPictureBox)
        Me.Custom_Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel6.LetNetPaint = True
        Me.Custom_Panel6.Location = New System.Drawing.Point(961, 3)
        Me.Custom_Panel6.Name = "Custom_Panel6"
        Me.Custom_Panel6.Size = New System.Drawing.Size(217, 46)
        Me.Custom_Panel6.TabIndex = 132
        '
        'productionCompanyPictureBox2
        '
        Me.productionCompanyPictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.productionCompanyPictureBox2.Location = New System.Drawing.Point(103, 0)
        Me.productionCompanyPictureBox2.Name = "productionCompanyPictureBox2"
        Me.productionCompanyPictureBox2.Size = New System.Drawing.Size(106, 46)
        Me.productionCompanyPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.productionCompanyPictureBox2.TabIndex = 126
        Me.productionCompanyPictureBox2.TabStop = False
        '
        'videoQualityPictureBox
        '
        Me.videoQualityPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.videoQualityPictureBox.Location = New System.Drawing.Point(9, 6)
        Me.videoQualityPictureBox.Name = "videoQualityPictureBox"
        Me.videoQualityPictureBox.Size = New System.Drawing.Size(65, 35)
        Me.videoQualityPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.videoQualityPictureBox.TabIndex = 2
        Me.videoQualityPictureBox.TabStop = False
        '
        'directorLabel2
        '
        Me.directorLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.directorLabel2.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.directorLabel2, 5)
        Me.directorLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.directorLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.directorLabel2.Location = New System.Drawing.Point(735, 71)
        Me.directorLabel2.Name = "directorLabel2"
        Me.directorLabel2.Size = New System.Drawing.Size(174, 20)
        Me.directorLabel2.TabIndex = 129
        Me.directorLabel2.Text = "DirectorLabel"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label15.Location = New System.Drawing.Point(640, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 17)
        Me.Label15.TabIndex = 127
        Me.Label15.Text = "DIRECTOR"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(915, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 17)
        Me.Label12.TabIndex = 126
        Me.Label12.Text = "CREW MEMBER"
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label25.Location = New System.Drawing.Point(1079, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(169, 17)
        Me.Label25.TabIndex = 134
        Me.Label25.Text = "CHARACTER"
        '
        'overviewTextBox
        '
        Me.overviewTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel11.SetColumnSpan(Me.overviewTextBox, 3)
        Me.overviewTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.overviewTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.overviewTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.overviewTextBox.Location = New System.Drawing.Point(210, 99)
        Me.overviewTextBox.Name = "overviewTextBox"
        Me.TableLayoutPanel11.SetRowSpan(Me.overviewTextBox, 7)
        Me.overviewTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.overviewTextBox.Size = New System.Drawing.Size(414, 218)
        Me.overviewTextBox.TabIndex = 141
        Me.overviewTextBox.Text = ""
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label13.Location = New System.Drawing.Point(210, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(171, 17)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "OVERVIEW"
        '
        'posterPictureBox2
        '
        Me.posterPictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.posterPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.posterPictureBox2.Location = New System.Drawing.Point(16, 70)
        Me.posterPictureBox2.Name = "posterPictureBox2"
        Me.TableLayoutPanel11.SetRowSpan(Me.posterPictureBox2, 8)
        Me.posterPictureBox2.Size = New System.Drawing.Size(165, 247)
        Me.posterPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.posterPictureBox2.TabIndex = 136
        Me.posterPictureBox2.TabStop = False
        '
        'imgResolutionLabel
        '
        Me.imgResolutionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgResolutionLabel.AutoSize = True
        Me.imgResolutionLabel.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.imgResolutionLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.imgResolutionLabel.Location = New System.Drawing.Point(96, 320)
        Me.imgResolutionLabel.Name = "imgResolutionLabel"
        Me.imgResolutionLabel.Size = New System.Drawing.Size(85, 13)
        Me.imgResolutionLabel.TabIndex = 145
        Me.imgResolutionLabel.Text = "img Resolution"
        '
        'countryPictureBox1
        '
        Me.countryPictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countryPictureBox1.Location = New System.Drawing.Point(735, 275)
        Me.countryPictureBox1.Name = "countryPictureBox1"
        Me.countryPictureBox1.Size = New System.Drawing.Size(28, 18)
        Me.countryPictureBox1.TabIndex = 130
        Me.countryPictureBox1.TabStop = False
        '
        'countryPictureBox2
        '
        Me.countryPictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countryPictureBox2.Location = New System.Drawing.Point(769, 275)
        Me.countryPictureBox2.Name = "countryPictureBox2"
        Me.countryPictureBox2.Size = New System.Drawing.Size(28, 18)
        Me.countryPictureBox2.TabIndex = 131
        Me.countryPictureBox2.TabStop = False
        '
        'countryPictureBox3
        '
        Me.countryPictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countryPictureBox3.Location = New System.Drawing.Point(803, 275)
        Me.countryPictureBox3.Name = "countryPictureBox3"
        Me.countryPictureBox3.Size = New System.Drawing.Size(29, 18)
        Me.countryPictureBox3.TabIndex = 132
        Me.countryPictureBox3.TabStop = False
        '
        'countryPictureBox4
        '
        Me.countryPictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countryPictureBox4.Location = New System.Drawing.Point(838, 275)
        Me.countryPictureBox4.Name = "countryPictureBox4"
        Me.countryPictureBox4.Size = New System.Drawing.Size(28, 18)
        Me.countryPictureBox4.TabIndex = 133
        Me.countryPictureBox4.TabStop = False
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label24.Location = New System.Drawing.Point(640, 267)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 34)
        Me.Label24.TabIndex = 115
        Me.Label24.Text = "PRODUCTION COUNTRIES"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(640, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 17)
        Me.Label9.TabIndex = 150
        Me.Label9.Text = "ADULT"
        '
        'adultLabel
        '
        Me.adultLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adultLabel.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.adultLabel, 5)
        Me.adultLabel.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.adultLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.adultLabel.Location = New System.Drawing.Point(735, 225)
        Me.adultLabel.Name = "adultLabel"
        Me.adultLabel.Size = New System.Drawing.Size(174, 20)
        Me.adultLabel.TabIndex = 151
        Me.adultLabel.Text = "adultLabel"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label22.Location = New System.Drawing.Point(640, 198)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 17)
        Me.Label22.TabIndex = 110
        Me.Label22.Text = "POPULARITY"
        '
        'popularityLabel2
        '
        Me.popularityLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popularityLabel2.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.popularityLabel2, 5)
        Me.popularityLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popularityLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.popularityLabel2.Location = New System.Drawing.Point(735, 197)
        Me.popularityLabel2.Name = "popularityLabel2"
        Me.popularityLabel2.Size = New System.Drawing.Size(174, 20)
        Me.popularityLabel2.TabIndex = 102
        Me.popularityLabel2.Text = "popularityLabel"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label20.Location = New System.Drawing.Point(640, 169)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 17)
        Me.Label20.TabIndex = 113
        Me.Label20.Text = "REVENUE"
        '
        'revenueLabel2
        '
        Me.revenueLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.revenueLabel2.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.revenueLabel2, 5)
        Me.revenueLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.revenueLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.revenueLabel2.Location = New System.Drawing.Point(735, 168)
        Me.revenueLabel2.Name = "revenueLabel2"
        Me.revenueLabel2.Size = New System.Drawing.Size(174, 20)
        Me.revenueLabel2.TabIndex = 99
        Me.revenueLabel2.Text = "revenueLabel"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label18.Location = New System.Drawing.Point(640, 142)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 17)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "BUDGET"
        '
        'budgetLabel2
        '
        Me.budgetLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.budgetLabel2.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.budgetLabel2, 5)
        Me.budgetLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.budgetLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.budgetLabel2.Location = New System.Drawing.Point(735, 140)
        Me.budgetLabel2.Name = "budgetLabel2"
        Me.budgetLabel2.Size = New System.Drawing.Size(174, 20)
        Me.budgetLabel2.TabIndex = 104
        Me.budgetLabel2.Text = "budgetLabel"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label16.Location = New System.Drawing.Point(640, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 17)
        Me.Label16.TabIndex = 111
        Me.Label16.Text = "RELEASE"
        '
        'releaseDateLabel2
        '
        Me.releaseDateLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.releaseDateLabel2.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.releaseDateLabel2, 5)
        Me.releaseDateLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.releaseDateLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.releaseDateLabel2.Location = New System.Drawing.Point(735, 114)
        Me.releaseDateLabel2.Name = "releaseDateLabel2"
        Me.releaseDateLabel2.Size = New System.Drawing.Size(174, 20)
        Me.releaseDateLabel2.TabIndex = 101
        Me.releaseDateLabel2.Text = "releaseDateLabel"
        '
        'castTextBox
        '
        Me.castTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.castTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.castTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.castTextBox.Location = New System.Drawing.Point(915, 115)
        Me.castTextBox.Name = "castTextBox"
        Me.TableLayoutPanel11.SetRowSpan(Me.castTextBox, 6)
        Me.castTextBox.Size = New System.Drawing.Size(158, 202)
        Me.castTextBox.TabIndex = 143
        Me.castTextBox.Text = ""
        '
        'characterTextBox
        '
        Me.characterTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox.Location = New System.Drawing.Point(1079, 115)
        Me.characterTextBox.Name = "characterTextBox"
        Me.TableLayoutPanel11.SetRowSpan(Me.characterTextBox, 6)
        Me.characterTextBox.Size = New System.Drawing.Size(169, 202)
        Me.characterTextBox.TabIndex = 144
        Me.characterTextBox.Text = ""
        '
        'moHomepage
        '
        Me.moHomepage.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moHomepage.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moHomepage.IsBalloon = True
        Me.moHomepage.ToolTipTitle = "Movie Homepage"
        '
        'moTrailer
        '
        Me.moTrailer.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moTrailer.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moTrailer.IsBalloon = True
        Me.moTrailer.ToolTipTitle = "View Trailer"
        '
        'moPlay
        '
        Me.moPlay.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moPlay.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moPlay.IsBalloon = True
        Me.moPlay.ToolTipTitle = "Play Movie"
        '
        'moEdit
        '
        Me.moEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moEdit.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moEdit.IsBalloon = True
        Me.moEdit.ToolTipTitle = "Edit Contents"
        '
        'moUpdate
        '
        Me.moUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moUpdate.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moUpdate.IsBalloon = True
        Me.moUpdate.ToolTipTitle = "Search for alternative movie"
        '
        'moPosters
        '
        Me.moPosters.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moPosters.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moPosters.IsBalloon = True
        Me.moPosters.ToolTipTitle = "View Posters"
        '
        'moBackdrops
        '
        Me.moBackdrops.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.moBackdrops.ForeColor = System.Drawing.SystemColors.Highlight
        Me.moBackdrops.IsBalloon = True
        Me.moBackdrops.ToolTipTitle = "View Backdrops"
        '
        'Movie_Details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1276, 709)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Movie_Details"
        Me.ShowInTaskbar = False
        Me.Text = "Movie_Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.backPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.homepagePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trailerPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editMoviePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateMoviePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.posterViewerPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backdropViewerPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Custom_Panel1.ResumeLayout(False)
        Me.movieDetailsPanel.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.Custom_Panel3.ResumeLayout(False)
        Me.Custom_Panel4.ResumeLayout(False)
        Me.Custom_Panel5.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.Custom_Panel2.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.audioFormatPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audioChannelPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmdbPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.certificationPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.certificationPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Custom_Panel6.ResumeLayout(False)
        CType(Me.productionCompanyPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.videoQualityPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.posterPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
