<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Homepage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Homepage))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.accImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.featurePanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.collectionPictureBox = New System.Windows.Forms.PictureBox()
        Me.settingPictureBox = New System.Windows.Forms.PictureBox()
        Me.searchButton = New System.Windows.Forms.PictureBox()
        Me.accImageOpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.dateTimeTextBox = New SolviRa.custom_RichTextBox()
        Me.Custom_RichTextBox1 = New SolviRa.custom_RichTextBox()
        Me.todayHighLabel = New SolviRa.custom_RichTextBox()
        Me.Custom_Panel1 = New SolviRa.custom_Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.npLabel8 = New System.Windows.Forms.Label()
        Me.npLabel7 = New System.Windows.Forms.Label()
        Me.npLabel6 = New System.Windows.Forms.Label()
        Me.npLabel5 = New System.Windows.Forms.Label()
        Me.npLabel4 = New System.Windows.Forms.Label()
        Me.npLabel3 = New System.Windows.Forms.Label()
        Me.npLabel2 = New System.Windows.Forms.Label()
        Me.npLabel1 = New System.Windows.Forms.Label()
        Me.npPictureBox8 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox7 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox6 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox5 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.npPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Custom_Panel2 = New SolviRa.custom_Panel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.ucPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ucPictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ucLabel1 = New System.Windows.Forms.Label()
        Me.ucLabel2 = New System.Windows.Forms.Label()
        Me.ucLabel3 = New System.Windows.Forms.Label()
        Me.ucLabel4 = New System.Windows.Forms.Label()
        Me.ucLabel5 = New System.Windows.Forms.Label()
        Me.ucLabel6 = New System.Windows.Forms.Label()
        Me.ucLabel7 = New System.Windows.Forms.Label()
        Me.ucLabel8 = New System.Windows.Forms.Label()
        Me.Custom_Panel3 = New SolviRa.custom_Panel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.pPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox5 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox6 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox7 = New System.Windows.Forms.PictureBox()
        Me.pPictureBox8 = New System.Windows.Forms.PictureBox()
        Me.pLabel1 = New System.Windows.Forms.Label()
        Me.pLabel2 = New System.Windows.Forms.Label()
        Me.pLabel3 = New System.Windows.Forms.Label()
        Me.pLabel4 = New System.Windows.Forms.Label()
        Me.pLabel5 = New System.Windows.Forms.Label()
        Me.pLabel6 = New System.Windows.Forms.Label()
        Me.pLabel7 = New System.Windows.Forms.Label()
        Me.pLabel8 = New System.Windows.Forms.Label()
        Me.statusLabel = New SolviRa.custom_RichTextBox()
        Me.usernameTextBox = New SolviRa.custom_RichTextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.accImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.featurePanel.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.collectionPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.settingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.searchButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Custom_Panel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.npPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.npPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Custom_Panel2.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.ucPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Custom_Panel3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.pPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1276, 759)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(23, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1230, 31)
        Me.Panel4.TabIndex = 1
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 183.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.dateTimeTextBox, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Custom_RichTextBox1, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.todayHighLabel, 4, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1230, 31)
        Me.TableLayoutPanel6.TabIndex = 49
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Custom_Panel1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Custom_Panel2, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Custom_Panel3, 4, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(23, 167)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 5
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.33018!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.87879!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1230, 521)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(377, 30)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "BOX OFFICE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(849, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(378, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "TRENDING"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(426, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(377, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "COMING SOON"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(23, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1230, 121)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 163.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1230, 121)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(808, 115)
        Me.Panel3.TabIndex = 41
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo_icon
        Me.PictureBox2.Location = New System.Drawing.Point(-14, -12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(218, 92)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.statusLabel)
        Me.Panel2.Controls.Add(Me.usernameTextBox)
        Me.Panel2.Controls.Add(Me.accImagePictureBox)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Panel2.Location = New System.Drawing.Point(817, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(410, 115)
        Me.Panel2.TabIndex = 40
        '
        'accImagePictureBox
        '
        Me.accImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.accImagePictureBox.Image = My.Resources.Resources.No_User_icon
        Me.accImagePictureBox.Location = New System.Drawing.Point(351, 19)
        Me.accImagePictureBox.Name = "accImagePictureBox"
        Me.accImagePictureBox.Size = New System.Drawing.Size(46, 39)
        Me.accImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.accImagePictureBox.TabIndex = 43
        Me.accImagePictureBox.TabStop = False
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(1259, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Size = New System.Drawing.Size(14, 21)
        Me.closeLabel.TabIndex = 3
        Me.closeLabel.Text = "X"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PictureBox1.Location = New System.Drawing.Point(1259, 673)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99937!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00063!))
        Me.TableLayoutPanel2.Controls.Add(Me.featurePanel, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 694)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1270, 62)
        Me.TableLayoutPanel2.TabIndex = 66
        '
        'featurePanel
        '
        Me.featurePanel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.featurePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TableLayoutPanel2.SetColumnSpan(Me.featurePanel, 5)
        Me.featurePanel.Controls.Add(Me.TableLayoutPanel9)
        Me.featurePanel.Location = New System.Drawing.Point(37, 4)
        Me.featurePanel.Name = "featurePanel"
        Me.featurePanel.Size = New System.Drawing.Size(1196, 54)
        Me.featurePanel.TabIndex = 63
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 7
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.collectionPictureBox, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.settingPictureBox, 5, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.searchButton, 3, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(1196, 54)
        Me.TableLayoutPanel9.TabIndex = 63
        '
        'collectionPictureBox
        '
        Me.collectionPictureBox.Image = My.Resources.Resources.Browse_icon
        Me.collectionPictureBox.Location = New System.Drawing.Point(25, 12)
        Me.collectionPictureBox.Name = "collectionPictureBox"
        Me.collectionPictureBox.Size = New System.Drawing.Size(30, 30)
        Me.collectionPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.collectionPictureBox.TabIndex = 62
        Me.collectionPictureBox.TabStop = False
        '
        'settingPictureBox
        '
        Me.settingPictureBox.Image = My.Resources.Resources.Settings_Icon
        Me.settingPictureBox.Location = New System.Drawing.Point(1148, 12)
        Me.settingPictureBox.Name = "settingPictureBox"
        Me.settingPictureBox.Size = New System.Drawing.Size(30, 30)
        Me.settingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.settingPictureBox.TabIndex = 1
        Me.settingPictureBox.TabStop = False
        Me.settingPictureBox.Visible = True
        '
        'searchButton
        '
        Me.searchButton.Image = My.Resources.Resources.Search_Icon
        Me.searchButton.Location = New System.Drawing.Point(78, 12)
        Me.searchButton.Name = "searchButton"
        Me.searchButton.Size = New System.Drawing.Size(30, 30)
        Me.searchButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchButton.TabIndex = 61
        Me.searchButton.TabStop = False
        '
        'accImageOpenFileDialog
        '
        '
        'dateTimeTextBox
        '
        Me.dateTimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dateTimeTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dateTimeTextBox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateTimeTextBox.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.dateTimeTextBox.Location = New System.Drawing.Point(467, 3)
        Me.dateTimeTextBox.Name = "dateTimeTextBox"
        Me.dateTimeTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dateTimeTextBox.Size = New System.Drawing.Size(177, 25)
        Me.dateTimeTextBox.TabIndex = 48
        Me.dateTimeTextBox.Text = "Date and time"
        '
        'Custom_RichTextBox1
        '
        Me.Custom_RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Custom_RichTextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_RichTextBox1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Custom_RichTextBox1.Location = New System.Drawing.Point(658, 3)
        Me.Custom_RichTextBox1.Name = "Custom_RichTextBox1"
        Me.Custom_RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Custom_RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Custom_RichTextBox1.Size = New System.Drawing.Size(104, 25)
        Me.Custom_RichTextBox1.TabIndex = 50
        Me.Custom_RichTextBox1.Text = "Todays High :"
        '
        'todayHighLabel
        '
        Me.todayHighLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.todayHighLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.todayHighLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.todayHighLabel.Location = New System.Drawing.Point(768, 3)
        Me.todayHighLabel.Name = "todayHighLabel"
        Me.todayHighLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.todayHighLabel.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.todayHighLabel.Size = New System.Drawing.Size(110, 25)
        Me.todayHighLabel.TabIndex = 49
        Me.todayHighLabel.Text = "00"
        '
        'Custom_Panel1
        '
        Me.Custom_Panel1.Controls.Add(Me.TableLayoutPanel4)
        Me.Custom_Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel1.LetNetPaint = True
        Me.Custom_Panel1.Location = New System.Drawing.Point(3, 33)
        Me.Custom_Panel1.Name = "Custom_Panel1"
        Me.TableLayoutPanel5.SetRowSpan(Me.Custom_Panel1, 2)
        Me.Custom_Panel1.Size = New System.Drawing.Size(377, 373)
        Me.Custom_Panel1.TabIndex = 67
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 9
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel8, 7, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel7, 5, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel6, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel5, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel4, 7, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel3, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel2, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.npLabel1, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox8, 7, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox7, 5, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox6, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox5, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox4, 7, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox3, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox2, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.npPictureBox1, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.79739!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.96098!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.79739!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.44425!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(377, 373)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'npLabel8
        '
        Me.npLabel8.AutoSize = True
        Me.npLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel8.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel8.Location = New System.Drawing.Point(278, 315)
        Me.npLabel8.Name = "npLabel8"
        Me.npLabel8.Size = New System.Drawing.Size(79, 51)
        Me.npLabel8.TabIndex = 15
        Me.npLabel8.Text = "Unknown"
        Me.npLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel7
        '
        Me.npLabel7.AutoSize = True
        Me.npLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel7.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel7.Location = New System.Drawing.Point(188, 315)
        Me.npLabel7.Name = "npLabel7"
        Me.npLabel7.Size = New System.Drawing.Size(79, 51)
        Me.npLabel7.TabIndex = 14
        Me.npLabel7.Text = "Unknown"
        Me.npLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel6
        '
        Me.npLabel6.AutoSize = True
        Me.npLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel6.Location = New System.Drawing.Point(98, 315)
        Me.npLabel6.Name = "npLabel6"
        Me.npLabel6.Size = New System.Drawing.Size(79, 51)
        Me.npLabel6.TabIndex = 13
        Me.npLabel6.Text = "Unknown"
        Me.npLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel5
        '
        Me.npLabel5.AutoSize = True
        Me.npLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel5.Location = New System.Drawing.Point(8, 315)
        Me.npLabel5.Name = "npLabel5"
        Me.npLabel5.Size = New System.Drawing.Size(79, 51)
        Me.npLabel5.TabIndex = 12
        Me.npLabel5.Text = "Unknown"
        Me.npLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel4
        '
        Me.npLabel4.AutoSize = True
        Me.npLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel4.Location = New System.Drawing.Point(278, 133)
        Me.npLabel4.Name = "npLabel4"
        Me.npLabel4.Size = New System.Drawing.Size(79, 49)
        Me.npLabel4.TabIndex = 11
        Me.npLabel4.Text = "Unknown"
        Me.npLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel3
        '
        Me.npLabel3.AutoSize = True
        Me.npLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel3.Location = New System.Drawing.Point(188, 133)
        Me.npLabel3.Name = "npLabel3"
        Me.npLabel3.Size = New System.Drawing.Size(79, 49)
        Me.npLabel3.TabIndex = 10
        Me.npLabel3.Text = "Unknown"
        Me.npLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel2
        '
        Me.npLabel2.AutoSize = True
        Me.npLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel2.Location = New System.Drawing.Point(98, 133)
        Me.npLabel2.Name = "npLabel2"
        Me.npLabel2.Size = New System.Drawing.Size(79, 49)
        Me.npLabel2.TabIndex = 9
        Me.npLabel2.Text = "Unknown"
        Me.npLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npLabel1
        '
        Me.npLabel1.AutoSize = True
        Me.npLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npLabel1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.npLabel1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.npLabel1.Location = New System.Drawing.Point(8, 133)
        Me.npLabel1.Name = "npLabel1"
        Me.npLabel1.Size = New System.Drawing.Size(79, 49)
        Me.npLabel1.TabIndex = 8
        Me.npLabel1.Text = "Unknown"
        Me.npLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'npPictureBox8
        '
        Me.npPictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox8.Location = New System.Drawing.Point(278, 190)
        Me.npPictureBox8.Name = "npPictureBox8"
        Me.npPictureBox8.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox8.TabIndex = 7
        Me.npPictureBox8.TabStop = False
        '
        'npPictureBox7
        '
        Me.npPictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox7.Location = New System.Drawing.Point(188, 190)
        Me.npPictureBox7.Name = "npPictureBox7"
        Me.npPictureBox7.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox7.TabIndex = 6
        Me.npPictureBox7.TabStop = False
        '
        'npPictureBox6
        '
        Me.npPictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox6.Location = New System.Drawing.Point(98, 190)
        Me.npPictureBox6.Name = "npPictureBox6"
        Me.npPictureBox6.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox6.TabIndex = 5
        Me.npPictureBox6.TabStop = False
        '
        'npPictureBox5
        '
        Me.npPictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox5.Location = New System.Drawing.Point(8, 190)
        Me.npPictureBox5.Name = "npPictureBox5"
        Me.npPictureBox5.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox5.TabIndex = 4
        Me.npPictureBox5.TabStop = False
        '
        'npPictureBox4
        '
        Me.npPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox4.Location = New System.Drawing.Point(278, 8)
        Me.npPictureBox4.Name = "npPictureBox4"
        Me.npPictureBox4.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox4.TabIndex = 3
        Me.npPictureBox4.TabStop = False
        '
        'npPictureBox3
        '
        Me.npPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox3.Location = New System.Drawing.Point(188, 8)
        Me.npPictureBox3.Name = "npPictureBox3"
        Me.npPictureBox3.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox3.TabIndex = 2
        Me.npPictureBox3.TabStop = False
        '
        'npPictureBox2
        '
        Me.npPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox2.Location = New System.Drawing.Point(98, 8)
        Me.npPictureBox2.Name = "npPictureBox2"
        Me.npPictureBox2.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox2.TabIndex = 1
        Me.npPictureBox2.TabStop = False
        '
        'npPictureBox1
        '
        Me.npPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.npPictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.npPictureBox1.Name = "npPictureBox1"
        Me.npPictureBox1.Size = New System.Drawing.Size(79, 122)
        Me.npPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.npPictureBox1.TabIndex = 0
        Me.npPictureBox1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 1)
        Me.Panel6.TabIndex = 16
        '
        'Custom_Panel2
        '
        Me.Custom_Panel2.Controls.Add(Me.TableLayoutPanel7)
        Me.Custom_Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel2.LetNetPaint = True
        Me.Custom_Panel2.Location = New System.Drawing.Point(426, 33)
        Me.Custom_Panel2.Name = "Custom_Panel2"
        Me.TableLayoutPanel5.SetRowSpan(Me.Custom_Panel2, 2)
        Me.Custom_Panel2.Size = New System.Drawing.Size(377, 373)
        Me.Custom_Panel2.TabIndex = 68
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 9
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox1, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox2, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox3, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox4, 7, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox5, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox6, 3, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox7, 5, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ucPictureBox8, 7, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel1, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel2, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel3, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel4, 7, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel5, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel6, 3, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel7, 5, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.ucLabel8, 7, 5)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 7
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.21127!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.78873!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.21127!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.78873!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(377, 373)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'ucPictureBox1
        '
        Me.ucPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.ucPictureBox1.Name = "ucPictureBox1"
        Me.ucPictureBox1.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox1.TabIndex = 0
        Me.ucPictureBox1.TabStop = False
        '
        'ucPictureBox2
        '
        Me.ucPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox2.Location = New System.Drawing.Point(99, 8)
        Me.ucPictureBox2.Name = "ucPictureBox2"
        Me.ucPictureBox2.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox2.TabIndex = 1
        Me.ucPictureBox2.TabStop = False
        '
        'ucPictureBox3
        '
        Me.ucPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox3.Location = New System.Drawing.Point(190, 8)
        Me.ucPictureBox3.Name = "ucPictureBox3"
        Me.ucPictureBox3.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox3.TabIndex = 2
        Me.ucPictureBox3.TabStop = False
        '
        'ucPictureBox4
        '
        Me.ucPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox4.Location = New System.Drawing.Point(281, 8)
        Me.ucPictureBox4.Name = "ucPictureBox4"
        Me.ucPictureBox4.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox4.TabIndex = 3
        Me.ucPictureBox4.TabStop = False
        '
        'ucPictureBox5
        '
        Me.ucPictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox5.Location = New System.Drawing.Point(8, 191)
        Me.ucPictureBox5.Name = "ucPictureBox5"
        Me.ucPictureBox5.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox5.TabIndex = 4
        Me.ucPictureBox5.TabStop = False
        '
        'ucPictureBox6
        '
        Me.ucPictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox6.Location = New System.Drawing.Point(99, 191)
        Me.ucPictureBox6.Name = "ucPictureBox6"
        Me.ucPictureBox6.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox6.TabIndex = 5
        Me.ucPictureBox6.TabStop = False
        '
        'ucPictureBox7
        '
        Me.ucPictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox7.Location = New System.Drawing.Point(190, 191)
        Me.ucPictureBox7.Name = "ucPictureBox7"
        Me.ucPictureBox7.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox7.TabIndex = 6
        Me.ucPictureBox7.TabStop = False
        '
        'ucPictureBox8
        '
        Me.ucPictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucPictureBox8.Location = New System.Drawing.Point(281, 191)
        Me.ucPictureBox8.Name = "ucPictureBox8"
        Me.ucPictureBox8.Size = New System.Drawing.Size(80, 120)
        Me.ucPictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ucPictureBox8.TabIndex = 7
        Me.ucPictureBox8.TabStop = False
        '
        'ucLabel1
        '
        Me.ucLabel1.AutoSize = True
        Me.ucLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel1.Location = New System.Drawing.Point(8, 131)
        Me.ucLabel1.Name = "ucLabel1"
        Me.ucLabel1.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel1.TabIndex = 8
        Me.ucLabel1.Text = "Unknown"
        Me.ucLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel2
        '
        Me.ucLabel2.AutoSize = True
        Me.ucLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel2.Location = New System.Drawing.Point(99, 131)
        Me.ucLabel2.Name = "ucLabel2"
        Me.ucLabel2.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel2.TabIndex = 9
        Me.ucLabel2.Text = "Unknown"
        Me.ucLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel3
        '
        Me.ucLabel3.AutoSize = True
        Me.ucLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel3.Location = New System.Drawing.Point(190, 131)
        Me.ucLabel3.Name = "ucLabel3"
        Me.ucLabel3.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel3.TabIndex = 10
        Me.ucLabel3.Text = "Unknown"
        Me.ucLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel4
        '
        Me.ucLabel4.AutoSize = True
        Me.ucLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel4.Location = New System.Drawing.Point(281, 131)
        Me.ucLabel4.Name = "ucLabel4"
        Me.ucLabel4.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel4.TabIndex = 11
        Me.ucLabel4.Text = "Unknown"
        Me.ucLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel5
        '
        Me.ucLabel5.AutoSize = True
        Me.ucLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel5.Location = New System.Drawing.Point(8, 314)
        Me.ucLabel5.Name = "ucLabel5"
        Me.ucLabel5.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel5.TabIndex = 12
        Me.ucLabel5.Text = "Unknown"
        Me.ucLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel6
        '
        Me.ucLabel6.AutoSize = True
        Me.ucLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel6.Location = New System.Drawing.Point(99, 314)
        Me.ucLabel6.Name = "ucLabel6"
        Me.ucLabel6.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel6.TabIndex = 13
        Me.ucLabel6.Text = "Unknown"
        Me.ucLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel7
        '
        Me.ucLabel7.AutoSize = True
        Me.ucLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel7.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel7.Location = New System.Drawing.Point(190, 314)
        Me.ucLabel7.Name = "ucLabel7"
        Me.ucLabel7.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel7.TabIndex = 14
        Me.ucLabel7.Text = "Unknown"
        Me.ucLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ucLabel8
        '
        Me.ucLabel8.AutoSize = True
        Me.ucLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucLabel8.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ucLabel8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ucLabel8.Location = New System.Drawing.Point(281, 314)
        Me.ucLabel8.Name = "ucLabel8"
        Me.ucLabel8.Size = New System.Drawing.Size(80, 52)
        Me.ucLabel8.TabIndex = 15
        Me.ucLabel8.Text = "Unknown"
        Me.ucLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Custom_Panel3
        '
        Me.Custom_Panel3.Controls.Add(Me.TableLayoutPanel8)
        Me.Custom_Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Custom_Panel3.LetNetPaint = True
        Me.Custom_Panel3.Location = New System.Drawing.Point(849, 33)
        Me.Custom_Panel3.Name = "Custom_Panel3"
        Me.TableLayoutPanel5.SetRowSpan(Me.Custom_Panel3, 2)
        Me.Custom_Panel3.Size = New System.Drawing.Size(378, 373)
        Me.Custom_Panel3.TabIndex = 69
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 9
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox1, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox2, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox3, 5, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox4, 7, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox5, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox6, 3, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox7, 5, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.pPictureBox8, 7, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel1, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel2, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel3, 5, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel4, 7, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel5, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel6, 3, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel7, 5, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.pLabel8, 7, 5)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 7
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.21127!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.78873!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.21127!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.78873!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(378, 373)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'pPictureBox1
        '
        Me.pPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.pPictureBox1.Name = "pPictureBox1"
        Me.pPictureBox1.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox1.TabIndex = 0
        Me.pPictureBox1.TabStop = False
        '
        'pPictureBox2
        '
        Me.pPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox2.Location = New System.Drawing.Point(99, 8)
        Me.pPictureBox2.Name = "pPictureBox2"
        Me.pPictureBox2.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox2.TabIndex = 1
        Me.pPictureBox2.TabStop = False
        '
        'pPictureBox3
        '
        Me.pPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox3.Location = New System.Drawing.Point(190, 8)
        Me.pPictureBox3.Name = "pPictureBox3"
        Me.pPictureBox3.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox3.TabIndex = 2
        Me.pPictureBox3.TabStop = False
        '
        'pPictureBox4
        '
        Me.pPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox4.Location = New System.Drawing.Point(281, 8)
        Me.pPictureBox4.Name = "pPictureBox4"
        Me.pPictureBox4.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox4.TabIndex = 3
        Me.pPictureBox4.TabStop = False
        '
        'pPictureBox5
        '
        Me.pPictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox5.Location = New System.Drawing.Point(8, 191)
        Me.pPictureBox5.Name = "pPictureBox5"
        Me.pPictureBox5.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox5.TabIndex = 4
        Me.pPictureBox5.TabStop = False
        '
        'pPictureBox6
        '
        Me.pPictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox6.Location = New System.Drawing.Point(99, 191)
        Me.pPictureBox6.Name = "pPictureBox6"
        Me.pPictureBox6.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox6.TabIndex = 5
        Me.pPictureBox6.TabStop = False
        '
        'pPictureBox7
        '
        Me.pPictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox7.Location = New System.Drawing.Point(190, 191)
        Me.pPictureBox7.Name = "pPictureBox7"
        Me.pPictureBox7.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox7.TabIndex = 6
        Me.pPictureBox7.TabStop = False
        '
        'pPictureBox8
        '
        Me.pPictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pPictureBox8.Location = New System.Drawing.Point(281, 191)
        Me.pPictureBox8.Name = "pPictureBox8"
        Me.pPictureBox8.Size = New System.Drawing.Size(80, 120)
        Me.pPictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPictureBox8.TabIndex = 7
        Me.pPictureBox8.TabStop = False
        '
        'pLabel1
        '
        Me.pLabel1.AutoSize = True
        Me.pLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel1.Location = New System.Drawing.Point(8, 131)
        Me.pLabel1.Name = "pLabel1"
        Me.pLabel1.Size = New System.Drawing.Size(80, 52)
        Me.pLabel1.TabIndex = 8
        Me.pLabel1.Text = "Unknown"
        Me.pLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel2
        '
        Me.pLabel2.AutoSize = True
        Me.pLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel2.Location = New System.Drawing.Point(99, 131)
        Me.pLabel2.Name = "pLabel2"
        Me.pLabel2.Size = New System.Drawing.Size(80, 52)
        Me.pLabel2.TabIndex = 9
        Me.pLabel2.Text = "Unknown"
        Me.pLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel3
        '
        Me.pLabel3.AutoSize = True
        Me.pLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel3.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel3.Location = New System.Drawing.Point(190, 131)
        Me.pLabel3.Name = "pLabel3"
        Me.pLabel3.Size = New System.Drawing.Size(80, 52)
        Me.pLabel3.TabIndex = 10
        Me.pLabel3.Text = "Unknown"
        Me.pLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel4
        '
        Me.pLabel4.AutoSize = True
        Me.pLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel4.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel4.Location = New System.Drawing.Point(281, 131)
        Me.pLabel4.Name = "pLabel4"
        Me.pLabel4.Size = New System.Drawing.Size(80, 52)
        Me.pLabel4.TabIndex = 11
        Me.pLabel4.Text = "Unknown"
        Me.pLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel5
        '
        Me.pLabel5.AutoSize = True
        Me.pLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel5.Location = New System.Drawing.Point(8, 314)
        Me.pLabel5.Name = "pLabel5"
        Me.pLabel5.Size = New System.Drawing.Size(80, 52)
        Me.pLabel5.TabIndex = 12
        Me.pLabel5.Text = "Unknown"
        Me.pLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel6
        '
        Me.pLabel6.AutoSize = True
        Me.pLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel6.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel6.Location = New System.Drawing.Point(99, 314)
        Me.pLabel6.Name = "pLabel6"
        Me.pLabel6.Size = New System.Drawing.Size(80, 52)
        Me.pLabel6.TabIndex = 13
        Me.pLabel6.Text = "Unknown"
        Me.pLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel7
        '
        Me.pLabel7.AutoSize = True
        Me.pLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel7.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel7.Location = New System.Drawing.Point(190, 314)
        Me.pLabel7.Name = "pLabel7"
        Me.pLabel7.Size = New System.Drawing.Size(80, 52)
        Me.pLabel7.TabIndex = 14
        Me.pLabel7.Text = "Unknown"
        Me.pLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pLabel8
        '
        Me.pLabel8.AutoSize = True
        Me.pLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pLabel8.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.pLabel8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.pLabel8.Location = New System.Drawing.Point(281, 314)
        Me.pLabel8.Name = "pLabel8"
        Me.pLabel8.Size = New System.Drawing.Size(80, 52)
        Me.pLabel8.TabIndex = 15
        Me.pLabel8.Text = "Unknown"
        Me.pLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'statusLabel
        '
        Me.statusLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.statusLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.statusLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.statusLabel.Location = New System.Drawing.Point(235, 44)
        Me.statusLabel.Name = "statusLabel"
        Me.statusLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.statusLabel.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.statusLabel.Size = New System.Drawing.Size(103, 16)
        Me.statusLabel.TabIndex = 50
        Me.statusLabel.Text = "Online"
        '
        'usernameTextBox
        '
        Me.usernameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.usernameTextBox.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.usernameTextBox.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.usernameTextBox.Location = New System.Drawing.Point(145, 19)
        Me.usernameTextBox.Name = "usernameTextBox"
        Me.usernameTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.usernameTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.usernameTextBox.Size = New System.Drawing.Size(193, 19)
        Me.usernameTextBox.TabIndex = 0
        Me.usernameTextBox.Text = "Unknown"
        '
        'Homepage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Homepage_Background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1276, 759)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Homepage"
        Me.Text = "Homepage"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.accImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.featurePanel.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.collectionPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.settingPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.searchButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Custom_Panel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.npPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.npPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Custom_Panel2.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.ucPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Custom_Panel3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.pPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents searchButton As System.Windows.Forms.PictureBox
    Friend WithEvents collectionPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Custom_Panel1 As SolviRa.custom_Panel
    Friend WithEvents Custom_Panel2 As SolviRa.custom_Panel
    Friend WithEvents Custom_Panel3 As SolviRa.custom_Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents npPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents npPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents npLabel1 As System.Windows.Forms.Label
    Friend WithEvents npLabel2 As System.Windows.Forms.Label
    Friend WithEvents npLabel3 As System.Windows.Forms.Label
    Friend WithEvents npLabel4 As System.Windows.Forms.Label
    Friend WithEvents npLabel5 As System.Windows.Forms.Label
    Friend WithEvents npLabel6 As System.Windows.Forms.Label
    Friend WithEvents npLabel7 As System.Windows.Forms.Label
    Friend WithEvents npLabel8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ucPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ucPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ucLabel1 As System.Windows.Forms.Label
    Friend WithEvents ucLabel2 As System.Windows.Forms.Label
    Friend WithEvents ucLabel3 As System.Windows.Forms.Label
    Friend WithEvents ucLabel4 As System.Windows.Forms.Label
    Friend WithEvents ucLabel5 As System.Windows.Forms.Label
    Friend WithEvents ucLabel6 As System.Windows.Forms.Label
    Friend WithEvents ucLabel7 As System.Windows.Forms.Label
    Friend WithEvents ucLabel8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents pPictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents pLabel1 As System.Windows.Forms.Label
    Friend WithEvents pLabel2 As System.Windows.Forms.Label
    Friend WithEvents pLabel3 As System.Windows.Forms.Label
    Friend WithEvents pLabel4 As System.Windows.Forms.Label
    Friend WithEvents pLabel5 As System.Windows.Forms.Label
    Friend WithEvents pLabel6 As System.Windows.Forms.Label
    Friend WithEvents pLabel7 As System.Windows.Forms.Label
    Friend WithEvents pLabel8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents settingPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents accImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents accImageOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents usernameTextBox As SolviRa.custom_RichTextBox
    Friend WithEvents dateTimeTextBox As SolviRa.custom_RichTextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents featurePanel As System.Windows.Forms.Panel
    Friend WithEvents statusLabel As SolviRa.custom_RichTextBox
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents todayHighLabel As SolviRa.custom_RichTextBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Custom_RichTextBox1 As SolviRa.custom_RichTextBox
End Class
