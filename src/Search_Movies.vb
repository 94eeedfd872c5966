' Searches for movies by title and lays out one card per result (a poster, a title box, a year
' label and a star rating) on the lower panel of SplitContainerPanels. SearchForMovie disposes the
' previous cards and queries Homepage.api. It caches each poster as a JPEG under Movie
' Contents\Posters in the working directory and places the cards in a grid that wraps. The four
' control arrays share one index per result, and each poster's Name carries the title that
' picClicked hands to Homepage.movieName before opening Movie_Details. The search icon and the
' Enter key both run the search through PictureBox1_Click, which offers a retry when it throws;
' the remaining handlers swap hover images or return to Homepage.
Imports System.Net
Imports System.IO
Public Class Search_Movies

    ''' <summary>
    ''' The four arrays are parallel: index i holds the poster, rating, title box and year label of
    ''' the i-th result. Their starting sizes matter only before the first search, since
    ''' SearchForMovie ReDims all four to the result count.
    ''' </summary>
    Dim myPictureBoxControl(20) As PictureBox
    Dim myRatingControl(20) As StarRateControl.StarRate
    Dim myMovieNameControl(20) As TextBox
    Dim yearControl(50) As Label

    ''' <summary>
    ''' Rebuilds every card on each call. An exception from the API call itself is not caught here
    ''' and reaches the caller. An exception that escapes the inner Try blocks ends the loop, and
    ''' the cards built so far stay on screen.
    ''' </summary>
    Private Sub SearchForMovie()
        ' The results panel is shown before the empty-text check, so an empty search only reveals
        ' the current results.
        SplitContainerPanels.Panel2Collapsed = False
        SplitContainerPanels.Panel1Collapsed = True
        If searchTextBox.Text = "" Then
            Exit Sub
        End If

        Dim search As Object
        Dim searchText As String
        Dim c As Integer
        Dim controlCreatorY As Integer
        Dim controlCreatorX As Integer
        Dim resultsCounter As Integer
        Dim originalTitle As Object
        Dim releaseDate As Object
        Dim posterPath As Object
        Dim movieRating As Object
        Dim client As WebClient
        Dim generalFunctions As General_Functions
        Dim a As Integer
        Dim dir As String
        Try
            ' Skipped on the first search, while the arrays hold only Nothing. Disposing a control
            ' also removes it from Panel2, which is how the old cards disappear. A failure in one
            ' card skips the rest of that card only.
            If myPictureBoxControl(0) IsNot Nothing Then
                For c = 0 To myPictureBoxControl.Length - 1
                    If myPictureBoxControl(c) IsNot Nothing Then
                        Try
                            myPictureBoxControl(c).Dispose()
                            myRatingControl(c).Dispose()
                            myMovieNameControl(c).Dispose()
                            yearControl(c).Dispose()
                        Catch ee As Exception

                        End Try
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        controlCreatorX = 25
        controlCreatorY = 10
        searchText = searchTextBox.Text
        ' Only page 1 of the results is used. search is late-bound, so results, title,
        ' release_date, poster_path and vote_average are resolved at run time, and a missing
        ' member throws.
        search = Homepage.api.SearchMovie(searchText, 1)

        ' With zero results the arrays become empty (upper bound -1), and the loop below does not
        ' run.
        ReDim myPictureBoxControl(search.results.Count - 1)
        ReDim myRatingControl(search.results.Count() - 1)
        ReDim myMovieNameControl(search.results.Count() - 1)
        ReDim yearControl(search.results.Count() - 1)
        Try
            For resultsCounter = 0 To search.results.Count - 1
                originalTitle = search.results(resultsCounter).title
                releaseDate = search.results(resultsCounter).release_date
                posterPath = search.results(resultsCounter).poster_path
                movieRating = search.results(resultsCounter).vote_average
                client = New WebClient
                generalFunctions = New General_Functions
                ' The cleaned title names the poster file and every control of the card. Two
                ' results with the same cleaned title therefore share one cached poster.
                originalTitle = generalFunctions.removeSpecialCharacters(originalTitle)
                dir = Directory.GetCurrentDirectory + "\Movie Contents\Posters\"
                If (System.IO.Directory.Exists(dir)) Then
                Else
                    System.IO.Directory.CreateDirectory(dir)
                End If
                ' a is not used in the body, and both branches end in Exit For, so a card is
                ' normally built on the first pass. A later pass happens only when an exception in
                ' the download branch skips its Exit For.
                For a = Homepage.sizes.images.poster_sizes.Count - 1 To 0 Step -1
                    ' A poster already in the cache is shown without a download; otherwise the
                    ' Else branch fetches it first.
                    If File.Exists(dir & "\" & originalTitle & ".jpg") Then
                        myPictureBoxControl(resultsCounter) = New PictureBox
                        myMovieNameControl(resultsCounter) = New TextBox
                        myRatingControl(resultsCounter) = New StarRateControl.StarRate
                        yearControl(resultsCounter) = New Label
                        myPictureBoxControl(resultsCounter).Size = New Drawing.Size(77, 110)
                        ' picClicked reads this Name as the movie to open.
                        myPictureBoxControl(resultsCounter).Name = originalTitle
                        myPictureBoxControl(resultsCounter).BorderStyle = BorderStyle.FixedSingle
                        myPictureBoxControl(resultsCounter).Location = New Point(controlCreatorX, controlCreatorY)
                        myPictureBoxControl(resultsCounter).SizeMode = PictureBoxSizeMode.StretchImage
                        Try
                            Dim posterFile As Object = dir & originalTitle & ".jpg"
                            ' A missing or unreadable file leaves the PictureBox empty, but the
                            ' card is still added.
                            Using posterStream = New FileStream(posterFile, FileMode.Open, FileAccess.Read)
                                myPictureBoxControl(resultsCounter).Image = System.Drawing.Image.FromStream(posterStream)
                            End Using
                        Catch ex As Exception

                        End Try

                        myMovieNameControl(resultsCounter).Text = originalTitle
                        myMovieNameControl(resultsCounter).Name = originalTitle
                        myMovieNameControl(resultsCounter).BackColor = Color.FromArgb(10, 10, 10)
                        myMovieNameControl(resultsCounter).ForeColor = SystemColors.ControlDark
                        myMovieNameControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY)
                        myMovieNameControl(resultsCounter).Multiline = True
                        myMovieNameControl(resultsCounter).BorderStyle = BorderStyle.None
                        myMovieNameControl(resultsCounter).Width = 200
                        myMovieNameControl(resultsCounter).Font = New Font("Segoe UI", 11.25)
                        myMovieNameControl(resultsCounter).Height = 40
                        yearControl(resultsCounter).Name = originalTitle
                        yearControl(resultsCounter).BackColor = Color.FromArgb(10, 10, 10)
                        yearControl(resultsCounter).ForeColor = Color.SeaGreen
                        yearControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY + 65)
                        yearControl(resultsCounter).Font = New Font("Segoe UI", 11.25)
                        Try
                            ' Remove(4) keeps the first four characters, so "1999-03-31" shows as
                            ' 1999. A missing or too-short date falls back to Unknown.
                            yearControl(resultsCounter).Text = releaseDate.Remove(4)
                        Catch ex As Exception
                            yearControl(resultsCounter).Text = "Unknown"
                        End Try

                        myRatingControl(resultsCounter).Height = 10
                        myRatingControl(resultsCounter).Width = 10
                        myRatingControl(resultsCounter).StarCount = 5
                        myRatingControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY + 90)
                        myRatingControl(resultsCounter).BackColor = Color.Black
                        myRatingControl(resultsCounter).ForeColor = SystemColors.Control
                        ' vote_average is halved to fit five stars, so 7.4 becomes 3.7.
                        myRatingControl(resultsCounter).Value = movieRating / 2
                        ' Only the poster opens the details view; the title box and the labels
                        ' have no click handler.
                        AddHandler myPictureBoxControl(resultsCounter).Click, AddressOf picClicked
                        SplitContainerPanels.Panel2.Controls.Add(myPictureBoxControl(resultsCounter))
                        SplitContainerPanels.Panel2.Controls.Add(myMovieNameControl(resultsCounter))
                        SplitContainerPanels.Panel2.Controls.Add(myRatingControl(resultsCounter))
                        SplitContainerPanels.Panel2.Controls.Add(yearControl(resultsCounter))
                        Exit For
                    Else
                        Try
                            Try
                                ' The URL is built from the first listed poster size and the
                                ' result's poster_path. A failed download is swallowed, so the
                                ' card is still built, with an empty poster if no file was saved.
                                Dim posterUrl As Object = "http://cf2.imgobject.com/t/p/" + Homepage.sizes.images.poster_sizes(0) + posterPath
                                ' The download ends before the read below, so the new poster
                                ' shows at once and is cached for later searches.
                                client.DownloadFile(New Uri(posterUrl), dir + originalTitle + ".jpg")
                                client.Dispose()
                            Catch ex As Exception

                            End Try
                            ' This builds the same card as the cached branch above, so any layout
                            ' change has to be made in both places.
                            myPictureBoxControl(resultsCounter) = New PictureBox
                            myMovieNameControl(resultsCounter) = New TextBox
                            myRatingControl(resultsCounter) = New StarRateControl.StarRate
                            yearControl(resultsCounter) = New Label
                            myPictureBoxControl(resultsCounter).Size = New Drawing.Size(77, 110)
                            myPictureBoxControl(resultsCounter).Name = originalTitle
                            myPictureBoxControl(resultsCounter).BorderStyle = BorderStyle.FixedSingle
                            myPictureBoxControl(resultsCounter).Location = New Point(controlCreatorX, controlCreatorY)
                            myPictureBoxControl(resultsCounter).SizeMode = PictureBoxSizeMode.StretchImage
                            Try
                                Dim posterFile As Object = dir & originalTitle & ".jpg"
                                Using posterStream = New FileStream(posterFile, FileMode.Open, FileAccess.Read)
                                    myPictureBoxControl(resultsCounter).Image = System.Drawing.Image.FromStream(posterStream)
                                End Using
                            Catch ex As Exception

                            End Try

                            myMovieNameControl(resultsCounter).Text = originalTitle
                            myMovieNameControl(resultsCounter).Name = originalTitle
                            myMovieNameControl(resultsCounter).BackColor = Color.FromArgb(10, 10, 10)
                            myMovieNameControl(resultsCounter).ForeColor = SystemColors.ControlDark
                            myMovieNameControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY)
                            myMovieNameControl(resultsCounter).Multiline = True
                            myMovieNameControl(resultsCounter).BorderStyle = BorderStyle.None
                            myMovieNameControl(resultsCounter).Width = 200
                            myMovieNameControl(resultsCounter).Font = New Font("Segoe UI", 11.25)
                            myMovieNameControl(resultsCounter).Height = 40
                            yearControl(resultsCounter).Name = originalTitle
                            yearControl(resultsCounter).BackColor = Color.FromArgb(10, 10, 10)
                            yearControl(resultsCounter).ForeColor = Color.SeaGreen
                            yearControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY + 65)
                            yearControl(resultsCounter).Font = New Font("Segoe UI", 11.25)
                            Try
                                yearControl(resultsCounter).Text = releaseDate.Remove(4)
                            Catch ex As Exception
                                yearControl(resultsCounter).Text = "Unknown"
                            End Try

                            myRatingControl(resultsCounter).Height = 10
                            myRatingControl(resultsCounter).Width = 10
                            myRatingControl(resultsCounter).StarCount = 5
                            myRatingControl(resultsCounter).Location = New Point(controlCreatorX + 80, controlCreatorY + 90)
                            myRatingControl(resultsCounter).BackColor = Color.Black
                            myRatingControl(resultsCounter).ForeColor = SystemColors.Control
                            myRatingControl(resultsCounter).Value = movieRating / 2
                            AddHandler myPictureBoxControl(resultsCounter).Click, AddressOf picClicked
                            SplitContainerPanels.Panel2.Controls.Add(myPictureBoxControl(resultsCounter))
                            SplitContainerPanels.Panel2.Controls.Add(myMovieNameControl(resultsCounter))
                            SplitContainerPanels.Panel2.Controls.Add(myRatingControl(resultsCounter))
                            SplitContainerPanels.Panel2.Controls.Add(yearControl(resultsCounter))
                            Exit For
                        Catch ex As Exception

                        End Try
                    End If

                Next
                ' Cards are 300 pixels apart across and 180 down, and a row wraps once X reaches
                ' resultsPanel.Width - 225. For a width of 1000 the limit is 775: cards sit at X
                ' 25, 325 and 625, the next X would be 925, and it wraps to X 25 on a new row.
                controlCreatorX = controlCreatorX + 300
                If controlCreatorX >= resultsPanel.Width - 225 Then
                    controlCreatorY = controlCreatorY + 180
                    controlCreatorX = 25
                End If
            Next
        Catch ex As Exception

        End Try
        ' Not reached when the API call throws, so the typed text stays for a Retry.
        searchTextBox.Text = ""
    End Sub

    Private Sub picMouseEnter(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub picMouseLeave(sender As Object, e As MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Closing any open Movie_Details first means Show opens it again for the new movieName.
    ''' previousForm records this form as the origin. Hiding rather than closing keeps the results
    ''' here for a return.
    ''' </summary>
    Private Sub picClicked(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim picTemp As PictureBox
        picTemp = DirectCast(sender, PictureBox)
        Homepage.movieName = picTemp.Name
        Try
            Movie_Details.Close()
        Catch ex As Exception

        End Try
        Homepage.previousForm = "Search Movies"
        Homepage.hideMovieIcons = True
        Movie_Details.Show()
        Hide()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            ' The message assumes any failure here comes from the online search. Retry searches
            ' again; Abort and Ignore leave it.
            SearchForMovie()
        Catch ex As Exception
            ' Each Retry nests another call of this handler, so repeated retries add one stack
            ' level each until a search succeeds or another button is chosen.
            If MessageBox.Show("Please check your internet connect  . . ", "Could not obtain a connection", MessageBoxButtons.AbortRetryIgnore) = DialogResult.Retry Then PictureBox1_Click(sender, e)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' The hover handlers for the three icons swap between the plain and the blue images and set
    ''' the hand cursor. Each Enter has a matching Leave that restores both.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        Cursor = Cursors.Default
        PictureBox1.Image = My.Resources.Search_Icon
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        Cursor = Cursors.Hand
        PictureBox1.Image = My.Resources.Blue_Search_Icon
    End Sub

    Private Sub homePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles homePictureBox.MouseEnter
        Cursor = Cursors.Hand
        homePictureBox.Image = My.Resources.Blue_Home_Icon
    End Sub

    Private Sub homePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles homePictureBox.MouseLeave
        Cursor = Cursors.Default
        homePictureBox.Image = My.Resources.Home_Icon
    End Sub

    Private Sub backPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles backPictureBox.MouseEnter
        Cursor = Cursors.Hand
        backPictureBox.Image = My.Resources.Blue_Back_Icon
    End Sub

    Private Sub backPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles backPictureBox.MouseLeave
        Cursor = Cursors.Default
        backPictureBox.Image = My.Resources.Back_Icon
    End Sub

    Private Sub searchTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles searchTextBox.KeyDown
        ' Enter searches as the search icon does, which reports a failed search.
        If e.KeyCode = Keys.Enter Then
            PictureBox1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Any typed text is discarded on click, so the user starts each search from an empty box.
    ''' </summary>
    Private Sub searchTextBox_Click(sender As Object, e As EventArgs) Handles searchTextBox.Click
        searchTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' The form starts with only Panel2 visible, which SearchForMovie also enforces on each search.
    ''' </summary>
    Private Sub Search_Movies_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SplitContainerPanels.Panel1Collapsed = True
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so this form and its results stay for the next time it is shown.
    ''' Homepage.movieLocation is cleared before Homepage appears.
    ''' </summary>
    Private Sub closePictureBox_Click(sender As Object, e As EventArgs)
        Hide()
        Homepage.movieLocation = ""
        Homepage.Show()
    End Sub

    ''' <summary>
    ''' Unlike the close label, this closes the form, so its result cards go with it. movieLocation
    ''' is cleared as in the close label.
    ''' </summary>
    Private Sub homePictureBox_Click(sender As Object, e As EventArgs) Handles homePictureBox.Click
        Homepage.movieLocation = ""
        Homepage.Show()
        Me.Close()
    End Sub

    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Hide()
        Homepage.movieLocation = ""
        Homepage.Show()
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub

    ''' <summary>
    ''' Returns to Homepage like the home icon but leaves Homepage.movieLocation as it is.
    ''' </summary>
    Private Sub backPictureBox_Click(sender As Object, e As EventArgs) Handles backPictureBox.Click
        Homepage.Show()
        Me.Close()
    End Sub

    Private Sub searchTextBox_TextChanged(sender As Object, e As EventArgs) Handles searchTextBox.TextChanged

    End Sub
End Class
