' Shows movie search results as a horizontal row of posters with titles, and lets the user pick
' one to reopen the details screen for that film. Loading fills in the query from the details
' screen's title and runs fetchData, and the search icon runs it again. fetchData disposes the
' previous result controls and queries Homepage.api. For each result it uses a poster file already
' in the working directory's Movie Contents\Posters folder, or downloads one first. The four
' parallel control arrays share one index per result and are rebuilt on every search, and
' closeLabel_click disposes them before closing.
Imports System.IO
Imports System.Net

Public Class Find_Movie

    ''' <summary>
    ''' These are parallel arrays indexed by result number. The size of 50 only matters until the
    ''' first search, because fetchData re-dimensions all four arrays to the result count.
    ''' </summary>
    Dim myPictureBoxControl(50) As PictureBox
    ''' <summary>
    ''' A rating control is created and disposed for each result, but none is ever added to the
    ''' panel.
    ''' </summary>
    Dim myRatingControl(50) As StarRateControl.StarRate
    Dim myMovieNameControl(50) As TextBox
    Dim yearControl(50) As Label

    Private Sub Find_Movie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the title label of the default Movie_Details instance, so the query starts as the
        ' film currently shown.
        findTextBox.Text = Movie_Details.titleLabel.Text
        fetchData()
        ' Moves focus from the filled-in search box to the result panel.
        posterPanel.Focus()
    End Sub

    Private Sub fetchData()

        '################### Removing Old Controls ############################
        Try
            ' Cleanup runs only when slot 0 holds a control. After a search with no results the
            ' arrays are empty, so indexing slot 0 throws and the outer Catch skips the cleanup.
            If myPictureBoxControl(0) IsNot Nothing Then
                For i = 0 To myPictureBoxControl.Length - 1
                    If myPictureBoxControl(i) IsNot Nothing Then
                        ' Each slot has its own Try, so a failure disposing one slot does not stop
                        ' the later slots. The picture box is disposed first, so a throw there
                        ' leaves that slot's other three controls undisposed.
                        Try
                            myPictureBoxControl(i).Dispose()
                            myRatingControl(i).Dispose()
                            myMovieNameControl(i).Dispose()
                            yearControl(i).Dispose()
                        Catch ex As Exception

                        End Try
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        '############################################################################################

        Dim xPosition As Integer = 5
        ' xPosition is the x offset of the next poster and yPosition its y offset. Only xPosition
        ' advances, so results form a single row, and posterPanel's AutoScroll lets that row scroll.
        Dim yPosition As Integer = 5

        ' Digits 2 through 7 are stripped from the query, so "Saw 3" becomes "Saw " while 0, 1, 8
        ' and 9 are kept. Each Contains test reads the original text box, but each Replace works
        ' on the copy stripped so far.
        Dim searchText As String = findTextBox.Text
        If findTextBox.Text.Contains("2") Then searchText = searchText.Replace("2", "")
        If findTextBox.Text.Contains("3") Then searchText = searchText.Replace("3", "")
        If findTextBox.Text.Contains("4") Then searchText = searchText.Replace("4", "")
        If findTextBox.Text.Contains("5") Then searchText = searchText.Replace("5", "")
        If findTextBox.Text.Contains("6") Then searchText = searchText.Replace("6", "")
        If findTextBox.Text.Contains("7") Then searchText = searchText.Replace("7", "")


        Try
            ' The result is a late-bound Object, so results, title and poster_path are resolved at
            ' run time. A missing member throws into the outer Catch.
            Dim search As Object = Homepage.api.SearchMovie(searchText, 1)

            ' The arrays are resized only after the old controls were disposed above. Zero results
            ' give empty arrays, and the loop below does not run.
            ReDim myPictureBoxControl(search.results.Count - 1)
            ReDim myRatingControl(search.results.Count - 1)
            ReDim myMovieNameControl(search.results.Count - 1)
            ReDim yearControl(search.results.Count - 1)


            For i As Integer = 0 To search.results.Count - 1

                Dim title = search.results(i).title
                Dim posterPath = search.results(i).poster_path

                Dim imageWebClient As New Net.WebClient()

                Dim general As New General_Functions
                ' The cleaned title becomes both the cache file name and the picture box's Name,
                ' which poster_clicked passes on as the chosen film.
                title = general.removeSpecialCharacters(title)

                ' The path ends with a separator, so the download target below appends the title
                ' directly.
                Dim CurrentDir As String = System.IO.Directory.GetCurrentDirectory + "\Movie Contents\Posters\"
                If (Not (System.IO.Directory.Exists(CurrentDir))) Then
                    System.IO.Directory.CreateDirectory(CurrentDir)
                End If

                ' pSizes only decides whether the body runs. It is never decremented and every
                ' path ends in Exit While, so the body runs at most once per result. With an empty
                ' size list it starts at -1, no controls are made for that result, and xPosition
                ' still advances.
                Dim pSizes As Integer = Homepage.sizes.images.poster_sizes.Count - 1
                While pSizes >= 0
                    ' A poster already cached by an earlier search is shown without any download.
                    If System.IO.File.Exists(CurrentDir + "\" + title + ".jpg") Then

                        myPictureBoxControl(i) = New PictureBox()
                        myMovieNameControl(i) = New TextBox()
                        myRatingControl(i) = New StarRateControl.StarRate()
                        yearControl(i) = New Label()

                        myPictureBoxControl(i).Size = New Size(95, 133)
                        myPictureBoxControl(i).Name = title
                        myPictureBoxControl(i).BorderStyle = BorderStyle.FixedSingle
                        myPictureBoxControl(i).Location = New Point(xPosition, yPosition)
                        myPictureBoxControl(i).SizeMode = PictureBoxSizeMode.StretchImage

                        Try
                            Dim textImage = (CurrentDir + "\" + title + ".jpg")
                            Using oFileStream As New System.IO.FileStream(textImage, IO.FileMode.Open, IO.FileAccess.Read)
                                myPictureBoxControl(i).Image = Image.FromStream(oFileStream)
                            End Using
                        Catch ex As Exception

                        End Try
                        ' Every poster click goes to poster_clicked, which reads the sender's
                        ' Name.
                        AddHandler myPictureBoxControl(i).Click, AddressOf poster_clicked


                        myMovieNameControl(i).Text = title
                        myMovieNameControl(i).Name = title
                        myMovieNameControl(i).BackColor = Color.FromArgb(10, 10, 10)
                        myMovieNameControl(i).ForeColor = SystemColors.ControlDark
                        ' The poster spans y 5 to 138, so the name sits 7 pixels below it.
                        myMovieNameControl(i).Location = New Point(xPosition, 145)
                        myMovieNameControl(i).Multiline = True
                        myMovieNameControl(i).BorderStyle = BorderStyle.None
                        myMovieNameControl(i).Width = 95
                        myMovieNameControl(i).Font = New Font("Segoe UI", 8)
                        myMovieNameControl(i).Height = 40

                        posterPanel.Controls.Add(myPictureBoxControl(i))
                        posterPanel.Controls.Add(myMovieNameControl(i))
                        ' The year label is added with its default text and position.
                        posterPanel.Controls.Add(yearControl(i))

                        Exit While
                    Else
                        ' Tries sizes from the last list entry backwards and stops at the first
                        ' successful download. A failed size is swallowed and the next one is
                        ' tried.
                        For a As Integer = Homepage.sizes.images.poster_sizes.Count - 1 To 0 Step -1
                            Try
                                imageWebClient.DownloadFile(New Uri("http://cf2.imgobject.com/t/p/" + Homepage.sizes.images.poster_sizes(a) + posterPath), CurrentDir + title + ".jpg")
                                ' The client is disposed only after a successful download.
                                imageWebClient.Dispose()
                                Exit For
                            Catch ex As Exception

                            End Try
                        Next
                    End If
                    ' This is reached only from the download branch, because the cached branch
                    ' already left with Exit While. The check tells whether any size succeeded.
                    If System.IO.File.Exists(CurrentDir + "\" + title + ".jpg") Then
                        myPictureBoxControl(i) = New PictureBox()
                        myMovieNameControl(i) = New TextBox()
                        myRatingControl(i) = New StarRateControl.StarRate()
                        yearControl(i) = New Label()

                        myPictureBoxControl(i).Size = New Size(95, 133)
                        myPictureBoxControl(i).Name = title
                        myPictureBoxControl(i).BorderStyle = BorderStyle.FixedSingle
                        myPictureBoxControl(i).Location = New Point(xPosition, yPosition)
                        myPictureBoxControl(i).SizeMode = PictureBoxSizeMode.StretchImage

                        Try
                            Using oFileStream As New System.IO.FileStream((CurrentDir + "\" + title + ".jpg"), IO.FileMode.Open, IO.FileAccess.Read)
                                myPictureBoxControl(i).Image = Image.FromStream(oFileStream)
                            End Using
                        Catch ex As Exception

                        End Try
                        AddHandler myPictureBoxControl(i).Click, AddressOf poster_clicked


                        myMovieNameControl(i).Text = title
                        myMovieNameControl(i).Name = title
                        myMovieNameControl(i).BackColor = Color.FromArgb(10, 10, 10)
                        myMovieNameControl(i).ForeColor = SystemColors.ControlDark
                        myMovieNameControl(i).Location = New Point(xPosition, 145)
                        myMovieNameControl(i).Multiline = True
                        myMovieNameControl(i).BorderStyle = BorderStyle.None
                        myMovieNameControl(i).Width = 95
                        myMovieNameControl(i).Font = New Font("Segoe UI", 8)
                        myMovieNameControl(i).Height = 40

                        posterPanel.Controls.Add(myPictureBoxControl(i))
                        posterPanel.Controls.Add(myMovieNameControl(i))
                        posterPanel.Controls.Add(yearControl(i))
                    Else
                        ' No file could be obtained here, but the controls are still built, so the
                        ' result is listed and clickable. Opening the missing file throws, and the
                        ' Catch leaves the picture empty.
                        myPictureBoxControl(i) = New PictureBox()
                        myMovieNameControl(i) = New TextBox()
                        myRatingControl(i) = New StarRateControl.StarRate()
                        yearControl(i) = New Label()

                        myPictureBoxControl(i).Size = New Size(95, 133)
                        myPictureBoxControl(i).Name = title
                        myPictureBoxControl(i).BorderStyle = BorderStyle.FixedSingle
                        myPictureBoxControl(i).Location = New Point(xPosition, yPosition)
                        myPictureBoxControl(i).SizeMode = PictureBoxSizeMode.StretchImage

                        Try
                            Using oFileStream As New System.IO.FileStream((CurrentDir + "\" + title + ".jpg"), IO.FileMode.Open, IO.FileAccess.Read)
                                myPictureBoxControl(i).Image = Image.FromStream(oFileStream)
                            End Using

                            myPictureBoxControl(i).Image = Image.FromFile(CurrentDir + "\" + title + ".jpg")
                        Catch ex As Exception

                        End Try
                        AddHandler myPictureBoxControl(i).Click, AddressOf poster_clicked


                        myMovieNameControl(i).Text = title
                        myMovieNameControl(i).Name = title
                        myMovieNameControl(i).BackColor = Color.FromArgb(10, 10, 10)
                        myMovieNameControl(i).ForeColor = SystemColors.ControlDark
                        myMovieNameControl(i).Location = New Point(xPosition, 145)
                        myMovieNameControl(i).Multiline = True
                        myMovieNameControl(i).BorderStyle = BorderStyle.None
                        myMovieNameControl(i).Width = 95
                        myMovieNameControl(i).Font = New Font("Segoe UI", 8)
                        myMovieNameControl(i).Height = 40

                        posterPanel.Controls.Add(myPictureBoxControl(i))
                        posterPanel.Controls.Add(myMovieNameControl(i))
                        posterPanel.Controls.Add(yearControl(i))

                    End If
                    Exit While
                End While
                ' The step is the 95-pixel poster plus a 15-pixel gap. The third result (i = 2)
                ' sits at x = 5 + 2 × 110 = 225.
                xPosition += 110
            Next
        Catch ex As Exception
            ' Any exception in the search or the loop ends it early. Controls already added for
            ' earlier results stay on the panel.
            MessageBox.Show(ex.Message, "Could not list the results", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Makes the clicked result the film shown on the details screen, as Search_Movies.picClicked
    ''' does: the details are disposed (Mono does not close a form while this dialog is open over
    ''' it) and opened again for its title.
    ''' </summary>
    Private Sub poster_clicked(sender As Object, e As EventArgs)
        Dim pic As PictureBox = CType(sender, PictureBox)
        Homepage.movieName = pic.Name
        Me.Close()
        Movie_Details.Dispose()
        Movie_Details.Show()
    End Sub

    ''' <summary>
    ''' Runs the search again with whatever is in the text box. fetchData first disposes the current
    ''' results.
    ''' </summary>
    Private Sub searchPictureBox_Click(sender As Object, e As EventArgs) Handles searchPictureBox.Click
        fetchData()
    End Sub


    Private Sub searchPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles searchPictureBox.MouseEnter
        ' Hovering swaps the icon to its blue variant, and MouseLeave restores it.
        searchPictureBox.Image = My.Resources.Blue_Search_Icon
    End Sub

    Private Sub searchPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles searchPictureBox.MouseLeave
        searchPictureBox.Image = My.Resources.Search_Icon
    End Sub

    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click

        ' This is the same cleanup as at the start of fetchData, so the result controls are
        ' disposed before the dialog closes.
        Dim pictureBoxCount As Integer = myPictureBoxControl.Length
        Dim i As Integer

        '################### Removing Old Controls ############################
        Try
            If myPictureBoxControl(0) IsNot Nothing Then
                For i = 0 To pictureBoxCount - 1
                    If myPictureBoxControl(i) IsNot Nothing Then
                        Try
                            myPictureBoxControl(i).Dispose()
                            myRatingControl(i).Dispose()
                            myMovieNameControl(i).Dispose()
                            yearControl(i).Dispose()
                        Catch ex As Exception

                        End Try
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        '############################################################################################

        Me.Close()
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        ' The cursor is set on the form rather than on the label, and MouseLeave restores the
        ' default.
        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub
End Class
