' Fills two forms from media data: Media_Info reads stream details from each file in a folder with
' MediaInfoNET and shows matching logo images on Movie_Details. Now_Playing asks TMDb for the
' now-playing list, downloads up to eight posters into a folder and shows them on Homepage. Its
' two steps share the NowPlayingPosterPaths array: downloadNowPlayingInfo fills slot i with a
' local path or "No Poster" and labels that slot's controls, then calls assignPosters, which loads
' each existing file into the picture box with the same index. Clicking a labelled poster shows
' Movie_Details and hides Homepage.
Imports System.IO
Imports System.Net
Imports WatTmdb.V3
Imports System.Drawing.Drawing2D

Public Class Media_Info
    Public Sub getMediaInfo(fileLocation)
        getFormats(fileLocation)
    End Sub

    ''' <summary>
    ''' All files in the folder write to the same three Movie_Details picture boxes, so the last
    ''' file whose logos load leaves its images showing. Any exception while reading a file's
    ''' streams or opening a logo goes to the empty Catch and skips the rest of that file, possibly
    ''' after some of its logos were already set.
    ''' </summary>
    Private Sub getFormats(fileLocation)

        Dim d As New IO.DirectoryInfo(fileLocation)
        Dim files As IO.FileInfo() = d.GetFiles()
        Dim file As IO.FileInfo = Nothing

        For Each file In files
            Try
                Dim audioChannels As Integer
                Dim audioFormat As String
                Dim videoCompression As String
                Dim mediaFile As New MediaInfoNET.MediaFile(file.FullName)
                audioChannels = mediaFile.Audio(0).Channels
                audioFormat = mediaFile.Audio(0).FormatID
                videoCompression = mediaFile.Video(0).Format
                Dim videoHeight As Integer = mediaFile.Video(0).Height
                ' The height ranges are separate Ifs rather than ElseIf, so a height matching two
                ' ranges keeps the later logo: 480 gives 540p.png, 540 matches this test and the
                ' next and ends as 720p.png, 600 gives 720i.png, 900 gives 720p.png, and 1080 or
                ' more gives 1080p.png.
                If videoHeight <= 540 Then
                    Dim qualityLoc = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\540p.png"
                    Using qualityStream As New FileStream(qualityLoc, FileMode.Open, FileAccess.Read)
                        Movie_Details.videoQualityPictureBox.Image = Image.FromStream(qualityStream)
                    End Using
                End If
                If videoHeight >= 540 And videoHeight < 576 Then
                    Dim qualityLoc = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\720p.png"
                    Using qualityStream As New FileStream(qualityLoc, FileMode.Open, FileAccess.Read)
                        Movie_Details.videoQualityPictureBox.Image = Image.FromStream(qualityStream)
                    End Using
                End If
                If videoHeight >= 576 And videoHeight < 720 Then
                    Dim qualityLoc = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\720i.png"
                    Using qualityStream As New FileStream(qualityLoc, FileMode.Open, FileAccess.Read)
                        Movie_Details.videoQualityPictureBox.Image = Image.FromStream(qualityStream)
                    End Using
                End If
                If videoHeight >= 720 And videoHeight < 1080 Then
                    Dim qualityLoc = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\720p.png"
                    Using qualityStream As New FileStream(qualityLoc, FileMode.Open, FileAccess.Read)
                        Movie_Details.videoQualityPictureBox.Image = Image.FromStream(qualityStream)
                    End Using
                End If
                If videoHeight >= 1080 Then
                    Dim qualityLoc = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\1080p.png"
                    Using qualityStream As New FileStream(qualityLoc, FileMode.Open, FileAccess.Read)
                        Movie_Details.videoQualityPictureBox.Image = Image.FromStream(qualityStream)
                    End Using
                End If
                ' The channel logo is named after the channel count, so 6 channels loads 6.png;
                ' with one channel or fewer the box keeps its previous image.
                If audioChannels > 1 Then
                    Dim aud = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\" & audioChannels & ".png"
                    Using aStream As New FileStream(aud, FileMode.Open, FileAccess.Read)
                        Movie_Details.audioChannelPictureBox.Image = Image.FromStream(aStream)
                    End Using
                End If
                ' The format logo is named directly after the FormatID string, so a format with no
                ' matching PNG makes FileStream throw.
                Dim audFormat = Directory.GetCurrentDirectory & "\Movie Contents\Resources\Logos\" & audioFormat & ".png"
                Using afStream As New FileStream(audFormat, FileMode.Open, FileAccess.Read)
                    Movie_Details.audioFormatPictureBox.Image = Image.FromStream(afStream)
                End Using
            Catch ex As Exception
            End Try

        Next file
    End Sub
End Class

