<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backdrop_Selector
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
        Me.browsePictureBox = New System.Windows.Forms.PictureBox()
        Me.backdropPanel = New System.Windows.Forms.Panel()
        Me.noBackdropsPictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.savePictureBox = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.browsePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.backdropPanel.SuspendLayout()
        CType(Me.noBackdropsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'browsePictureBox
        '
        Me.browsePictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.browsePictureBox.Location = New System.Drawing.Point(16, 24)
        Me.browsePictureBox.Name = "browsePictureBox"
        Me.browsePictureBox.Size = New System.Drawing.Size(26, 19)
        Me.browsePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.browsePictureBox.TabIndex = 19
        Me.browsePictureBox.TabStop = False
        Me.browsePictureBox.Visible = False
        '
        'backdropPanel
        '
        Me.backdropPanel.AutoScroll = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.backdropPanel, 4)
        Me.backdropPanel.Controls.Add(Me.noBackdropsPictureBox)
        Me.backdropPanel.Controls.Add(Me.PictureBox1)
        Me.backdropPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backdropPanel.Location = New System.Drawing.Point(16, 55)
        Me.backdropPanel.Name = "backdropPanel"
        Me.backdropPanel.Size = New System.Drawing.Size(874, 211)
        Me.backdropPanel.TabIndex = 17
        '
        'noBackdropsPictureBox
        '
        Me.noBackdropsPictureBox.Location = New System.Drawing.Point(263, 12)
        Me.noBackdropsPictureBox.Name = "noBackdropsPictureBox"
        Me.noBackdropsPictureBox.Size = New System.Drawing.Size(314, 163)
        Me.noBackdropsPictureBox.TabIndex = 1
        Me.noBackdropsPictureBox.TabStop = False
        Me.noBackdropsPictureBox.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(15, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(0, 0)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'savePictureBox
        '
        Me.savePictureBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.savePictureBox.Location = New System.Drawing.Point(874, 49)
        Me.savePictureBox.Name = "savePictureBox"
        Me.savePictureBox.Size = New System.Drawing.Size(16, 1)
        Me.savePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.savePictureBox.TabIndex = 15
        Me.savePictureBox.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 786.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.savePictureBox, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.backdropPanel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.browsePictureBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 217.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(893, 277)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(874, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.TableLayoutPanel1.SetRowSpan(Me.closeLabel, 2)
        Me.closeLabel.Size = New System.Drawing.Size(16, 21)
        Me.closeLabel.TabIndex = 20
        Me.closeLabel.Text = "X"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(895, 279)
        Me.Panel1.TabIndex = 5
        '
        'Backdrop_Selector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(895, 279)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Backdrop_Selector"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backdrop_Selector"
        CType(Me.browsePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.backdropPanel.ResumeLayout(False)
        CType(Me.noBackdropsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.savePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents browsePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents backdropPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents savePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents noBackdropsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
