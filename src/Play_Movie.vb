Imports WMPLib
Imports AxWMPLib
Public Class Play_Movie

    ''' <summary>
    ''' Reads the path from the Movie_Details default instance, so it plays whichever file that
    ''' screen stored last. Errors raised while setting the URL are reported in a message instead of
    ''' escaping the Load handler.
    ''' </summary>
    Private Sub Play_Movie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AxWindowsMediaPlayer1.URL = Movie_Details.moviePathPlusExt 'Set the URL of the player to be the select movie
            MyBase.BringToFront() 'Make sure the form is shown to the front to avoid the fact that it will hide
        Catch ex As Exception
            MessageBox.Show("Sorry we are currently unable to play the movie, the file format is unsupported or the movie does not exist")
        End Try
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Homepage.movieLocation = ""
        Me.Close()
    End Sub

    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click 'Close the form
        Homepage.movieLocation = ""
        ' Close only hides a form opened with ShowDialog and does not dispose it, so playback is
        ' stopped here first.
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Me.Close()
    End Sub
    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter 'Highlight the close button
        Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub
    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave 'Unhighlight the close button
        Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If Me.WindowState = System.Windows.Forms.FormWindowState.Maximized Then 'Toggle the form between maximized and normal
            Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Else
            Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
            ' Full screen is requested only when the window is maximized, not when it is restored.
            AxWindowsMediaPlayer1.fullScreen = True
        End If
    End Sub

    Private Sub Label1_mouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter 'Highlight the maximize button
        Me.Label1.ForeColor = SystemColors.Highlight
    End Sub
    Private Sub Label1_mouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave 'Unhighlight the maximize button
        Me.Label1.ForeColor = SystemColors.ControlDark
    End Sub
End Class
