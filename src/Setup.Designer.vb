<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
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
        Me.titleLabel = New System.Windows.Forms.Label()
        Me.folderLabel = New System.Windows.Forms.Label()
        Me.browseLabel = New System.Windows.Forms.Label()
        Me.closeLabel = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'titleLabel
        '
        Me.titleLabel.AutoSize = True
        Me.titleLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.titleLabel.Location = New System.Drawing.Point(20, 20)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Text = "Movie collection folder"
        '
        'folderLabel
        '
        Me.folderLabel.AutoSize = True
        Me.folderLabel.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.folderLabel.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.folderLabel.Location = New System.Drawing.Point(20, 60)
        Me.folderLabel.Name = "folderLabel"
        Me.folderLabel.Text = "No folder chosen"
        '
        'browseLabel
        '
        Me.browseLabel.AutoSize = True
        Me.browseLabel.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browseLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.browseLabel.Location = New System.Drawing.Point(20, 100)
        Me.browseLabel.Name = "browseLabel"
        Me.browseLabel.Text = "Choose folder..."
        '
        'closeLabel
        '
        Me.closeLabel.AutoSize = True
        Me.closeLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.closeLabel.Location = New System.Drawing.Point(470, 5)
        Me.closeLabel.Name = "closeLabel"
        Me.closeLabel.Text = "X"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Choose the folder that holds your movies"
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 150)
        Me.Controls.Add(Me.titleLabel)
        Me.Controls.Add(Me.folderLabel)
        Me.Controls.Add(Me.browseLabel)
        Me.Controls.Add(Me.closeLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents folderLabel As System.Windows.Forms.Label
    Friend WithEvents browseLabel As System.Windows.Forms.Label
    Friend WithEvents closeLabel As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
