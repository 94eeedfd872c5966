<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Find_Movie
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
        Me.findTextBox = New System.Windows.Forms.TextBox()
        Me.searchPictureBox = New System.Windows.Forms.PictureBox()
        Me.posterPanel = New System.Windows.Forms.Panel()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.searchPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.64407!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 81.35593!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 689.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.findTextBox, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.searchPictureBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.posterPanel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.closeLabel, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 71.42857!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.57143!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(767, 312)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'findTextBox
        '
        Me.findTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.findTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.findTextBox, 2)
        Me.findTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.findTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.findTextBox.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.findTextBox.Location = New System.Drawing.Point(50, 31)
        Me.findTextBox.Multiline = True
        Me.findTextBox.Name = "findTextBox"
        Me.findTextBox.Size = New System.Drawing.Size(703, 29)
        Me.findTextBox.TabIndex = 1
        '
        'searchPictureBox
        '
        Me.searchPictureBox.Image = My.Resources.Search_Icon
        Me.searchPictureBox.Location = New System.Drawing.Point(11, 31)
        Me.searchPictureBox.Name = "searchPictureBox"
        Me.searchPictureBox.Size = New System.Drawing.Size(33, 29)
        Me.searchPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.searchPictureBox.TabIndex = 2
        Me.searchPictureBox.TabStop = False
        '
        'posterPanel
        '
        Me.posterPanel.AutoScroll = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.posterPanel, 3)
        Me.posterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.posterPanel.Location = New System.Drawing.Point(11, 74)
        Me.posterPanel.Name = "posterPanel"
        Me.posterPanel.Size = New System.Drawing.Size(742, 227)
        Me.posterPanel.TabIndex = 3
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(739, 0)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Size = New System.Drawing.Size(14, 20)
        Me.closeLabel.TabIndex = 4
        Me.closeLabel.Text = "X"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(769, 314)
        Me.Panel1.TabIndex = 1
        '
        'Find_Movie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(769, 314)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Find_Movie"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find_Movie"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.searchPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents findTextBox As System.Windows.Forms.TextBox
    Friend WithEvents searchPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents posterPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents closeLabel As System.Windows.Forms.Label
End Class
