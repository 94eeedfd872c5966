' Fills the movie details form with cast and poster data fetched through the TMDb API wrapper.
' fetchActors reads the movie's credits and shows the first director's name. It caches images for
' up to nine actors on disk and lays out one clickable row per actor in castTextBox, with a
' matching character label in characterTextBox. actorImagePath maps an actor name to a cache file
' kept inside the cache folder. Clicking an actor name stores it in Homepage.clickedActorsName
' before the Actors dialog opens. fetchPoster shows a cached or freshly downloaded poster with its
' pixel size, and both fetch methods need api and sizes ready before they run.
Imports System.IO
Imports WatTmdb
Imports WatTmdb.V3
Imports WMPLib
Imports MediaInfoNET

Partial Public Class Movie_Details
    Inherits System.Windows.Forms.Form

    Private Sub fetchActors(ByVal movieID)

        Dim profileSizes = sizes.images.profile_sizes.Item(0)
        Dim cast = api.GetMovieCast(movieID)
        ' Only the first crew entry whose job is exactly "Director" is used; if none matches,
        ' directorLabel2 keeps whatever text it already had.
        For Each crewMember In cast.crew
            If crewMember.job = "Director" Then
                directorLabel2.Text = crewMember.name
                Exit For
            End If
        Next
        ' The cache folder is relative to the current working directory, so a different working
        ' directory gives a different cache.
        Dim path = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\"

        If IO.Directory.Exists(path) = False Then
            IO.Directory.CreateDirectory(path)
        End If
        Dim client As New System.Net.WebClient
        Dim yPosition, xPosition, i, sizeIndex As Integer
        yPosition = 0
        xPosition = 0

        i = 0
        While i < cast.cast.Count
            ' Caps the rows at nine: i runs 0 to 8, or stops earlier when the cast list is
            ' shorter.
            If i = 9 Then
                Exit While
            End If
            Dim actorImage As String = actorImagePath(path, cast.cast.Item(i).name)
            ' No download happens when actorImagePath rejected the name (Nothing) or the image is
            ' already cached; only the Else branch fetches.
            If actorImage Is Nothing OrElse IO.File.Exists(actorImage) = True Then
            Else
                ' Tries entries of poster_sizes from the last one down to the first; a failed
                ' download moves to the next entry, and the first success leaves the loop.
                For sizeIndex = sizes.images.poster_sizes.Count - 1 To 0 Step -1
                    Try
                        Dim location = "http://cf2.imgobject.com/t/p/" + sizes.images.poster_sizes(sizeIndex) + cast.cast.Item(i).profile_path
                        client.DownloadFile(location, actorImage)
                        client.Dispose()
                    Catch ex As Exception
                        Continue For
                    End Try
                    Exit For
                Next
            End If

            ' The box is empty only for the first actor, whose row stays at y = 0; AppendText(" ")
            ' below makes the text non-empty, so every later actor takes the Else branch.
            If castTextBox.Text = "" Then

                Dim actorLabel As New LinkLabel
                Dim characterLabel As New LinkLabel
                Dim actorPicturebox As New PictureBox
                actorPicturebox.Height = 15
                actorPicturebox.Width = 15
                actorPicturebox.SizeMode = PictureBoxSizeMode.StretchImage
                actorPicturebox.Name = "actor" & i

                ' A missing file, a Nothing path or an unreadable image leaves the thumbnail blank
                ' instead of stopping the loop.
                Try
                    actorPicturebox.Image = Image.FromFile(actorImage)
                Catch ex As Exception

                End Try
                actorLabel.LinkBehavior = LinkBehavior.NeverUnderline
                actorLabel.BackColor = Color.FromArgb(10, 10, 10)
                actorLabel.LinkColor = SystemColors.ControlDark
                actorLabel.VisitedLinkColor = SystemColors.ControlDark
                actorLabel.ActiveLinkColor = SystemColors.Highlight
                actorLabel.Text = cast.cast.Item(i).name
                actorLabel.AutoSize = True
                ' The name sits 20 pixels right of the 15-pixel-wide thumbnail.
                actorLabel.Location = New Point(xPosition + 20, yPosition)
                actorLabel.Name = "crewLabel" & i
                castTextBox.Controls.Add(actorPicturebox)
                castTextBox.Controls.Add(actorLabel)
                castTextBox.AppendText(" ")
                ' Link_Clicked reads the label's text, so the label text must remain the actor's
                ' name.
                AddHandler actorLabel.LinkClicked, AddressOf Link_Clicked

                characterLabel.LinkBehavior = LinkBehavior.NeverUnderline
                characterLabel.BackColor = Color.FromArgb(10, 10, 10)
                characterLabel.LinkColor = SystemColors.ControlDark
                characterLabel.VisitedLinkColor = SystemColors.ControlDark
                characterLabel.ActiveLinkColor = SystemColors.Highlight
                characterLabel.Text = cast.cast.Item(i).character
                characterLabel.AutoSize = True
                ' The first character label is placed at the end of characterTextBox's current
                ' text.
                characterLabel.Location = characterTextBox.GetPositionFromCharIndex(characterTextBox.TextLength)
                characterLabel.Name = "characterLabel" & i
                characterTextBox.Controls.Add(characterLabel)
            Else
                Dim actorLabel As New LinkLabel
                Dim characterLabel As New LinkLabel
                Dim actorPicturebox As New PictureBox
                actorPicturebox.SizeMode = PictureBoxSizeMode.StretchImage
                actorPicturebox.Height = 15
                actorPicturebox.Width = 15
                actorPicturebox.Name = "actor" & i
                ' Each later row sits 23 pixels below the one before: the second actor lands at y
                ' = 23, the third at 46 and the ninth at 184.
                yPosition += 23
                actorPicturebox.Location = New Point(xPosition, yPosition)

                Try
                    actorPicturebox.Image = Image.FromFile(actorImage)
                Catch ex As Exception

                End Try

                actorLabel.LinkBehavior = LinkBehavior.NeverUnderline
                actorLabel.BackColor = Color.FromArgb(10, 10, 10)
                actorLabel.LinkColor = SystemColors.ControlDark
                actorLabel.VisitedLinkColor = SystemColors.ControlDark
                actorLabel.ActiveLinkColor = SystemColors.Highlight
                actorLabel.Text = cast.cast.Item(i).name
                actorLabel.AutoSize = True
                actorLabel.Location = New Point(xPosition + 20, yPosition)
                actorLabel.Name = "crewLabel" & i
                castTextBox.Controls.Add(actorPicturebox)
                castTextBox.Controls.Add(actorLabel)
                AddHandler actorLabel.LinkClicked, AddressOf Link_Clicked

                characterLabel.LinkBehavior = LinkBehavior.NeverUnderline
                characterLabel.BackColor = Color.FromArgb(10, 10, 10)
                characterLabel.LinkColor = SystemColors.ControlDark
                characterLabel.VisitedLinkColor = SystemColors.ControlDark
                characterLabel.ActiveLinkColor = SystemColors.Highlight
                characterLabel.Text = cast.cast.Item(i).character
                characterLabel.AutoSize = True
                ' Uses the same y as the actor row so the character column lines up with the
                ' names.
                characterLabel.Location = New Point(xPosition, yPosition)

                characterLabel.Name = "characterLabel" & i

                characterTextBox.Controls.Add(characterLabel)
                ' Raises the thumbnail above the other child controls of castTextBox in the
                ' drawing order.
                actorPicturebox.BringToFront()
            End If
            i += 1
        End While


    End Sub

    ''' <summary>
    ''' Resolves the folder to a full path ending in a separator, appends the name plus ".jpg", and
    ''' resolves again. A result outside the folder, such as a name holding "..\" segments, returns
    ''' Nothing, and so do invalid path characters. For a name "A B", the result is the folder's
    ''' full path plus "A B.jpg".
    ''' </summary>
    Private Function actorImagePath(ByVal folder As String, ByVal actorName As String) As String
        Try
            Dim baseFolder As String = IO.Path.GetFullPath(folder)
            ' The trailing separator stops the prefix check from accepting a sibling folder such
            ' as "Actor Images2".
            If Not baseFolder.EndsWith(IO.Path.DirectorySeparatorChar.ToString()) Then
                baseFolder &= IO.Path.DirectorySeparatorChar
            End If
            Dim fullPath As String = IO.Path.GetFullPath(IO.Path.Combine(baseFolder, actorName & ".jpg"))
            If Not fullPath.StartsWith(baseFolder, StringComparison.OrdinalIgnoreCase) Then
                Return Nothing
            End If
            Return fullPath
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' sender is late-bound, so any control with a text property works. The wait cursor stays until
    ''' the modal Actors dialog closes.
    ''' </summary>
    Private Sub Link_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Homepage.clickedActorsName = sender.text
        Actors.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Navigates to Homepage.previousForm first. If the actor card was flagged open, only it is
    ''' closed and the flag is cleared; otherwise this form closes.
    ''' </summary>
    Private Sub backPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles backPictureBox.Click
        Dim previous As New General_Functions
        previous.navigation(Homepage.previousForm)
        If Actors.actorCardWasOpen = True Then
            Actors.Close()
            Actors.actorCardWasOpen = False
        Else
            Me.Close()
        End If

    End Sub

    Public Sub fetchPoster(ByVal movieName, ByVal posterPath)

        Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Posters"

        If IO.File.Exists(path) = False Then
            IO.Directory.CreateDirectory(path)
        End If

        Dim client As New System.Net.WebClient
        Dim generalFunctions As New General_Functions
        ' Titles that differ only in characters removed by removeSpecialCharacters map to the same
        ' poster file.
        Dim nameOfMovie = generalFunctions.removeSpecialCharacters(movieName)
        Dim imagePath As String = path + "\" + nameOfMovie + ".jpg"

        If IO.File.Exists(imagePath) = True Then
            ' Loading from a memory copy of the bytes keeps the file from being locked by the
            ' displayed image.
            posterPictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
            ' A second bitmap is decoded only to read its width and height, then disposed at once.
            Dim getImageResolution As New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
            imgResolutionLabel.Text = getImageResolution.Width.ToString() & " x " & getImageResolution.Height.ToString()
            getImageResolution.Dispose()
        Else

            Dim i As Integer, location

            ' Same largest-first fallback as the actor images, writing straight to imagePath.
            For i = sizes.images.poster_sizes.Count - 1 To 0 Step -1
                Try
                    location = "http://cf2.imgobject.com/t/p/" + sizes.images.poster_sizes(i) + posterPath
                    client.DownloadFile(location, path + "\" + nameOfMovie + ".jpg")
                    client.Dispose()
                Catch ex As Exception
                    Continue For
                End Try
                Exit For
            Next
            ' If every size failed, reading the file throws and is ignored, so the previous poster
            ' and resolution text stay shown.
            Try
                posterPictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
                Dim getImageResolution As New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
                imgResolutionLabel.Text = getImageResolution.Width.ToString() & " x " & getImageResolution.Height.ToString()
                getImageResolution.Dispose()
            Catch ex As Exception

            End Try
        End If

    End Sub

End Class
