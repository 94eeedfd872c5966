<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Poster_Selector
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
        Me.savePictureBox = New System.Windows.Forms.PictureBox()
        Me.posterPanel = New System.Windows.Forms.Panel()
        Me.noPostersPictureBox = New System.Windows.Forms.PictureBox()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.browsePictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.posterPanel.SuspendLayout()
        CType(Me.noPostersPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.browsePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 594.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.savePictureBox, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.posterPanel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.browsePictureBox, 3, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 217.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(773, 273)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'savePictureBox
        '
        Me.savePictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.savePictureBox.Location = New System.Drawing.Point(752, 51)
        Me.savePictureBox.Name = "savePictureBox"
        Me.savePictureBox.Size = New System.Drawing.Size(16, 1)
        Me.savePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.savePictureBox.TabIndex = 15
        Me.savePictureBox.TabStop = False
        '
        'posterPanel
        '
        Me.posterPanel.AutoScroll = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.posterPanel, 4)
        Me.posterPanel.Controls.Add(Me.noPostersPictureBox)
        Me.posterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.posterPanel.Location = New System.Drawing.Point(12, 51)
        Me.posterPanel.Name = "posterPanel"
        Me.posterPanel.Size = New System.Drawing.Size(758, 211)
        Me.posterPanel.TabIndex = 17
        '
        'noPostersPictureBox
        '
        Me.noPostersPictureBox.Location = New System.Drawing.Point(221, 28)
        Me.noPostersPictureBox.Name = "noPostersPictureBox"
        Me.noPostersPictureBox.Size = New System.Drawing.Size(327, 158)
        Me.noPostersPictureBox.TabIndex = 0
        Me.noPostersPictureBox.TabStop = False
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(750, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Size = New System.Drawing.Size(19, 19)
        Me.closeLabel.TabIndex = 20
        Me.closeLabel.Text = "X"
        '
        'browsePictureBox
        '
        Me.browsePictureBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.browsePictureBox.Location = New System.Drawing.Point(14, 22)
        Me.browsePictureBox.Name = "browsePictureBox"
        Me.TableLayoutPanel1.SetRowSpan(Me.browsePictureBox, 2)
        Me.browsePictureBox.Size = New System.Drawing.Size(31, 23)
        Me.browsePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.browsePictureBox.TabIndex = 19
        Me.browsePictureBox.TabStop = False
        Me.browsePictureBox.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(775, 275)
        Me.Panel1.TabIndex = 4
        '
        'Poster_Selector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(775, 275)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Poster_Selector"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poster_Selector"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.posterPanel.ResumeLayout(False)
        CType(Me.noPostersPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.browsePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents savePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents posterPanel As System.Windows.Forms.Panel
    Friend WithEvents browsePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents noPostersPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
