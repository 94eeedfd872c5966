Imports System.IO

Public Class Actors

    Private m_PanStartPoint As New Point

    Private creditCount As Integer
    Private actorID As Integer

    Private credits
    Private messageLabel As New Label()
    Public api
    Public sizes
    Public actorCardWasOpen = False

    ''' <summary>
    ''' Load does its work in order: it shows the waiting message, creates the API client, and
    ''' fetches the configuration before fetchActorInfo. This order matters because the background
    ''' worker later reads sizes to build poster URLs.
    ''' </summary>
    Private Sub Actors_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        actorCardWasOpen = True
        mugshotPictureBox.Focus()

        ' Clearing the panel first means it holds only the waiting message until the completed
        ' handler adds the poster boxes.
        Transparent_Panel2.Controls.Clear()

        messageLabel.Text = " Fetching Movies Please Wait . . . "
        messageLabel.ForeColor = SystemColors.ControlDark
        messageLabel.Location = New Point(288, 58)
        messageLabel.Width = 200
        Transparent_Panel2.Controls.Add(messageLabel)

        noOfMoviesLabel.Text = "Calculating . . ."

        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
        sizes = api.GetConfiguration()

        fetchActorInfo()

        Label4.Select()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only downloads files; the UI is built afterwards in
    ''' RunWorkerCompleted from the same credits and creditCount. Cancellation is checked once per
    ''' credit, so a download already started still finishes.
    ''' </summary>
    Private Sub bgwFetchPosters_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwFetchPosters.DoWork

        credits = api.GetPersonCredits(actorID)
        ' This holds the last index, not the count. For example, 5 credits give 4, which sizes the
        ' picture array to 5 and shows "5" in noOfMoviesLabel.
        creditCount = credits.cast.Count - 1

        Dim x As Integer
        Dim resolution As Integer
        Dim url
        Dim PictureDirectory = Directory.GetCurrentDirectory() & "\Movie Contents\Posters\"
        Dim client As New Net.WebClient()

        For x = 0 To creditCount
            If bgwFetchPosters.CancellationPending Then Exit For
            Dim posterFile As String = jpgInFolder(PictureDirectory, credits.cast(x).title)
            ' Titles that jpgInFolder rejects get no download, and they later get a box with no
            ' image.
            If posterFile Is Nothing Then
                Continue For
            End If
            ' Tries poster sizes from the third-from-last index down to 0. With 6 sizes that is 3,
            ' 2, 1, 0. A failed download moves on to the next smaller size, and the first success
            ' leaves the loop.
            For resolution = sizes.images.poster_sizes.Count() - 3 To 0 Step -1
                Try
                    url = "http://cf2.imgobject.com/t/p/" + sizes.images.poster_sizes(resolution) + credits.cast(x).poster_path

                    client.DownloadFile(url, posterFile)
                    client.Dispose()
                Catch ex As Exception
                    Continue For
                End Try
                Exit For
            Next
        Next

    End Sub

    ''' <summary>
    ''' Runs after the worker finishes, or after it is cancelled. It lays out one 78x108 box per
    ''' credit in columns, going down first. With a panel height of 400, y goes 10, 130, 250, then
    ''' 370, which is at least 280, so x moves 90 right and y resets to 10. That gives three boxes
    ''' per column.
    ''' </summary>
    Private Sub bgwFetchPosters_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwFetchPosters.RunWorkerCompleted

        messageLabel.Visible = False

        Dim horizontalSpace As Integer = 10
        Dim verticalSpace As Integer = 10
        Dim picBoxArray(creditCount) As PictureBox
        noOfMoviesLabel.Text = creditCount + 1

        Dim Counter As Integer
        Dim FilePath

        Dim filepathOfImage = IO.Directory.GetCurrentDirectory() & "\Movie Contents\Posters\"

        For Counter = 0 To creditCount

            picBoxArray(Counter) = New PictureBox
            picBoxArray(Counter).Size = New Size(78, 108)
            ' The title is stored in Name so that picClicked can hand it to Homepage.movieName.
            picBoxArray(Counter).Name = credits.cast(Counter).title
            picBoxArray(Counter).BorderStyle = BorderStyle.FixedSingle
            picBoxArray(Counter).Location = New Point(horizontalSpace, verticalSpace)
            picBoxArray(Counter).SizeMode = PictureBoxSizeMode.StretchImage

            FilePath = jpgInFolder(filepathOfImage, credits.cast(Counter).title)

            If FilePath IsNot Nothing AndAlso File.Exists(FilePath) = True Then

                ' Reading the bytes into a memory stream leaves the poster file unlocked, which
                ' Image.FromFile would not.
                picBoxArray(Counter).Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(FilePath)))

            End If

            Transparent_Panel2.Controls.Add(picBoxArray(Counter))

            'Event Handlers
            AddHandler picBoxArray(Counter).Click, AddressOf picClicked
            'Event Handlers

            verticalSpace += 120

            If verticalSpace >= Transparent_Panel2.Height - 120 Then

                horizontalSpace += 90
                verticalSpace = 10

            End If

        Next

    End Sub

    ''' <summary>
    ''' Cancellation is enabled here so that the close handlers can call CancelAsync.
    ''' </summary>
    Private Sub showCredits()

        bgwFetchPosters.WorkerSupportsCancellation = True
        bgwFetchPosters.RunWorkerAsync()

    End Sub

    Private Sub picMouseEnter(sender As Object, e As MouseEventArgs)

        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub picMouseLeave(sender As Object, e As MouseEventArgs)

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Sets the shared Homepage fields before Movie_Details is shown, because the details form
    ''' reads the movie name and previousForm to know what to show and where to return.
    ''' </summary>
    Private Sub picClicked(sender As Object, e As MouseEventArgs)

        Dim senderPicBox As PictureBox = sender
        Homepage.movieName = senderPicBox.Name
        ' Disposed, not closed: Mono does not close a form while this dialog is open over it.
        Movie_Details.Dispose()
        Homepage.previousForm = "Actors"
        Homepage.hideMovieIcons = True
        Movie_Details.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Finds the actor through a movie. It searches by Homepage.movieName, takes the first result,
    ''' then matches the cast by case-insensitive name. If the search finds nothing, it returns
    ''' before showCredits, so "Calculating . . ." stays on screen.
    ''' </summary>
    Private Sub fetchActorInfo()

        Dim searchName As String = Homepage.movieName

        Dim result = api.SearchMovie(searchName, 1)
        If result.results.Count = 0 Then Exit Sub
        Dim movieID = result.results(0).id

        Dim movieCast = api.GetMovieCast(movieID)

        Dim x As Integer = 0
        While x < movieCast.cast.Count
            ' The loop keeps going after a match, so every cast entry with this name repeats the
            ' fill-in and showCredits.
            If movieCast.cast(x).name.ToLower = Homepage.clickedActorsName.ToLower Then

                actorID = movieCast.cast(x).id

                Dim actorsInfo = api.GetPersonInfo(actorID)

                nameLabel.Text = actorsInfo.name
                birthdayLabel.Text = actorsInfo.birthday
                countryLabel.Text = actorsInfo.place_of_birth
                homepageLabel.Text = actorsInfo.homepage

                Try
                    Dim bio = ""

                    If actorsInfo.biography.contains("From Wikipedia, the free encyclopedia.") Then

                        bio = actorsInfo.biography
                        ' Drops the first 39 characters: the 38-character phrase plus the one
                        ' character after it. This relies on the phrase sitting at the start. A
                        ' null biography throws, and the empty Catch leaves the text box
                        ' unchanged.
                        bio = bio.Remove(0, 39)

                    Else
                        bio = actorsInfo.biography

                    End If

                    biographyTextBox.Text = bio

                Catch ex As Exception

                End Try

                Dim actorImagesDirectory = IO.Directory.GetCurrentDirectory() & "\Movie Contents\Actor Images\"
                Try
                    ' If jpgInFolder returns Nothing or the file is missing, FromFile throws and
                    ' the mugshot stays empty.
                    mugshotPictureBox.Image = Image.FromFile(jpgInFolder(actorImagesDirectory, Homepage.clickedActorsName))
                Catch ex As Exception

                End Try

                showCredits()

            End If

            x += 1
        End While

    End Sub

    ''' <summary>
    ''' Closes first, then cancels the worker if it is running. The worker stops only at its next
    ''' per-credit check.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)

        Try
            nameLabel.Focus()
            Me.Close()
        Catch ex As Exception

        End Try

        If bgwFetchPosters.IsBusy Then
            bgwFetchPosters.CancelAsync()
        End If

    End Sub
    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click

        Try
            nameLabel.Focus()
            Me.Close()
        Catch ex As Exception

        End Try

        If bgwFetchPosters.IsBusy Then
            bgwFetchPosters.CancelAsync()
        End If

    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter

        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight

    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave

        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark

    End Sub

    Private Sub homepageLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles homepageLabel.LinkClicked
        ' Passes the homepage text straight to Process.Start, so the system's default handler
        ' opens it.
        Process.Start(homepageLabel.Text)
    End Sub

    ''' <summary>
    ''' Returns folder &amp; name &amp; ".jpg" as a full path only if it resolves inside folder.
    ''' Otherwise, or if path resolution throws, it returns Nothing. Adding the trailing separator
    ''' to basePath stops a sibling like "Posters2" from passing the prefix test. folder is joined
    ''' without a separator, so callers must pass it ending in "\". For example, a title "..\x"
    ''' resolves outside the folder and gives Nothing.
    ''' </summary>
    Private Function jpgInFolder(folder As String, name As String) As String
        Try
            Dim basePath As String = Path.GetFullPath(folder)
            If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                basePath &= Path.DirectorySeparatorChar
            End If
            Dim fullPath As String = Path.GetFullPath(folder & name & ".jpg")
            If fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then
                Return fullPath
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function
End Class
