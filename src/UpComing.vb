' Fetches the first page of upcoming movies through the Tmdb client, saves up to eight posters
' into a given folder and shows them in Homepage's eight uc labels and picture boxes.
' downloadUpcomingInfo fills the upComingPosterPaths field slot by slot and then calls
' assignPosters, which reads that field back to load the images. Clicking any poster box hides
' Homepage and shows Movie_Details.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports WatTmdb.V3

Public Class Upcoming

    Public movieName As String

    ''' <summary>
    ''' Holds eight slots, 0 to 7, matching the label and picture box arrays. Each slot holds a
    ''' saved poster path, "No Poster", or Nothing if the loop never reached it, and values persist
    ''' between calls.
    ''' </summary>
    Dim upComingPosterPaths(7) As String


    'This function downloads  in the Posters of the upcoming movies
    'And also assigns their titles to the labels

    Public Sub downloadUpcomingInfo(ByVal upComingfolderLocation)

        Dim lbl(7) As Label

        lbl(0) = Homepage.ucLabel1
        lbl(1) = Homepage.ucLabel2
        lbl(2) = Homepage.ucLabel3
        lbl(3) = Homepage.ucLabel4
        lbl(4) = Homepage.ucLabel5
        lbl(5) = Homepage.ucLabel6
        lbl(6) = Homepage.ucLabel7
        lbl(7) = Homepage.ucLabel8

        Dim pic(7) As PictureBox

        pic(0) = Homepage.ucPictureBox1
        pic(1) = Homepage.ucPictureBox2
        pic(2) = Homepage.ucPictureBox3
        pic(3) = Homepage.ucPictureBox4
        pic(4) = Homepage.ucPictureBox5
        pic(5) = Homepage.ucPictureBox6
        pic(6) = Homepage.ucPictureBox7
        pic(7) = Homepage.ucPictureBox8

        Dim client = New Tmdb("YOUR_TMDB_API_KEY")

        Try

            Dim movies As TmdbUpcoming
            ' Only results 0 to 7 are used. If the page returns fewer than eight, results(i)
            ' throws, the outer Catch ends the loop early, and later slots keep their old values.
            movies = client.GetUpcomingMovies(1, "en")


            For i = 0 To 7

                Dim pstrPath As String = movies.results(i).poster_path
                Dim mvName As String = movies.results(i).title

                Dim webClient = New System.Net.WebClient()
                Dim generalFunctions As New General_Functions

                ' The cleaned title is used only for the file name, while the raw title goes to
                ' the label and the control name, so two movies with the same cleaned title write
                ' the same file.
                Dim movieTitle = generalFunctions.removeSpecialCharacters(mvName)


                'This combination of Try Catch Blocks downlserhwar w keno keda hayfidak kowayes w a3red al size iltaly 3ayzo w ziha w aslen ant
                'mestakfy bel original w 500 w 342 w 185 w 154 w 92 w measkna
                Try '============================================================================================================================
                    ' Sizes are tried from largest to smallest: original, w500, w342, w185, w154,
                    ' w92. The first download that succeeds records the path, sets the label,
                    ' stores the title in the box's Name, wires the click handler and moves to the
                    ' next movie with Continue For. A failed download falls through to the next
                    ' size.
                    Dim pstrPath1 As String = "http://cf2.imgobject.com/t/p/original" & pstrPath
                    webClient.DownloadFile(pstrPath1, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    ' Each call to downloadUpcomingInfo adds another subscription, so after two
                    ' calls one click runs pic_Click twice.
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex As Exception
                End Try

                Try
                    Dim pstrPath500 As String = "http://cf2.imgobject.com/t/p/w500" & pstrPath
                    webClient.DownloadFile(pstrPath500, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex1 As Exception
                End Try

                Try
                    Dim pstrPath342 As String = "http://cf2.imgobject.com/t/p/w342" & pstrPath
                    webClient.DownloadFile(pstrPath342, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex2 As Exception
                End Try

                Try
                    Dim pstrPath185 As String = "http://cf2.imgobject.com/t/p/w185" & pstrPath
                    webClient.DownloadFile(pstrPath185, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex3 As Exception
                End Try

                Try
                    Dim pstrPath154 As String = "http://cf2.imgobject.com/t/p/w154" & pstrPath
                    webClient.DownloadFile(pstrPath154, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex4 As Exception
                End Try

                Try
                    Dim pstrPath92 As String = "http://cf2.imgobject.com/t/p/w92" & pstrPath
                    webClient.DownloadFile(pstrPath92, upComingfolderLocation + "\" + movieTitle + ".jpg")
                    webClient.Dispose()
                    upComingPosterPaths(i) = upComingfolderLocation + "\" + movieTitle + ".jpg"
                    lbl(i).Text = mvName
                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                    Continue For
                Catch ex5 As Exception

                    ' If even w92 fails, the slot still gets its title and click handler but no
                    ' file, and then falls through to be marked "No Poster".
                    lbl(i).Text = mvName

                    pic(i).Name = mvName
                    AddHandler pic(i).Click, AddressOf pic_Click
                End Try
                webClient.Dispose()

                'what if image doesn't exist
                upComingPosterPaths(i) = "No Poster"

            Next

        Catch ex As Exception

        End Try

        ' This runs even when the fetch or the loop threw, so slots filled before the error still
        ' get their images.
        assignPosters()

    End Sub

    ''' <summary>
    ''' sender is ignored, so every poster box opens the same Movie_Details form whichever title was
    ''' clicked.
    ''' </summary>
    Private Sub pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Homepage.Hide()
        Movie_Details.Show()


    End Sub


    Public Sub assignPosters()

        Dim pic(7) As PictureBox

        pic(0) = Homepage.ucPictureBox1
        pic(1) = Homepage.ucPictureBox2
        pic(2) = Homepage.ucPictureBox3
        pic(3) = Homepage.ucPictureBox4
        pic(4) = Homepage.ucPictureBox5
        pic(5) = Homepage.ucPictureBox6
        pic(6) = Homepage.ucPictureBox7
        pic(7) = Homepage.ucPictureBox8

        For i = 0 To 7

            ' File.Exists returns False for Nothing, and "No Poster" normally names no file, so
            ' those boxes keep their previous image.
            If (File.Exists(upComingPosterPaths(i))) Then
                ' The bytes are read into a MemoryStream first, so the image does not keep the
                ' file open and a later download can overwrite the same path.
                pic(i).Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(upComingPosterPaths(i))))
            End If

        Next

    End Sub




End Class
