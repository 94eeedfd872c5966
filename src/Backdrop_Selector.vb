Imports MediaInfoNET
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.FileIO
Imports WMPLib

Public Class Backdrop_Selector

    Public api, sizes
    Dim myPictureBox(10) As PictureBox
    Private Sub Backdrop_Selector_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
        ' The configuration lists the image sizes used to build each download URL below.
        sizes = api.GetConfiguration

        fetchBackdrops()
    End Sub
    ''' <summary>
    ''' Downloads every backdrop for the first search hit into Temp and lays them out as thumbnails.
    ''' </summary>
    Private Sub fetchBackdrops()
        Dim myTempDirectory As String = Directory.GetCurrentDirectory & "\Movie Contents\Temp"

        ' File.Exists is false for a folder, so CreateDirectory always runs. It does nothing when
        ' the folder already exists.
        If File.Exists(myTempDirectory) Then
        Else
            IO.Directory.CreateDirectory(myTempDirectory)
        End If


        Dim client As New System.Net.WebClient
        Dim searchText As String

        searchText = Movie_Details.titleLabel.Text

        ''The "SearchMovie" method of the "TMDB" object 
        ''returns a result, at which we set the name "tmpResults".
        Dim tempResults = api.SearchMovie(searchText, 1)
        ' A title with no search hit has no backdrops to list.
        If tempResults.results.Count = 0 Then
            noBackdropsPictureBox.Visible = True
            client.Dispose()
            Exit Sub
        End If
        ''From "tmpResults", we obtain the first result, index = 0.
        Dim tempID = tempResults.results(0).id

        ''This finds all the backdrops listed for the movie chosen.
        Dim tempDetails = api.GetMovieImages(tempID, "en")

        Dim backdropPath As Object
        ''Holds the path of each backdrop downloaded.

        ReDim myPictureBox(tempDetails.backdrops.count - 1)
        Dim w = 10
        Dim h = 10
        Dim generalFunctions As New General_Functions
        Dim filename = generalFunctions.removeSpecialCharacters(searchText)

        Dim k = 0
        ' With no backdrops the array was just resized to zero entries, so the close loop has
        ' nothing to dispose.
        If tempDetails.backdrops.count = 0 Then
            noBackdropsPictureBox.Visible = True
            client.Dispose()
            Exit Sub
        End If

        Do While k < tempDetails.backdrops.count
            ' Tries the configured sizes from the last entry back to the first and stops at the
            ' first download that does not throw. If every size fails, no file is written for this
            ' k, and its box below stays empty and cannot be picked.
            For sizeIndex As Integer = sizes.images.poster_sizes.Count - 1 To 0 Step -1
                Try
                    backdropPath = "http://cf2.imgobject.com/t/p/" + sizes.images.poster_sizes(sizeIndex) + tempDetails.backdrops(k).file_path

                    client.DownloadFile(backdropPath, myTempDirectory + "\" + filename + "b" + k.ToString + ".jpg")
                    client.Dispose()
                Catch ex As Exception
                    Continue For
                End Try
                Exit For
            Next

            myPictureBox(k) = New PictureBox
            myPictureBox(k).Size = New Size(230, 135)
            myPictureBox(k).Name = "b" & k.ToString
            myPictureBox(k).BorderStyle = BorderStyle.FixedSingle

            myPictureBox(k).Location = New Point(w, h)

            myPictureBox(k).SizeMode = PictureBoxSizeMode.StretchImage

            Dim boxpath = myTempDirectory + "\" + filename + "b" + k.ToString + ".jpg"
            ' The image is read from a copy in memory, so no handle is left open on the temp file.
            If File.Exists(boxpath) Then
                myPictureBox(k).Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(boxpath)))

                ' All thumbnails share these handlers, and the sender tells which box was clicked.
                AddHandler myPictureBox(k).Click, AddressOf backdrop_Clicked
            End If
            AddHandler myPictureBox(k).MouseEnter, AddressOf backdrop_MouseEnter
            AddHandler myPictureBox(k).MouseLeave, AddressOf backdrop_MouseLeave
            backdropPanel.Controls.Add(myPictureBox(k))

            ' Each thumbnail is 230 wide, so stepping 242 leaves a 12 pixel gap. The third box (k
            ' = 2) starts at x = 494, all in one row at y = 10, and the panel scrolls.
            w += 242
            k += 1
        Loop
        client.Dispose()
        noBackdropsPictureBox.Hide()

    End Sub

    ''' <summary>
    ''' Copies the clicked thumbnail's file into Backdrops and shows it on the details panel.
    ''' </summary>
    Private Sub backdrop_Clicked(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Dim tmpFilename
        Dim myTempDirectory As String = Directory.GetCurrentDirectory & "\Movie Contents\Temp\"

        Dim backdropsMovieContents = Directory.GetCurrentDirectory & "\Movie Contents\Backdrops\"
        'backdrop data SHOULD be set in the same place as all other movie contents. the backdrops folder inside the movie contents folder
        Dim clickedBackdrop As PictureBox = CType(sender, PictureBox)

        Dim generalFunctions As New General_Functions
        'instance for calling the function removeSpecialCharacters
        tmpFilename = generalFunctions.removeSpecialCharacters(Movie_Details.titleLabel.Text + clickedBackdrop.Name.Substring(0, clickedBackdrop.Name.LastIndexOf("b"c)))

        ''I think this code will be the cleanest way of deleting found instances of the image
        ''apart from them overwriting, which they do.
        ' The panel is emptied, not its image disposed: a disposed image left there throws when the
        ' panel is next painted, and a panel with no image yet must not stop the copy.
        Try
            Movie_Details.movieDetailsPanel.BackgroundImage = Nothing
            Try
                If File.Exists(IO.Path.Combine(backdropsMovieContents, tmpFilename + ".jpg")) Then
                    IO.File.Delete(IO.Path.Combine(backdropsMovieContents, tmpFilename + ".jpg"))
                End If
            Catch exfile As Exception

            End Try

            ' Overwrite is on, so an existing backdrop with this name is replaced.
            File.Copy(IO.Path.Combine(myTempDirectory, tmpFilename + clickedBackdrop.Name + ".jpg"), IO.Path.Combine(backdropsMovieContents, tmpFilename + ".jpg"), True)
            Dim imageName = backdropsMovieContents + tmpFilename + ".jpg"

            Try
                Movie_Details.movieDetailsPanel.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imageName)))
            Catch eximage As Exception
                MessageBox.Show(eximage.Message, "Could not show the backdrop", MessageBoxButtons.OK)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Could not save the backdrop", MessageBoxButtons.OK)
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub backdrop_MouseEnter(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub backdrop_MouseLeave(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub browsePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles browsePictureBox.MouseEnter
    End Sub

    Private Sub browsePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles browsePictureBox.MouseLeave
    End Sub

    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Dim arraycount As Integer = myPictureBox.Count
        Dim i As Integer = 0

        Do While i < arraycount
            ' Stops at the first empty slot, so only boxes created before it are disposed.
            If myPictureBox(i) Is Nothing Then Exit Do
            myPictureBox(i).Dispose()

            i = i + 1
        Loop

        Me.Close()
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub
    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub
End Class
