<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Edit_Movie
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fetchBackdropsPictureBox = New System.Windows.Forms.PictureBox()
        Me.fetchPostersPictureBox = New System.Windows.Forms.PictureBox()
        Me.watchedCheckBox = New System.Windows.Forms.CheckBox()
        Me.productionCompanyPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.certificationPictureBox = New System.Windows.Forms.PictureBox()
        Me.overview1TextBox = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox9 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox8 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox7 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox6 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox5 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox4 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox3 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.actorNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pc1PictureBox = New System.Windows.Forms.PictureBox()
        Me.characterTextBox9 = New System.Windows.Forms.TextBox()
        Me.pc2PictureBox = New System.Windows.Forms.PictureBox()
        Me.characterTextBox8 = New System.Windows.Forms.TextBox()
        Me.pc3PictureBox = New System.Windows.Forms.PictureBox()
        Me.characterTextBox7 = New System.Windows.Forms.TextBox()
        Me.pc4PictureBox = New System.Windows.Forms.PictureBox()
        Me.characterTextBox6 = New System.Windows.Forms.TextBox()
        Me.characterTextBox5 = New System.Windows.Forms.TextBox()
        Me.characterTextBox4 = New System.Windows.Forms.TextBox()
        Me.characterTextBox3 = New System.Windows.Forms.TextBox()
        Me.characterTextBox2 = New System.Windows.Forms.TextBox()
        Me.characterTextBox1 = New System.Windows.Forms.TextBox()
        Me.actorPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox5 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox6 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox7 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox8 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox9 = New System.Windows.Forms.PictureBox()
        Me.actorPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.adultTextBox = New System.Windows.Forms.TextBox()
        Me.popularityTextBox = New System.Windows.Forms.TextBox()
        Me.runtimeTextBox = New System.Windows.Forms.TextBox()
        Me.revenueTextBox = New System.Windows.Forms.TextBox()
        Me.budgetTextBox = New System.Windows.Forms.TextBox()
        Me.genreTextBox = New System.Windows.Forms.TextBox()
        Me.releaseDateTextBox = New System.Windows.Forms.TextBox()
        Me.tagLineTextBox = New System.Windows.Forms.TextBox()
        Me.movieNameTextbox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ADULT = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StarRating = New StarRateControl.StarRate()
        Me.savePictureBox = New System.Windows.Forms.PictureBox()
        Me.backdropPictureBox = New System.Windows.Forms.PictureBox()
        Me.posterPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.fetchBackdropsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fetchPostersPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productionCompanyPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.certificationPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pc1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pc2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pc3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pc4PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backdropPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.posterPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 508.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1162, 554)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(1140, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Size = New System.Drawing.Size(19, 21)
        Me.closeLabel.TabIndex = 21
        Me.closeLabel.Text = "X"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.fetchBackdropsPictureBox)
        Me.Panel1.Controls.Add(Me.fetchPostersPictureBox)
        Me.Panel1.Controls.Add(Me.watchedCheckBox)
        Me.Panel1.Controls.Add(Me.productionCompanyPictureBox)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.certificationPictureBox)
        Me.Panel1.Controls.Add(Me.overview1TextBox)
        Me.Panel1.Controls.Add(Me.actorNameTextBox9)
        Me.Panel1.Controls.Add(Me.actorNameTextBox8)
        Me.Panel1.Controls.Add(Me.actorNameTextBox7)
        Me.Panel1.Controls.Add(Me.actorNameTextBox6)
        Me.Panel1.Controls.Add(Me.actorNameTextBox5)
        Me.Panel1.Controls.Add(Me.actorNameTextBox4)
        Me.Panel1.Controls.Add(Me.actorNameTextBox3)
        Me.Panel1.Controls.Add(Me.actorNameTextBox2)
        Me.Panel1.Controls.Add(Me.actorNameTextBox1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.pc1PictureBox)
        Me.Panel1.Controls.Add(Me.characterTextBox9)
        Me.Panel1.Controls.Add(Me.pc2PictureBox)
        Me.Panel1.Controls.Add(Me.characterTextBox8)
        Me.Panel1.Controls.Add(Me.pc3PictureBox)
        Me.Panel1.Controls.Add(Me.characterTextBox7)
        Me.Panel1.Controls.Add(Me.pc4PictureBox)
        Me.Panel1.Controls.Add(Me.characterTextBox6)
        Me.Panel1.Controls.Add(Me.characterTextBox5)
        Me.Panel1.Controls.Add(Me.characterTextBox4)
        Me.Panel1.Controls.Add(Me.characterTextBox3)
        Me.Panel1.Controls.Add(Me.characterTextBox2)
        Me.Panel1.Controls.Add(Me.characterTextBox1)
        Me.Panel1.Controls.Add(Me.actorPictureBox2)
        Me.Panel1.Controls.Add(Me.actorPictureBox3)
        Me.Panel1.Controls.Add(Me.actorPictureBox4)
        Me.Panel1.Controls.Add(Me.actorPictureBox5)
        Me.Panel1.Controls.Add(Me.actorPictureBox6)
        Me.Panel1.Controls.Add(Me.actorPictureBox7)
        Me.Panel1.Controls.Add(Me.actorPictureBox8)
        Me.Panel1.Controls.Add(Me.actorPictureBox9)
        Me.Panel1.Controls.Add(Me.actorPictureBox1)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Controls.Add(Me.savePictureBox)
        Me.Panel1.Controls.Add(Me.backdropPictureBox)
        Me.Panel1.Controls.Add(Me.posterPictureBox)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(24, 3)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel1, 4)
        Me.Panel1.Size = New System.Drawing.Size(1110, 539)
        Me.Panel1.TabIndex = 14
        '
        'fetchBackdropsPictureBox
        '
        Me.fetchBackdropsPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.fetchBackdropsPictureBox.Location = New System.Drawing.Point(138, 205)
        Me.fetchBackdropsPictureBox.Name = "fetchBackdropsPictureBox"
        Me.fetchBackdropsPictureBox.Size = New System.Drawing.Size(26, 25)
        Me.fetchBackdropsPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fetchBackdropsPictureBox.TabIndex = 240
        Me.fetchBackdropsPictureBox.TabStop = False
        '
        'fetchPostersPictureBox
        '
        Me.fetchPostersPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.fetchPostersPictureBox.Location = New System.Drawing.Point(15, 205)
        Me.fetchPostersPictureBox.Name = "fetchPostersPictureBox"
        Me.fetchPostersPictureBox.Size = New System.Drawing.Size(26, 25)
        Me.fetchPostersPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fetchPostersPictureBox.TabIndex = 239
        Me.fetchPostersPictureBox.TabStop = False
        '
        'watchedCheckBox
        '
        Me.watchedCheckBox.AutoSize = True
        Me.watchedCheckBox.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.watchedCheckBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.watchedCheckBox.Location = New System.Drawing.Point(934, 470)
        Me.watchedCheckBox.Name = "watchedCheckBox"
        Me.watchedCheckBox.Size = New System.Drawing.Size(78, 21)
        Me.watchedCheckBox.TabIndex = 238
        Me.watchedCheckBox.Text = "Watched"
        Me.watchedCheckBox.UseVisualStyleBackColor = True
        '
        'productionCompanyPictureBox
        '
        Me.productionCompanyPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.productionCompanyPictureBox.Location = New System.Drawing.Point(932, 382)
        Me.productionCompanyPictureBox.Name = "productionCompanyPictureBox"
        Me.productionCompanyPictureBox.Size = New System.Drawing.Size(154, 56)
        Me.productionCompanyPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.productionCompanyPictureBox.TabIndex = 237
        Me.productionCompanyPictureBox.TabStop = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label16.Location = New System.Drawing.Point(931, 403)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 13)
        Me.Label16.TabIndex = 236
        Me.Label16.Text = "PRODUCTION COMPANY"
        '
        'certificationPictureBox
        '
        Me.certificationPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.certificationPictureBox.Location = New System.Drawing.Point(932, 266)
        Me.certificationPictureBox.Name = "certificationPictureBox"
        Me.certificationPictureBox.Size = New System.Drawing.Size(154, 56)
        Me.certificationPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.certificationPictureBox.TabIndex = 235
        Me.certificationPictureBox.TabStop = False
        '
        'overview1TextBox
        '
        Me.overview1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.overview1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.overview1TextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.overview1TextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.overview1TextBox.Location = New System.Drawing.Point(487, 29)
        Me.overview1TextBox.Multiline = True
        Me.overview1TextBox.Name = "overview1TextBox"
        Me.overview1TextBox.Size = New System.Drawing.Size(599, 201)
        Me.overview1TextBox.TabIndex = 233
        '
        'actorNameTextBox9
        '
        Me.actorNameTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox9.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox9.Location = New System.Drawing.Point(533, 501)
        Me.actorNameTextBox9.Name = "actorNameTextBox9"
        Me.actorNameTextBox9.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox9.TabIndex = 232
        Me.actorNameTextBox9.Text = "Unknown"
        '
        'actorNameTextBox8
        '
        Me.actorNameTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox8.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox8.Location = New System.Drawing.Point(533, 470)
        Me.actorNameTextBox8.Name = "actorNameTextBox8"
        Me.actorNameTextBox8.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox8.TabIndex = 231
        Me.actorNameTextBox8.Text = "Unknown"
        '
        'actorNameTextBox7
        '
        Me.actorNameTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox7.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox7.Location = New System.Drawing.Point(533, 442)
        Me.actorNameTextBox7.Name = "actorNameTextBox7"
        Me.actorNameTextBox7.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox7.TabIndex = 230
        Me.actorNameTextBox7.Text = "Unknown"
        '
        'actorNameTextBox6
        '
        Me.actorNameTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox6.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox6.Location = New System.Drawing.Point(533, 414)
        Me.actorNameTextBox6.Name = "actorNameTextBox6"
        Me.actorNameTextBox6.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox6.TabIndex = 229
        Me.actorNameTextBox6.Text = "Unknown"
        '
        'actorNameTextBox5
        '
        Me.actorNameTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox5.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox5.Location = New System.Drawing.Point(533, 386)
        Me.actorNameTextBox5.Name = "actorNameTextBox5"
        Me.actorNameTextBox5.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox5.TabIndex = 228
        Me.actorNameTextBox5.Text = "Unknown"
        '
        'actorNameTextBox4
        '
        Me.actorNameTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox4.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox4.Location = New System.Drawing.Point(533, 358)
        Me.actorNameTextBox4.Name = "actorNameTextBox4"
        Me.actorNameTextBox4.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox4.TabIndex = 227
        Me.actorNameTextBox4.Text = "Unknown"
        '
        'actorNameTextBox3
        '
        Me.actorNameTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox3.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox3.Location = New System.Drawing.Point(533, 330)
        Me.actorNameTextBox3.Name = "actorNameTextBox3"
        Me.actorNameTextBox3.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox3.TabIndex = 226
        Me.actorNameTextBox3.Text = "Unknown"
        '
        'actorNameTextBox2
        '
        Me.actorNameTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox2.Location = New System.Drawing.Point(533, 302)
        Me.actorNameTextBox2.Name = "actorNameTextBox2"
        Me.actorNameTextBox2.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox2.TabIndex = 225
        Me.actorNameTextBox2.Text = "Unknown"
        '
        'actorNameTextBox1
        '
        Me.actorNameTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.actorNameTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.actorNameTextBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.actorNameTextBox1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.actorNameTextBox1.Location = New System.Drawing.Point(533, 274)
        Me.actorNameTextBox1.Name = "actorNameTextBox1"
        Me.actorNameTextBox1.Size = New System.Drawing.Size(165, 20)
        Me.actorNameTextBox1.TabIndex = 224
        Me.actorNameTextBox1.Text = "Unknown"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(706, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 17)
        Me.Label14.TabIndex = 223
        Me.Label14.Text = "CHARACTER NAME"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(484, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 17)
        Me.Label7.TabIndex = 222
        Me.Label7.Text = "IMG     ACTOR NAME"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(135, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 221
        Me.Label4.Text = "BACKDROP"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(15, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 17)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "POSTER"
        '
        'pc1PictureBox
        '
        Me.pc1PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc1PictureBox.Location = New System.Drawing.Point(289, 0)
        Me.pc1PictureBox.Name = "pc1PictureBox"
        Me.pc1PictureBox.Size = New System.Drawing.Size(24, 18)
        Me.pc1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pc1PictureBox.TabIndex = 194
        Me.pc1PictureBox.TabStop = False
        Me.pc1PictureBox.Visible = False
        '
        'characterTextBox9
        '
        Me.characterTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox9.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox9.Location = New System.Drawing.Point(709, 500)
        Me.characterTextBox9.Name = "characterTextBox9"
        Me.characterTextBox9.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox9.TabIndex = 219
        Me.characterTextBox9.Text = "Unknown"
        '
        'pc2PictureBox
        '
        Me.pc2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc2PictureBox.Location = New System.Drawing.Point(332, 0)
        Me.pc2PictureBox.Name = "pc2PictureBox"
        Me.pc2PictureBox.Size = New System.Drawing.Size(25, 18)
        Me.pc2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pc2PictureBox.TabIndex = 195
        Me.pc2PictureBox.TabStop = False
        Me.pc2PictureBox.Visible = False
        '
        'characterTextBox8
        '
        Me.characterTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox8.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox8.Location = New System.Drawing.Point(709, 473)
        Me.characterTextBox8.Name = "characterTextBox8"
        Me.characterTextBox8.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox8.TabIndex = 218
        Me.characterTextBox8.Text = "Unknown"
        '
        'pc3PictureBox
        '
        Me.pc3PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc3PictureBox.Location = New System.Drawing.Point(373, 0)
        Me.pc3PictureBox.Name = "pc3PictureBox"
        Me.pc3PictureBox.Size = New System.Drawing.Size(25, 18)
        Me.pc3PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pc3PictureBox.TabIndex = 196
        Me.pc3PictureBox.TabStop = False
        Me.pc3PictureBox.Visible = False
        '
        'characterTextBox7
        '
        Me.characterTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox7.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox7.Location = New System.Drawing.Point(709, 445)
        Me.characterTextBox7.Name = "characterTextBox7"
        Me.characterTextBox7.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox7.TabIndex = 217
        Me.characterTextBox7.Text = "Unknown"
        '
        'pc4PictureBox
        '
        Me.pc4PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc4PictureBox.Location = New System.Drawing.Point(414, 0)
        Me.pc4PictureBox.Name = "pc4PictureBox"
        Me.pc4PictureBox.Size = New System.Drawing.Size(25, 18)
        Me.pc4PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pc4PictureBox.TabIndex = 197
        Me.pc4PictureBox.TabStop = False
        Me.pc4PictureBox.Visible = False
        '
        'characterTextBox6
        '
        Me.characterTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox6.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox6.Location = New System.Drawing.Point(709, 417)
        Me.characterTextBox6.Name = "characterTextBox6"
        Me.characterTextBox6.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox6.TabIndex = 216
        Me.characterTextBox6.Text = "Unknown"
        '
        'characterTextBox5
        '
        Me.characterTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox5.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox5.Location = New System.Drawing.Point(709, 389)
        Me.characterTextBox5.Name = "characterTextBox5"
        Me.characterTextBox5.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox5.TabIndex = 215
        Me.characterTextBox5.Text = "Unknown"
        '
        'characterTextBox4
        '
        Me.characterTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox4.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox4.Location = New System.Drawing.Point(709, 358)
        Me.characterTextBox4.Name = "characterTextBox4"
        Me.characterTextBox4.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox4.TabIndex = 214
        Me.characterTextBox4.Text = "Unknown"
        '
        'characterTextBox3
        '
        Me.characterTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox3.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox3.Location = New System.Drawing.Point(709, 330)
        Me.characterTextBox3.Name = "characterTextBox3"
        Me.characterTextBox3.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox3.TabIndex = 213
        Me.characterTextBox3.Text = "Unknown"
        '
        'characterTextBox2
        '
        Me.characterTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox2.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox2.Location = New System.Drawing.Point(709, 302)
        Me.characterTextBox2.Name = "characterTextBox2"
        Me.characterTextBox2.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox2.TabIndex = 212
        Me.characterTextBox2.Text = "Unknown"
        '
        'characterTextBox1
        '
        Me.characterTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.characterTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.characterTextBox1.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.characterTextBox1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.characterTextBox1.Location = New System.Drawing.Point(709, 274)
        Me.characterTextBox1.Name = "characterTextBox1"
        Me.characterTextBox1.Size = New System.Drawing.Size(183, 20)
        Me.characterTextBox1.TabIndex = 211
        Me.characterTextBox1.Text = "Unknown"
        '
        'actorPictureBox2
        '
        Me.actorPictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox2.Location = New System.Drawing.Point(487, 302)
        Me.actorPictureBox2.Name = "actorPictureBox2"
        Me.actorPictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox2.TabIndex = 210
        Me.actorPictureBox2.TabStop = False
        '
        'actorPictureBox3
        '
        Me.actorPictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox3.Location = New System.Drawing.Point(487, 330)
        Me.actorPictureBox3.Name = "actorPictureBox3"
        Me.actorPictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox3.TabIndex = 209
        Me.actorPictureBox3.TabStop = False
        '
        'actorPictureBox4
        '
        Me.actorPictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox4.Location = New System.Drawing.Point(487, 358)
        Me.actorPictureBox4.Name = "actorPictureBox4"
        Me.actorPictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox4.TabIndex = 208
        Me.actorPictureBox4.TabStop = False
        '
        'actorPictureBox5
        '
        Me.actorPictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox5.Location = New System.Drawing.Point(487, 386)
        Me.actorPictureBox5.Name = "actorPictureBox5"
        Me.actorPictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox5.TabIndex = 207
        Me.actorPictureBox5.TabStop = False
        '
        'actorPictureBox6
        '
        Me.actorPictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox6.Location = New System.Drawing.Point(487, 414)
        Me.actorPictureBox6.Name = "actorPictureBox6"
        Me.actorPictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox6.TabIndex = 206
        Me.actorPictureBox6.TabStop = False
        '
        'actorPictureBox7
        '
        Me.actorPictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox7.Location = New System.Drawing.Point(487, 442)
        Me.actorPictureBox7.Name = "actorPictureBox7"
        Me.actorPictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox7.TabIndex = 205
        Me.actorPictureBox7.TabStop = False
        '
        'actorPictureBox8
        '
        Me.actorPictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox8.Location = New System.Drawing.Point(487, 470)
        Me.actorPictureBox8.Name = "actorPictureBox8"
        Me.actorPictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox8.TabIndex = 204
        Me.actorPictureBox8.TabStop = False
        '
        'actorPictureBox9
        '
        Me.actorPictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox9.Location = New System.Drawing.Point(487, 500)
        Me.actorPictureBox9.Name = "actorPictureBox9"
        Me.actorPictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox9.TabIndex = 203
        Me.actorPictureBox9.TabStop = False
        '
        'actorPictureBox1
        '
        Me.actorPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.actorPictureBox1.Location = New System.Drawing.Point(487, 274)
        Me.actorPictureBox1.Name = "actorPictureBox1"
        Me.actorPictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.actorPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.actorPictureBox1.TabIndex = 202
        Me.actorPictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 11
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.adultTextBox, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.popularityTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.runtimeTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.revenueTextBox, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.budgetTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.genreTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.releaseDateTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.tagLineTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.movieNameTextbox, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ADULT, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.StarRating, 2, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(18, 246)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(437, 280)
        Me.TableLayoutPanel2.TabIndex = 201
        '
        'adultTextBox
        '
        Me.adultTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.adultTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.adultTextBox, 9)
        Me.adultTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.adultTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.adultTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.adultTextBox.Location = New System.Drawing.Point(114, 255)
        Me.adultTextBox.Name = "adultTextBox"
        Me.adultTextBox.Size = New System.Drawing.Size(320, 20)
        Me.adultTextBox.TabIndex = 199
        '
        'popularityTextBox
        '
        Me.popularityTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.popularityTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.popularityTextBox, 9)
        Me.popularityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.popularityTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.popularityTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.popularityTextBox.Location = New System.Drawing.Point(114, 227)
        Me.popularityTextBox.Name = "popularityTextBox"
        Me.popularityTextBox.Size = New System.Drawing.Size(320, 20)
        Me.popularityTextBox.TabIndex = 193
        '
        'runtimeTextBox
        '
        Me.runtimeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.runtimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.runtimeTextBox, 9)
        Me.runtimeTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.runtimeTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.runtimeTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.runtimeTextBox.Location = New System.Drawing.Point(114, 143)
        Me.runtimeTextBox.Name = "runtimeTextBox"
        Me.runtimeTextBox.Size = New System.Drawing.Size(320, 20)
        Me.runtimeTextBox.TabIndex = 189
        '
        'revenueTextBox
        '
        Me.revenueTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.revenueTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.revenueTextBox, 9)
        Me.revenueTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.revenueTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.revenueTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.revenueTextBox.Location = New System.Drawing.Point(114, 199)
        Me.revenueTextBox.Name = "revenueTextBox"
        Me.revenueTextBox.Size = New System.Drawing.Size(320, 20)
        Me.revenueTextBox.TabIndex = 190
        '
        'budgetTextBox
        '
        Me.budgetTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.budgetTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.budgetTextBox, 9)
        Me.budgetTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.budgetTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.budgetTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.budgetTextBox.Location = New System.Drawing.Point(114, 171)
        Me.budgetTextBox.Name = "budgetTextBox"
        Me.budgetTextBox.Size = New System.Drawing.Size(320, 20)
        Me.budgetTextBox.TabIndex = 191
        '
        'genreTextBox
        '
        Me.genreTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.genreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.genreTextBox, 9)
        Me.genreTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.genreTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.genreTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.genreTextBox.Location = New System.Drawing.Point(114, 115)
        Me.genreTextBox.Name = "genreTextBox"
        Me.genreTextBox.Size = New System.Drawing.Size(320, 20)
        Me.genreTextBox.TabIndex = 188
        '
        'releaseDateTextBox
        '
        Me.releaseDateTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.releaseDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.releaseDateTextBox, 9)
        Me.releaseDateTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.releaseDateTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.releaseDateTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.releaseDateTextBox.Location = New System.Drawing.Point(114, 87)
        Me.releaseDateTextBox.Name = "releaseDateTextBox"
        Me.releaseDateTextBox.Size = New System.Drawing.Size(320, 20)
        Me.releaseDateTextBox.TabIndex = 187
        '
        'tagLineTextBox
        '
        Me.tagLineTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tagLineTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.tagLineTextBox, 9)
        Me.tagLineTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tagLineTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.tagLineTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.tagLineTextBox.Location = New System.Drawing.Point(114, 31)
        Me.tagLineTextBox.Name = "tagLineTextBox"
        Me.tagLineTextBox.Size = New System.Drawing.Size(320, 20)
        Me.tagLineTextBox.TabIndex = 186
        '
        'movieNameTextbox
        '
        Me.movieNameTextbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.movieNameTextbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel2.SetColumnSpan(Me.movieNameTextbox, 9)
        Me.movieNameTextbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.movieNameTextbox.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.movieNameTextbox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.movieNameTextbox.Location = New System.Drawing.Point(114, 3)
        Me.movieNameTextbox.Name = "movieNameTextbox"
        Me.movieNameTextbox.Size = New System.Drawing.Size(320, 20)
        Me.movieNameTextbox.TabIndex = 185
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label13.Location = New System.Drawing.Point(3, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 28)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "RUNTIME"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(3, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 28)
        Me.Label12.TabIndex = 141
        Me.Label12.Text = "GENRES"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label11.Location = New System.Drawing.Point(3, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 28)
        Me.Label11.TabIndex = 141
        Me.Label11.Text = "RATING"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 28)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = "MOVIE NAME"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Location = New System.Drawing.Point(3, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 28)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "TAGLINE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ADULT
        '
        Me.ADULT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ADULT.AutoSize = True
        Me.ADULT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADULT.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ADULT.Location = New System.Drawing.Point(3, 263)
        Me.ADULT.Name = "ADULT"
        Me.ADULT.Size = New System.Drawing.Size(47, 17)
        Me.ADULT.TabIndex = 115
        Me.ADULT.Text = "ADULT"
        Me.ADULT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(3, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 28)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "RELEASE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(3, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 28)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "BUDGET"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Location = New System.Drawing.Point(3, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 28)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "POPULARITY"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(3, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 28)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "REVENUE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StarRating
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.StarRating, 9)
        Me.StarRating.DisplayOnly = False
        Me.StarRating.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StarRating.Location = New System.Drawing.Point(116, 64)
        Me.StarRating.Margin = New System.Windows.Forms.Padding(5, 8, 5, 8)
        Me.StarRating.Name = "StarRating"
        Me.StarRating.Size = New System.Drawing.Size(150, 15)
        Me.StarRating.StarCount = 10
        Me.StarRating.StarGold = Nothing
        Me.StarRating.StarGray = Nothing
        Me.StarRating.StarHeight = 15
        Me.StarRating.StarWidth = 15
        Me.StarRating.TabIndex = 198
        Me.StarRating.Value = 0
        '
        'savePictureBox
        '
        Me.savePictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.savePictureBox.Location = New System.Drawing.Point(1053, 496)
        Me.savePictureBox.Name = "savePictureBox"
        Me.savePictureBox.Size = New System.Drawing.Size(33, 31)
        Me.savePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.savePictureBox.TabIndex = 199
        Me.savePictureBox.TabStop = False
        '
        'backdropPictureBox
        '
        Me.backdropPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.backdropPictureBox.Location = New System.Drawing.Point(138, 27)
        Me.backdropPictureBox.Name = "backdropPictureBox"
        Me.backdropPictureBox.Size = New System.Drawing.Size(314, 172)
        Me.backdropPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backdropPictureBox.TabIndex = 198
        Me.backdropPictureBox.TabStop = False
        '
        'posterPictureBox
        '
        Me.posterPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.posterPictureBox.Location = New System.Drawing.Point(15, 27)
        Me.posterPictureBox.Name = "posterPictureBox"
        Me.posterPictureBox.Size = New System.Drawing.Size(115, 172)
        Me.posterPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.posterPictureBox.TabIndex = 197
        Me.posterPictureBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(484, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 200
        Me.Label3.Text = "OVERVIEW"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1164, 556)
        Me.Panel2.TabIndex = 3
        '
        'Edit_Movie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1164, 556)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Edit_Movie"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit_Movie"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.fetchBackdropsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fetchPostersPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productionCompanyPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.certificationPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pc1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pc2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pc3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pc4PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backdropPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.posterPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents productionCompanyPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents certificationPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents overview1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents actorNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents characterTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents characterTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents actorPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents actorPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents popularityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents runtimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents revenueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents budgetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents genreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents releaseDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tagLineTextBox As System.Windows.Forms.TextBox
    Friend WithEvents movieNameTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ADULT As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pc1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents pc2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents pc3PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents pc4PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents savePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents backdropPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents posterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StarRating As StarRateControl.StarRate
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents adultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents watchedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents fetchPostersPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents fetchBackdropsPictureBox As System.Windows.Forms.PictureBox
End Class
