''' <summary>
''' Settings: the folder that holds the movie collection, kept in My.Settings.
''' </summary>
Public Class Setup

    ''' <summary>
    ''' Shows and changes the movie folder kept in My.Settings.movieFolder. On load, a non-empty
    ''' saved value is shown in folderLabel. Browsing opens the folder dialog at the saved path,
    ''' then saves and shows a newly chosen folder. Both labels share hover handlers that set the
    ''' cursor and the sender's text colour.
    ''' </summary>
    Private Sub Setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.movieFolder <> "" Then
            folderLabel.Text = My.Settings.movieFolder
        End If
    End Sub

    Private Sub browseLabel_Click(sender As Object, e As EventArgs) Handles browseLabel.Click
        FolderBrowserDialog1.SelectedPath = My.Settings.movieFolder
        ' Cancelling the dialog leaves both the saved folder and the label unchanged.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings.movieFolder = FolderBrowserDialog1.SelectedPath
            My.Settings.Save()
            folderLabel.Text = My.Settings.movieFolder
        End If
    End Sub

    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Me.Close()
    End Sub

    Private Sub label_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter, browseLabel.MouseEnter
        Cursor = Cursors.Hand
        ' sender is typed Object, so ForeColor is looked up at run time; both handled controls are
        ' labels.
        sender.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub label_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave, browseLabel.MouseLeave
        Cursor = Cursors.Default
        sender.ForeColor = SystemColors.ControlDark
    End Sub
End Class
