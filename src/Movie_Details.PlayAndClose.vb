Imports System.IO
Imports System.Drawing
Imports WatTmdb
Imports WMPLib
Imports AxWMPLib
Imports System.Linq
Partial Public Class Movie_Details 'This is the main movie details form it is where all the information for the movies is viewed
    Inherits System.Windows.Forms.Form

#Region "playPictureBox"
    ''' <summary>
    ''' Plays video files found in the movie's folder whose path does not contain "sample". Any
    ''' error, including an empty or missing folder location, is caught and told to the user.
    ''' </summary>
    Private Sub playPictureBox_Click(sender As Object, e As EventArgs) Handles playPictureBox.Click 'Play the currently selected movie when clicking the play button
        Cursor = Cursors.WaitCursor 'Place a wait curser on the screen
        Try
            Dim pathAndName As String()
            Dim extension As String
            ' GetFiles lists only the top folder, so videos inside subfolders are never found.
            pathAndName = Directory.GetFiles(Homepage.movieLocation) 'Get the contents of the folder
            For count As Integer = 0 To pathAndName.Count - 1 'For each of the entries
                extension = Path.GetExtension(pathAndName(count)) 'Get the extension of the file
                ' Stored before the extension check so the path is already in place when
                ' Play_Movie loads and reads it.
                moviePathPlusExt = pathAndName(count) 'Store the file's full path plus the extension
                ' The extension is lowered first, so ".MKV" and ".mkv" both match; files with any
                ' other extension are passed over.
                Select Case extension.ToLower 'Select the extension of the file
                    Case ".mkv" 'Chcek to see if the file is a .mkv file
                        ' The test covers the whole lowered path, so a folder whose name contains
                        ' "sample" causes every file in it to be skipped.
                        If moviePathPlusExt.ToLower.Contains("sample") Then 'Make sure that the file is not a sample or extra file
                            Continue For
                        End If
                        ' ShowDialog blocks here until the player window is closed, and only then
                        ' does the loop go on to the next file.
                        Play_Movie.ShowDialog() 'When it finds the movie show the Play_Movie Form
                    Case ".asf"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".asx"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".avi"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".wav"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".wax"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".wma"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".wm"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".avi"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mp2v"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mpg"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mpeg"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".m1v"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mp2"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mov"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mpg4"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                    Case ".mp4"
                        If moviePathPlusExt.ToLower.Contains("sample") Then
                            Continue For
                        End If
                        Play_Movie.ShowDialog()
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show("Sorry we are currently unable to play the movie, the file format is unsupported or the movie does not exist")
        End Try
        ' Reached after the Catch as well, so the wait cursor is always cleared.
        Cursor = Cursors.Default
    End Sub

    Private Sub playPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles playPictureBox.MouseEnter 'Change the play icon picturebox
        Cursor = Cursors.Hand
        playPictureBox.Image = My.Resources.Blue_Play_Icon
    End Sub

    Private Sub playPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles playPictureBox.MouseLeave 'Change the play icon picturebox
        Cursor = Cursors.Default
        playPictureBox.Image = My.Resources.play_Icon
    End Sub
#End Region

#Region "UpdatePictureBox"
    Private Sub UpdateMoviePictureBox_Click(sender As Object, e As EventArgs) Handles UpdateMoviePictureBox.Click
        Find_Movie.ShowDialog()
    End Sub

    Private Sub UpdateMoviePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles UpdateMoviePictureBox.MouseEnter 'Change the find movie icon picturebox
        Cursor = Cursors.Hand
        UpdateMoviePictureBox.Image = My.Resources.Blue_Update_Icon
    End Sub

    Private Sub UpdateMoviePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles UpdateMoviePictureBox.MouseLeave 'Change the find movie icon picturebox
        Cursor = Cursors.Default
        UpdateMoviePictureBox.Image = My.Resources.Update_Icon
    End Sub
#End Region

#Region "closeLabel"
    ''' <summary>
    ''' Clearing the location means a later Play click, with no new movie picked on the homepage,
    ''' throws inside its Try and does nothing.
    ''' </summary>
    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Homepage.movieLocation = ""
        Homepage.Show()
        Me.Close()
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub
#End Region

    Private Sub posterPictureBox2_Click(sender As Object, e As EventArgs) Handles posterPictureBox2.Click
        Large_Poster.ShowDialog()
    End Sub

    Private Sub certificationPictureBox_Click(sender As Object, e As EventArgs) Handles certificationPictureBox.Click
    End Sub

End Class
