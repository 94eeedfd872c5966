' Partial form class that shows a film's backdrop as the background of a details panel and runs
' the page's icon buttons. fetchBackdrop keeps a JPEG cache in a Backdrops folder under the
' working directory, named after the cleaned film name. It downloads a file only when that name is
' missing, then loads whatever file is there into movieDetailsPanel. Each icon button switches to
' a hand cursor and a blue icon on hover and restores both on leave. Clicks open modal dialogs,
' launch the homepage URL, or clear Homepage.movieLocation, show Homepage and close this form.
Partial Public Class Movie_Details
    Inherits System.Windows.Forms.Form

    Public api As Object

    ''' <summary>
    ''' Both parameters have no declared type, so they are Object. movieName goes through
    ''' removeSpecialCharacters to build the file name, and backdropPath is joined onto each size
    ''' URL.
    ''' </summary>
    Private Sub fetchBackdrop(movieName, backdropPath)
        ' The path is built from the current working directory, not the executable's folder, so a
        ' different working directory gives a separate cache.
        Dim backdropFolder As String = IO.Directory.GetCurrentDirectory() & "\Movie Contents\Backdrops\"

        If IO.File.Exists(backdropFolder) = True Then
        Else
            ' CreateDirectory does nothing when the folder already exists, so reaching this branch
            ' for an existing folder causes no error.
            IO.Directory.CreateDirectory(backdropFolder)
        End If

        Dim webClient As New System.Net.WebClient

        Dim gf As New General_Functions
        ' The cleaned name is the cache key, so any two films whose names clean to the same string
        ' share one backdrop file.
        Dim name = gf.removeSpecialCharacters(movieName)
        ' Whether this file exists is the only thing that decides whether to download. A new
        ' backdropPath is fetched for a film only after its file has been removed.
        Dim backdropFile As String = backdropFolder + "\" + name + ".jpg"

        If (IO.File.Exists(backdropFile)) Then
            ' The image is read from a copy in memory, so the cached file is not held open while
            ' it is shown.
            movieDetailsPanel.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(backdropFile)))
        Else
            ' The nested Catch blocks try the sizes original, w500, w342, w185, w154 and w92 in
            ' that order. If all six downloads throw, the last exception is swallowed and control
            ' still reaches the load below.
            Try
                ' backdropPath is appended as is and must start with "/", e.g. "/abc.jpg" gives
                ' ".../t/p/original/abc.jpg". Each smaller size is tried only when the previous
                ' download threw.
                Dim largeURL = "http://cf2.imgobject.com/t/p/original" + backdropPath
                ' Saves to the same file that backdropFile names, so the load below finds it.
                webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                webClient.Dispose()
            Catch ex As Exception
                Try
                    Dim largeURL = "http://cf2.imgobject.com/t/p/w500" + backdropPath
                    webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                    webClient.Dispose()
                Catch ex2 As Exception
                    Try
                        Dim largeURL = "http://cf2.imgobject.com/t/p/w342" + backdropPath
                        webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                        webClient.Dispose()
                    Catch ex3 As Exception
                        Try
                            Dim largeURL = "http://cf2.imgobject.com/t/p/w185" + backdropPath
                            webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                            webClient.Dispose()
                        Catch ex4 As Exception
                            Try
                                Dim largeURL = "http://cf2.imgobject.com/t/p/w154" + backdropPath
                                webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                                webClient.Dispose()
                            Catch ex5 As Exception
                                Try
                                    Dim largeURL = "http://cf2.imgobject.com/t/p/w92" + backdropPath
                                    webClient.DownloadFile(largeURL, backdropFolder + "\" + name + ".jpg")
                                    webClient.Dispose()
                                Catch ex6 As Exception
                                End Try
                            End Try
                        End Try
                    End Try
                End Try
            End Try
            ' The load runs whether or not a download succeeded. If the file is absent or is not a
            ' readable image, the error is swallowed and the panel keeps its current background.
            Try
                movieDetailsPanel.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(backdropFile)))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub homepagePictureBox_Click(sender As System.Object, e As System.EventArgs)
        Dim mostProfitableMovies = "http://api.rottentomatoes.com/api/public/v1.0/lists/movies/box_office.json?apikey=YOUR_API_KEY&limit=1"
        Dim popularNow = 0
    End Sub

    ''' <summary>
    ''' The hand cursor on enter and the default cursor on leave mark the poster as clickable. The
    ''' same pattern is used by every hover pair below.
    ''' </summary>
    Private Sub posterPictureBox2_MouseEnter_1(sender As System.Object, e As System.EventArgs) Handles posterPictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub posterPictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles posterPictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Homepage.movieLocation is cleared before Homepage is shown. The plain icon is set back
    ''' because the form closes while the pointer is still over the button.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Homepage.movieLocation = ""
        PictureBox2.Image = My.Resources.Home_Icon
        Homepage.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The leave handler must set the same plain icon the button normally shows, or the blue hover
    ''' icon would stay after the pointer moves away.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        PictureBox2.Image = My.Resources.Blue_Home_Icon
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        PictureBox2.Image = My.Resources.Home_Icon
    End Sub

    ''' <summary>
    ''' This does the same navigation as PictureBox2_Click but has no Handles clause and does not
    ''' reset an icon.
    ''' </summary>
    Private Sub closePictureBox_Click(sender As System.Object, e As System.EventArgs)
        Homepage.movieLocation = ""
        Homepage.Show()
        Me.Close()
    End Sub

    Private Sub backPictureBox_MouseEnter(sender As System.Object, e As System.EventArgs) Handles backPictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        backPictureBox.Image = My.Resources.Blue_Back_Icon
    End Sub

    Private Sub backPictureBox_MouseLeave(sender As System.Object, e As System.EventArgs) Handles backPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        backPictureBox.Image = My.Resources.Back_Icon
    End Sub

    Private Sub homepagePictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles homepagePictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        homepagePictureBox2.Image = My.Resources.Blue_Home_Icon
    End Sub

    Private Sub homepagePictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles homepagePictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        homepagePictureBox2.Image = My.Resources.Home_Icon
    End Sub

    Private Sub trailerPictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles trailerPictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        trailerPictureBox2.Image = My.Resources.Blue_Trailer_Icon
    End Sub

    Private Sub trailerPictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles trailerPictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        trailerPictureBox2.Image = My.Resources.Trailer_Icon
    End Sub

    Private Sub editMoviePictureBox_MouseEnter(sender As System.Object, e As System.EventArgs) Handles editMoviePictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        editMoviePictureBox.Image = My.Resources.Blue_Edit_Icon
    End Sub

    Private Sub editMoviePictureBox_MouseLeave(sender As System.Object, e As System.EventArgs) Handles editMoviePictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        editMoviePictureBox.Image = My.Resources.Edit_Icon
    End Sub

    ''' <summary>
    ''' Unlike the handler below, this has no Handles clause and sets no wait cursor. An empty
    ''' homepageURL is skipped because there would be nothing to launch.
    ''' </summary>
    Private Sub homepagePictureBox2_Click_1(sender As System.Object, e As System.EventArgs)
        If homepageURL = "" Then
        Else
            Process.Start(homepageURL)
        End If

    End Sub

    ''' <summary>
    ''' The wait cursor covers only the call to Process.Start, which opens the URL with the system's
    ''' default handler and returns once the launch has been made.
    ''' </summary>
    Private Sub homepagePictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles homepagePictureBox2.Click
        If homepageURL = "" Then
        Else
            Me.Cursor = Cursors.WaitCursor
            Process.Start(homepageURL)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the player closes, so this form keeps the wait cursor for the whole
    ''' time the dialog is open. The player is not disposed afterwards, so the next click reuses the
    ''' same default instance.
    ''' </summary>
    Private Sub trailerPictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles trailerPictureBox2.Click
        Me.Cursor = Cursors.WaitCursor
        Trailer_Player.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub editMoviePictureBox_Click(sender As System.Object, e As System.EventArgs) Handles editMoviePictureBox.Click
        ' Opened modally, so this form cannot be used until editing ends. Disposed afterwards, so
        ' the next edit starts from a new dialog rather than the last film's values.
        Edit_Movie.ShowDialog()
        Edit_Movie.Dispose()
    End Sub

    ''' <summary>
    ''' This has no Handles clause and, unlike editMoviePictureBox_Click, does not dispose
    ''' Edit_Movie after it closes.
    ''' </summary>
    Private Sub fetchPosterPictureBox_Click(sender As System.Object, e As System.EventArgs)
        Edit_Movie.ShowDialog()
    End Sub

    ''' <summary>
    ''' As with the trailer player, the wait cursor stays on this form until the modal poster
    ''' selector closes.
    ''' </summary>
    Private Sub posterViewerPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles posterViewerPictureBox.Click
        Me.Cursor = Cursors.WaitCursor
        Poster_Selector.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The backdrop selector is opened modally with the same wait-cursor bracketing, and its
    ''' instance is not disposed afterwards.
    ''' </summary>
    Private Sub backdropViewerPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles backdropViewerPictureBox.Click
        Me.Cursor = Cursors.WaitCursor
        Backdrop_Selector.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub posterViewerPictureBox_MouseEnter(sender As System.Object, e As System.EventArgs) Handles posterViewerPictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        posterViewerPictureBox.Image = My.Resources.Blue_Poster_Icon
    End Sub

    Private Sub posterViewerPictureBox_MouseLeave(sender As System.Object, e As System.EventArgs) Handles posterViewerPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        posterViewerPictureBox.Image = My.Resources.Poster_Icon
    End Sub

    ''' <summary>
    ''' The blue backdrop icon on hover is swapped back to the plain one on leave, matching the
    ''' other icon pairs.
    ''' </summary>
    Private Sub backdropViewerPictureBox_MouseEnter(sender As System.Object, e As System.EventArgs) Handles backdropViewerPictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        backdropViewerPictureBox.Image = My.Resources.Blue_Backdrop_Icon
    End Sub

    Private Sub backdropViewerPictureBox_MouseLeave(sender As System.Object, e As System.EventArgs) Handles backdropViewerPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        backdropViewerPictureBox.Image = My.Resources.Backdrop_Icon
    End Sub

End Class