Public Class Now_Playing

    ''' <summary>
    ''' Local poster paths for the eight Homepage slots, indexed like npLabel1 to npLabel8. Slots
    ''' stay Nothing if the download loop stops early.
    ''' </summary>
    Dim NowPlayingPosterPaths(7) As String

    Public Sub downloadNowPlayingInfo(NowPlayingfolderLocation)
        Dim npLabelArray(7) As System.Windows.Forms.Label
        npLabelArray(0) = Homepage.npLabel1
        npLabelArray(1) = Homepage.npLabel2
        npLabelArray(2) = Homepage.npLabel3
        npLabelArray(3) = Homepage.npLabel4
        npLabelArray(4) = Homepage.npLabel5
        npLabelArray(5) = Homepage.npLabel6
        npLabelArray(6) = Homepage.npLabel7
        npLabelArray(7) = Homepage.npLabel8
        Dim npPicArray(7) As System.Windows.Forms.PictureBox
        npPicArray(0) = Homepage.npPictureBox1
        npPicArray(1) = Homepage.npPictureBox2
        npPicArray(2) = Homepage.npPictureBox3
        npPicArray(3) = Homepage.npPictureBox4
        npPicArray(4) = Homepage.npPictureBox5
        npPicArray(5) = Homepage.npPictureBox6
        npPicArray(6) = Homepage.npPictureBox7
        npPicArray(7) = Homepage.npPictureBox8

        Dim tmdb As New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY")
        Try
            Dim nowPlaying As TmdbNowPlaying
            ' Only the first page of English results is requested. If it holds fewer than eight
            ' movies, results(i) throws, the outer Catch ends the loop, and assignPosters still
            ' runs for the slots filled so far.
            nowPlaying = tmdb.GetNowPlayingMovies(1, "en")
            For i As Integer = 0 To 7 Step 1
                Dim posterPath As String = nowPlaying.results(i).poster_path
                Dim searchTerm As String = nowPlaying.results(i).title
                Dim dwnJpeg As New System.Net.WebClient
                Dim generalFunctions As New General_Functions
                ' The file is named after the cleaned title, so two titles that clean to the same
                ' name share one file and the later download overwrites it.
                Dim searchFilename = generalFunctions.removeSpecialCharacters(searchTerm)
                ' Poster sizes are tried in a fixed order: w185, w342, w500, original, w154, w92.
                ' The first download that succeeds records the path, labels the slot and moves on
                ' with Continue For. A failure falls through to the next size using the same
                ' WebClient.
                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/w185" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    ' AddHandler adds another handler on each call, so running
                    ' downloadNowPlayingInfo twice makes one click call pic_Click twice.
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/w342" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/w500" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/original" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try


                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/w154" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    dwnJpeg.DownloadFile("http://cf2.imgobject.com/t/p/w92" & posterPath, NowPlayingfolderLocation + "\" + searchFilename + ".jpg")
                    dwnJpeg.Dispose()
                    NowPlayingPosterPaths(i) = NowPlayingfolderLocation + "\" + searchFilename + ".jpg"
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                    ' When every size fails the slot is still labelled and clickable, and its path
                    ' becomes "No Poster", which assignPosters only loads if File.Exists finds a
                    ' file by that name.
                    npLabelArray(i).Text = searchTerm
                    npPicArray(i).Name = searchTerm
                    AddHandler npPicArray(i).Click, AddressOf pic_Click
                End Try
                dwnJpeg.Dispose()
                NowPlayingPosterPaths(i) = "No Poster"
            Next i
        Catch ex As Exception
        End Try
        assignPosters()
    End Sub

    ''' <summary>
    ''' The sender is not used, so every poster opens the same Movie_Details form.
    ''' </summary>
    Private Sub pic_Click(sender As Object, e As EventArgs)
        Movie_Details.Show()
        Homepage.Hide()
    End Sub

    Sub assignPosters()
        Dim npPicArray(7) As System.Windows.Forms.PictureBox
        npPicArray(0) = Homepage.npPictureBox1
        npPicArray(1) = Homepage.npPictureBox2
        npPicArray(2) = Homepage.npPictureBox3
        npPicArray(3) = Homepage.npPictureBox4
        npPicArray(4) = Homepage.npPictureBox5
        npPicArray(5) = Homepage.npPictureBox6
        npPicArray(6) = Homepage.npPictureBox7
        npPicArray(7) = Homepage.npPictureBox8
        For i As Integer = 0 To 7 Step 1
            Dim poster = NowPlayingPosterPaths(i)
            ' File.Exists returns False for Nothing, so slots left empty by an early stop are
            ' skipped rather than throwing.
            If File.Exists(poster) Then
                ' ReadAllBytes closes the file before the image is built, so the poster on disk is
                ' not held open by the picture box and a later download can overwrite it.
                npPicArray(i).Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(poster)))
            End If
        Next i
    End Sub
End Class
