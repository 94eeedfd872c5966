<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Collection_Browser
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.topPanel = New System.Windows.Forms.Panel()
        Me.homePictureBox = New System.Windows.Forms.PictureBox()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.moMovie = New System.Windows.Forms.ToolTip(Me.components)
        Me.topPanel.SuspendLayout()
        CType(Me.homePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'topPanel
        '
        Me.topPanel.Controls.Add(Me.homePictureBox)
        Me.topPanel.Controls.Add(Me.closeLabel)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(1000, 50)
        '
        'homePictureBox
        '
        Me.homePictureBox.Image = Global.SolviRa.My.Resources.Resources.Home_Icon
        Me.homePictureBox.Location = New System.Drawing.Point(10, 5)
        Me.homePictureBox.Name = "homePictureBox"
        Me.homePictureBox.Size = New System.Drawing.Size(40, 40)
        Me.homePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'closeLabel
        '
        Me.closeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(970, 5)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Text = "X"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 550)
        Me.SplitContainer1.SplitterDistance = 300
        '
        'Collection_Browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.topPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Collection_Browser"
        Me.Text = "Collection Browser"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.topPanel.ResumeLayout(False)
        Me.topPanel.PerformLayout()
        CType(Me.homePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents topPanel As System.Windows.Forms.Panel
    Friend WithEvents homePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents moMovie As System.Windows.Forms.ToolTip
End Class
