' Lets the user pick a movie poster from TMDb. On load it searches for the title shown in
' Movie_Details, downloads up to nine of the first hit's posters into a temp folder, and shows
' them as thumbnails in posterPanel. Clicking a thumbnail empties Collection_Browser's poster
' panel, copies that thumbnail's temp file into the Posters folder under the cleaned title, and
' shows it in Movie_Details. fetchPosters fills the thumbnail array and closeLabel_click disposes
' its boxes before closing.
Imports System.IO
Imports System.Net
Public Class Poster_Selector
    ''' <summary>
    ''' Both are Object, so calls on them are late-bound. sizes holds the configuration fetched once
    ''' on load, and its poster size list drives every download in fetchPosters.
    ''' </summary>
    Public api As Object
    Public sizes As Object
    ' Empty until fetchPosters fills it, so closeLabel_click also works when no poster was listed.
    Private myPictureBox(-1) As PictureBox
    Private Sub Poster_Selector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
        sizes = api.GetConfiguration()

        ' fetchPosters needs api and sizes already set, so it runs last.
        fetchPosters()

    End Sub
    Private Sub fetchPosters()
        Dim myTempDirectory As String = System.IO.Directory.GetCurrentDirectory & "\Movie Contents\Temp"
        ' File.Exists is false for a folder, so CreateDirectory runs every time. It does nothing
        ' when the folder already exists.
        If File.Exists(myTempDirectory) Then
        Else
            System.IO.Directory.CreateDirectory(myTempDirectory)
        End If
        Dim id
        Dim tempFileName As Object
        Dim movieSearchName As String
        Dim searchResults As Object
        Dim fetchedPosters As Object
        Dim client As New WebClient()

        movieSearchName = Movie_Details.titleLabel.Text
        searchResults = api.SearchMovie(movieSearchName, 1)
        ' A title with no search hit has no posters to list.
        If searchResults.results.Count = 0 Then
            noPostersPictureBox.Visible = True
            Exit Sub
        End If
        id = searchResults.results(0).id
        fetchedPosters = api.GetMovieImages(id, "en")
        ' The array is sized to the full poster count even though at most nine boxes are made.
        ' With twelve posters, slots 9 to 11 stay Nothing, which is where closeLabel_click stops.
        ' With zero posters this gives an empty array.
        ReDim myPictureBox(fetchedPosters.posters.count - 1)
        Dim x = 0
        Dim y = 10

        Dim generalFunctions As New General_Functions
        ' Temp files are named cleaned title + "p" + index + ".jpg". poster_Clicked rebuilds the
        ' same name from the box's Name.
        tempFileName = generalFunctions.removeSpecialCharacters(movieSearchName)
        Dim i As Integer = 0
        If fetchedPosters.posters.count = 0 Then
            noPostersPictureBox.Visible = True
            Exit Sub
        Else

            While i < fetchedPosters.posters.count
                ' This caps the thumbnails at nine, indices 0 to 8, so every box name is "p" plus
                ' one digit.
                If i = 9 Then Exit While
                ' Sizes are tried from the last configured poster size down to the first. A failed
                ' download moves on to the next smaller size, and the first success skips the
                ' rest. If every size fails, no file is written, and the box below stays empty and
                ' cannot be picked.
                For j As Integer = sizes.images.poster_sizes.Count - 1 To 0 Step -1
                    Try
                        client.DownloadFile(("http://cf2.imgobject.com/t/p/" + sizes.images.poster_sizes(j) + fetchedPosters.posters(i).file_path), myTempDirectory + "\" + tempFileName + "p" + i.ToString + ".jpg")
                        client.Dispose()
                    Catch ex As Exception
                        Continue For
                    End Try
                    Exit For
                Next

                myPictureBox(i) = New PictureBox()
                myPictureBox(i).Size = New System.Drawing.Size(96, 148)
                myPictureBox(i).Name = "p" + i.ToString
                myPictureBox(i).BorderStyle = BorderStyle.FixedSingle
                ' Boxes sit in one row at y 10, 108 pixels apart, which is the 96-pixel width plus
                ' a 12-pixel gap. Box 3 starts at x 324.
                myPictureBox(i).Location = New System.Drawing.Point(x, y)
                myPictureBox(i).SizeMode = PictureBoxSizeMode.StretchImage
                Dim thumbnailPath As String = myTempDirectory + "\" + tempFileName + "p" + i.ToString + ".jpg"
                If File.Exists(thumbnailPath) Then
                    ' Reading the bytes into a MemoryStream leaves no handle open on the temp file
                    ' while the thumbnail is shown.
                    myPictureBox(i).Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(thumbnailPath)))
                    ' Only a box whose file was downloaded gets the click handler, while the hover
                    ' cursor is wired for every box.
                    AddHandler Me.myPictureBox(i).Click, AddressOf poster_Clicked
                End If
                AddHandler Me.myPictureBox(i).MouseEnter, AddressOf poster_MouseEnter
                AddHandler Me.myPictureBox(i).MouseLeave, AddressOf poster_MouseLeave
                posterPanel.Controls.Add(myPictureBox(i))
                x += 108
                i += 1
            End While
        End If
        ' Reached only when at least one poster was listed.
        noPostersPictureBox.Hide()
    End Sub
    Private Sub poster_MouseEnter(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub poster_MouseLeave(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Finds the temp file from the sender's Name, so only boxes built by fetchPosters can use this
    ''' handler.
    ''' </summary>
    Private Sub poster_Clicked(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Dim myTempDirectory As String = System.IO.Directory.GetCurrentDirectory & "\Movie Contents\Temp\"
        Dim myPicturesDirectory As String = System.IO.Directory.GetCurrentDirectory & "\Movie Contents\Posters\"
        Dim clickedPoster As PictureBox = DirectCast(sender, PictureBox)
        Dim tempFileName As Object

        Dim generalFunctions As New General_Functions
        ' For a name like "p3", Substring(0, 0) is empty, so the key is just the cleaned title.
        ' This matches fetchPosters' tempFileName as long as the title label has not changed.
        tempFileName = generalFunctions.removeSpecialCharacters(Movie_Details.titleLabel.Text & clickedPoster.Name.Substring(0, clickedPoster.Name.Length - 2))
        ' The empty Catch blocks let each cleanup step fail on its own without stopping the copy
        ' below. The details' box is emptied, not its image disposed: a disposed image left there
        ' throws when the box is next painted, and a box with no image yet must not stop the copy.
        Try
            Movie_Details.posterPictureBox2.Image = Nothing
            ' If disposing any browser image throws, the panel disposal and clearing below are
            ' skipped too, because they share this Try.
            Try
                For i As Integer = 0 To Collection_Browser.myPictureBox.Count - 1
                    If Collection_Browser.myPictureBox(i).Image IsNot Nothing Then Collection_Browser.myPictureBox(i).Image.Dispose()
                Next
                Try
                    For Each c As PictureBox In Collection_Browser.SplitContainer1.Panel2.Controls.OfType(Of PictureBox).ToList()
                        c.Dispose()
                    Next
                Catch ex As Exception

                End Try
                Collection_Browser.SplitContainer1.Panel2.Controls.Clear()
            Catch ex As Exception

            End Try
            Try
                ' File.Copy below also overwrites, so a failed delete here does not stop the save.
                If File.Exists(Path.Combine(myPicturesDirectory, tempFileName + ".jpg")) Then
                    File.Delete(Path.Combine(myPicturesDirectory, tempFileName + ".jpg"))
                End If
            Catch ex As Exception

            End Try
            ' Copies Temp\<title>p3.jpg to Posters\<title>.jpg. A failure here skips showing the
            ' poster and goes to the outer message.
            File.Copy(Path.Combine(myTempDirectory, tempFileName + clickedPoster.Name + ".jpg"), Path.Combine(myPicturesDirectory, tempFileName + ".jpg"), True)
            Dim imageName = myPicturesDirectory + tempFileName + ".jpg"
            Try
                ' Loading from bytes keeps posterPictureBox2 from holding the saved poster file
                ' open.
                Movie_Details.posterPictureBox2.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imageName)))
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Could not show the poster", MessageBoxButtons.OK)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Could not save the poster", MessageBoxButtons.OK)
        End Try
        ' Reached after success and after either caught failure.
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click

        ' An empty array, from no search hit or no posters, gives length 0, so the loop does
        ' nothing. Otherwise boxes are disposed up to the first Nothing slot.
        Dim length = myPictureBox.Count()
        Dim i As Integer
        While (Not i = length)
            If myPictureBox(i) Is Nothing Then
                Exit While
            Else
                myPictureBox(i).Dispose()
            End If
            i += 1
        End While
        Me.Close()

    End Sub
    Private Sub browsePictureBox_Click(sender As Object, e As EventArgs) Handles browsePictureBox.Click
    End Sub
    Private Sub browsePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles browsePictureBox.MouseEnter
    End Sub
    Private Sub browsePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles browsePictureBox.MouseLeave
    End Sub
    Private Sub savePosterPictureBox_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub closePictureBox_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Hover feedback for the close label: a hand cursor and highlight colour, which
    ''' closeLabel_mouseLeave sets back to default and ControlDark.
    ''' </summary>
    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub
    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub
End Class
