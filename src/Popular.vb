''' <summary>
''' Fetches the first page of popular movies through the Tmdb client and fills eight Homepage slots
''' with them, each slot being a label and a picture box. For each of the first eight results, the
''' poster is downloaded into the given folder, trying a fixed sequence of image sizes until one
''' succeeds. The local file path, or "No Poster", is stored in popularPosterPaths. assignPosters
''' then loads those files into the picture boxes, so downloadPopularInfo must run before it.
''' </summary>
Public Class Popular
    ''' <summary>
    ''' Slot-indexed local poster paths (0 to 7), written by downloadPopularInfo and read by
    ''' assignPosters.
    ''' </summary>
    Dim popularPosterPaths(7) As String
    Public api
    Public sizes
    Public Sub downloadPopularInfo(PopularfolderLocation)
        Dim pLabels(7) As Label
        pLabels(0) = Homepage.pLabel1
        pLabels(1) = Homepage.pLabel2
        pLabels(2) = Homepage.pLabel3
        pLabels(3) = Homepage.pLabel4
        pLabels(4) = Homepage.pLabel5
        pLabels(5) = Homepage.pLabel6
        pLabels(6) = Homepage.pLabel7
        pLabels(7) = Homepage.pLabel8

        Dim pictureBoxes(7) As PictureBox
        pictureBoxes(0) = Homepage.pPictureBox1
        pictureBoxes(1) = Homepage.pPictureBox2
        pictureBoxes(2) = Homepage.pPictureBox3
        pictureBoxes(3) = Homepage.pPictureBox4
        pictureBoxes(4) = Homepage.pPictureBox5
        pictureBoxes(5) = Homepage.pPictureBox6
        pictureBoxes(6) = Homepage.pPictureBox7
        pictureBoxes(7) = Homepage.pPictureBox8

        ' A new client and configuration are created on every call, replacing any earlier ones
        ' held in the public fields.
        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
        sizes = api.GetConfiguration

        Try
            Dim i As Integer

            For i = 0 To 7
                Dim wClient As New System.Net.WebClient

                ' Requests page 1 in English. If it holds fewer than i+1 results, the exception
                ' reaches the outer Catch, which ends the loop; the remaining slots keep their
                ' earlier paths.
                Dim releasedMovies = api.GetPopularMovies(1, "en")
                Dim path = releasedMovies.results(i).poster_path
                Dim title = releasedMovies.results(i).title

                'Temp string to save title without special characters
                Dim general As New General_Functions
                ' The cleaned title becomes the file name, so two titles that clean to the same
                ' text write the same file.
                Dim tempString = general.removeSpecialCharacters(title)

                Dim posterW185, posterW342, posterW500, posterOriginal
                Dim posterW154, posterW92

                ' Sizes are tried in this order: w185, w342, w500, original, w154, w92. For
                ' example, if w185 throws and w342 downloads, the w342 file is saved and the rest
                ' are skipped.
                Try
                    posterW185 = "http://cf2.imgobject.com/t/p/w185" + path
                    wClient.DownloadFile(posterW185, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    ' Skips the remaining size attempts and the "No Poster" assignment for this
                    ' slot.
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    posterW342 = "http://cf2.imgobject.com/t/p/w342" + path
                    wClient.DownloadFile(posterW342, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    posterW500 = "http://cf2.imgobject.com/t/p/w500" + path
                    wClient.DownloadFile(posterW500, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    posterOriginal = "http://cf2.imgobject.com/t/p/original" + path
                    wClient.DownloadFile(posterOriginal, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    posterW154 = "http://cf2.imgobject.com/t/p/w154" + path
                    wClient.DownloadFile(posterW154, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    posterW92 = "http://cf2.imgobject.com/t/p/w92" + path
                    wClient.DownloadFile(posterW92, PopularfolderLocation + "\" + tempString + ".jpg")
                    wClient.Dispose()
                    popularPosterPaths(i) = PopularfolderLocation + "\" + tempString + ".jpg"

                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                    ' When even w92 fails, the label and click handler are still set, so the slot
                    ' shows its title without an image.
                    pLabels(i).Text = title
                    pictureBoxes(i).Name = title
                    AddHandler pictureBoxes(i).Click, AddressOf pic_Click
                End Try
                wClient.Dispose()

                ' Reached only after all six downloads have thrown; the marker is not an existing
                ' file, so assignPosters leaves this picture box empty.
                popularPosterPaths(i) = "No Poster"

            Next
        Catch ex As Exception
        End Try

        ' Runs even if the loop was cut short, loading whatever posters were saved.
        assignPosters()
    End Sub

    ''' <summary>
    ''' Shared by all eight picture boxes; it switches from Homepage to Movie_Details without
    ''' reading which box was clicked.
    ''' </summary>
    Private Sub pic_Click(sender As Object, e As EventArgs)
        Homepage.Hide()
        Movie_Details.Show()

    End Sub

    Public Sub assignPosters()
        Dim i As Integer

        Dim pictureBoxes(7) As PictureBox
        pictureBoxes(0) = Homepage.pPictureBox1
        pictureBoxes(1) = Homepage.pPictureBox2
        pictureBoxes(2) = Homepage.pPictureBox3
        pictureBoxes(3) = Homepage.pPictureBox4
        pictureBoxes(4) = Homepage.pPictureBox5
        pictureBoxes(5) = Homepage.pPictureBox6
        pictureBoxes(6) = Homepage.pPictureBox7
        pictureBoxes(7) = Homepage.pPictureBox8

        For i = 0 To 7
            ' Skips "No Poster" entries and slots never filled, since neither names an existing
            ' file.
            If (IO.File.Exists(popularPosterPaths(i))) Then
                ' Loading from a copy of the bytes in memory means the image does not stay tied to
                ' the file on disk.
                pictureBoxes(i).Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(popularPosterPaths(i))))
            End If
        Next
    End Sub
End Class
