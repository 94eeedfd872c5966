Imports System.IO

Partial Public Class Movie_Details
    Inherits System.Windows.Forms.Form

#Region "Splitting up my code into different threads so as to negate perfomance issues"
    Private Function fetchData()
        Dim result, m As Object
        Dim certification As String
        Dim loct_Movie_Name As String
        Dim loct_Movie_ID, grabReleases As Object
        Dim loct_Release_Date As Date
        ' Any exception in this block abandons every later step, including getFileHeaders. Fields
        ' set before the failure keep the new film's values, and fields after it keep whatever
        ' they held before.
        Try
            loct_Movie_Name = Homepage.movieName
            result = api.SearchMovie(loct_Movie_Name, 1) 'Use the API to search for the movie
            ' Only the first search hit is used. If the search returns no results, this indexing
            ' throws and nothing below runs.
            loct_Movie_ID = result.results(0).id 'Extract the ID of the movie
            ' This is only reached once a hit exists, so previousMovieName always names a film
            ' that was actually found.
            previousMovieName = loct_Movie_Name  'Save the movie name to avoid clutter
            m = api.GetMovieInfo(loct_Movie_ID, "en") 'Get the basic info of the movie, this will be stored all over this subroutine
            'Extracting ID of trailer and passing it to the Player object
            trailerID = loct_Movie_ID
            adultLabel.Text = m.adult
            ' The "n" format adds group separators and two decimals in the current culture, so
            ' 1500000 shows as "1,500,000.00" under en-US.
            budgetLabel2.Text = String.Format("{0:n}", m.budget)
            overviewTextBox.Text = m.overview
            ' For example, 12.3456 shows as "12.35".
            popularityLabel2.Text = Format(m.popularity, "0.00") 'View the popularity up to two decimal places  
            StarRate1.Value = m.vote_average
            ' CInt rounds halves to even, so 7.5 gives "8 / 10" and 6.5 gives "6 / 10". The stars
            ' get the unrounded value.
            ratingLabel2.Text = CInt(m.vote_average).ToString & " / 10"
            loct_Release_Date = m.release_date
            ' The month name follows the current culture, for example "March 2010".
            releaseDateLabel2.Text = loct_Release_Date.ToString("MMMM yyyy")
            revenueLabel2.Text = String.Format("{0:n}", m.revenue)
            runtimeLabel2.Text = m.runtime.ToString & " mins"
            taglineLabel.Text = "  " + m.tagline.ToUpper
            titleLabel.Text = m.title
            homepageURL = m.homepage
            dateTimeLabel.Text = loct_Release_Date.ToString("yyyy")
#Region "Grabbing the countries in which the movie was made, in its own Try-Catch block as the extraction of movie countries takes a backseat to the rest."
            Dim iso_3166_1 As String
            Dim orgno As Integer
            Try

                ' An exception at any index ends the loop for the remaining countries. Flags
                ' already loaded stay.
                For orgno = 0 To (m.production_countries.Count - 1)
                    iso_3166_1 = (m.production_countries.Item(orgno).iso_3166_1).ToString
                    ' The flag file name is the country code plus ".png", matched without regard
                    ' to case.
                    fetchCountries(iso_3166_1 & ".png", orgno) 'Once obtained, we can move on to working out which image to pair with the string found
                    editCountries(orgno) = iso_3166_1 'Used on the Edit form
                Next
            Catch ex As Exception
            End Try
#End Region
#Region "Attempting to discover the movie company production logo so we can source it from our database, in its own Try-Catch block as this takes a backseat to the rest."
            Try
                Dim movieCompany As String
                movieCompany = m.production_companies.Item(0).name.ToString()
                fetchCompany(movieCompany)
                editProductionCompany = movieCompany
            Catch ex As Exception
            End Try
#End Region
            fetchActors(loct_Movie_ID)
            fetchPoster(m.title, m.poster_path)
            MovieName = m.title
            fetchBackdrop(m.title, m.backdrop_path)
#Region "Grabbing up to three genres, beginning with the first genre"
            Dim genre1, genre2, genre3 As Object
            ' Each deeper genre is tried only if the one before it succeeded. Any genre after the
            ' third is ignored. With three genres the result reads "Action, Drama, Comedy".
            Try
                genre1 = (m.genres(0).name)
                genreLabel2.Text = genre1
#Region "Moving onto the second genre should it exist"
                Try
                    genre2 = (m.genres(1).name)
                    genreLabel2.Text = (genreLabel2.Text + ", " + genre2)
#Region "Moving onto the third genre should it exist"
                    Try
                        genre3 = (m.genres(2).name)
                        genreLabel2.Text = (genreLabel2.Text + ", " + genre3)
                    Catch ex As Exception
                    End Try 'Genre 3
#End Region
                Catch ex As Exception
                End Try 'Genre 2
#End Region
            Catch ex As Exception
            End Try 'Genre 1
#End Region
            'Retrieve the certification of the movie
            grabReleases = api.GetMovieReleases(loct_Movie_ID)

            certification = Nothing
            ' The first entry whose code is "us" or "gb" (the United Kingdom's code) wins,
            ' whichever comes first in the list. The code is lowercased, so "US" also matches.
            For loop_Countries = 0 To grabReleases.countries.Count - 1
                If grabReleases.countries(loop_Countries).iso_3166_1.tolower.ToString = "us" Then
                    certification = grabReleases.countries(loop_Countries).certification.ToString
                    loadCertification(certification)
                    editCertification = certification
                    Exit For
                ElseIf grabReleases.countries(loop_Countries).iso_3166_1.tolower.ToString = "gb" Then
                    certification = grabReleases.countries(loop_Countries).certification.ToString
                    loadCertification(certification)
                    editCertification = certification
                    Exit For
                End If
            Next
            getFileHeaders(Homepage.movieLocation)
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Empties every picture box, so that a box the next film does not fill is left blank instead
    ''' of keeping an image from the film before.
    ''' </summary>
    Private Sub clearAllPreviousData()
        adultLabel.Text = ""
        budgetLabel2.Text = ""
        overviewTextBox.Text = ""
        popularityLabel2.Text = ""
        StarRate1.Value = 0
        ratingLabel2.Text = ""
        releaseDateLabel2.Text = ""
        revenueLabel2.Text = ""
        runtimeLabel2.Text = ""
        taglineLabel.Text = ""
        titleLabel.Text = ""
        homepageURL = ""
        Try
            countryPictureBox1.Image = Nothing
            countryPictureBox2.Image = Nothing
            countryPictureBox3.Image = Nothing
            countryPictureBox4.Image = Nothing
        Catch ex As Exception
        End Try
        Try
            productionCompanyPictureBox2.Image = Nothing
        Catch ex As Exception
        End Try
        Try
            posterPictureBox2.Image = Nothing
        Catch ex As Exception
        End Try
        Try
            movieDetailsPanel.BackgroundImage = Nothing
        Catch ex As Exception
        End Try
        directorLabel2.Text = ""
        budgetLabel2.Text = ""
        castTextBox.Controls.Clear()
        characterTextBox.Controls.Clear()
        genreLabel2.Text = ""
        Try
            certificationPictureBox2.Image = Nothing
            videoQualityPictureBox.Image = Nothing
            audioChannelPictureBox.Image = Nothing
            audioFormatPictureBox.Image = Nothing
        Catch ex As Exception
        End Try
        imgResolutionLabel.Text = ""
        Try
            certificationPictureBox.Image = Nothing
        Catch ex As Exception
        End Try

    End Sub
#End Region
    ''' <summary>
    ''' The Media_Info instance is local and is not kept after the call.
    ''' </summary>
    Public Sub getFileHeaders(movieLocation As String)
        Dim m As Media_Info = New Media_Info()
        m.getMediaInfo(movieLocation)
    End Sub
    Private Sub fetchCountries(countryName, CountryNo)
        ' All resource paths are built from the process's current directory, not the executable's
        ' folder.
        Dim Country_Dir As DirectoryInfo = New DirectoryInfo(Directory.GetCurrentDirectory & "\Movie Contents\Resources\Flag_Icons")
        Dim picture_System_Files() As FileInfo = Country_Dir.GetFiles()
        Dim system_File As FileInfo = Nothing
        For Each system_File In picture_System_Files
            If system_File.Name.ToLower = countryName.tolower Then
                ' Indexes 0 to 2 each have their own box. Every index from 3 up goes to
                ' countryPictureBox4, so later countries replace earlier ones there.
                Select Case CountryNo
                    Case 0
                        Dim FileName As String = system_File.FullName
                        ' Create New instance of FileStream class 
                        ' by specifying different parameters 
                        Using fstream As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                            countryPictureBox1.Image = Image.FromStream(fstream)
                        End Using
                    Case 1
                        Dim FileName As String = system_File.FullName
                        ' Create New instance of FileStream class 
                        ' by specifying different parameters 
                        Using fstream As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                            countryPictureBox2.Image = Image.FromStream(fstream)
                        End Using
                    Case 2
                        Dim FileName As String = system_File.FullName
                        ' Create New instance of FileStream class 
                        ' by specifying different parameters 
                        Using fstream As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                            countryPictureBox3.Image = Image.FromStream(fstream)
                        End Using
                    Case Else
                        Dim FileName As String = system_File.FullName
                        ' Create New instance of FileStream class 
                        ' by specifying different parameters 
                        Using fstream As New FileStream(FileName, FileMode.Open, FileAccess.Read)
                            countryPictureBox4.Image = Image.FromStream(fstream)
                        End Using
                End Select
            End If
        Next
    End Sub

    Private Sub fetchCompany(CompanyName)
        Dim Studios_Path As String
        Dim Studio_Directory As DirectoryInfo
        Dim studio_System_Files() As DirectoryInfo
        Studios_Path = Directory.GetCurrentDirectory() + "\Movie Contents\Resources\Studios"
        Studio_Directory = New DirectoryInfo(Studios_Path)
        Try
            studio_System_Files = Studio_Directory.GetDirectories()
            ' Folders are checked in the order GetDirectories returns them, and the first match
            ' wins.
            For Studio_SubDirectory As Integer = 0 To studio_System_Files.Count - 1
                ' This is a substring match, so the company name "Studio" would pick a folder
                ' named "Big Studio Pictures".
                If studio_System_Files(Studio_SubDirectory).Name.ToLower.Contains(CompanyName.tolower) Then
                    ' Each studio folder must hold a folder.png. If it is missing, this throws,
                    ' the Catch swallows it, and no logo is shown.
                    Using fstream As New FileStream(studio_System_Files(Studio_SubDirectory).FullName & "\folder.png", FileMode.Open, FileAccess.Read)
                        productionCompanyPictureBox2.Image = Image.FromStream(fstream)
                    End Using
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

#Region "Exact Certification icons depending on certification"
    Private Sub checkForCertificationIcon(certification As Object)
        Dim GetCertificationDirectory As String
        Dim DirectoryArray As String() 'This holds all the certifications available for the certifications icon  

        ' Only the UK small icon set is searched, so US ratings must already have been translated
        ' to UK codes by loadCertification.
        GetCertificationDirectory = Directory.GetCurrentDirectory() + "\Movie Contents\Resources\Certifications\United Kingdom\Small"
        If Directory.Exists(GetCertificationDirectory) Then 'Ensuring that the folder of the certification will show up
            DirectoryArray = Directory.GetDirectories(GetCertificationDirectory)
            For CertificationCounter As Integer = 0 To (DirectoryArray.Count - 1)
                Dim fullFileName As String = DirectoryArray(CertificationCounter)
                Dim splitNameIntoArray() As String = fullFileName.Split("\"c, "/"c)
                Dim fileNameWithOutExtension = splitNameIntoArray(splitNameIntoArray.Count - 1)
                ' The folder name must equal the code exactly, including case.
                If fileNameWithOutExtension = (certification) Then
                    certificationPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(GetCertificationDirectory + "\" + fileNameWithOutExtension + "\folder.png"))) ''The overall directory plus the name without extension plus folder.png

                    Exit For
                End If
            Next
        End If
    End Sub

#End Region
    ''' <summary>
    ''' US ratings are mapped to UK folder names: PG-13 to 12A, R to 15, and NC-17 to 18. UK codes
    ''' pass through unchanged. Any other value, including an empty one, leaves the icon unchanged.
    ''' </summary>
    Private Sub loadCertification(certification As Object)
        Select Case certification
            Case "G"
                Me.checkForCertificationIcon("G")
            Case "PG"
                Me.checkForCertificationIcon("PG")
            Case "PG-13"
                Me.checkForCertificationIcon("12A")
            Case "R"
                Me.checkForCertificationIcon("15")
            Case "NC-17"
                Me.checkForCertificationIcon("18")
            Case "12"
                Me.checkForCertificationIcon("12")
            Case "12A"
                Me.checkForCertificationIcon("12A")
            Case "15"
                Me.checkForCertificationIcon("15")
            Case "18"
                Me.checkForCertificationIcon("18")
            Case "PG"
                Me.checkForCertificationIcon("PG")
            Case "R18"
                Me.checkForCertificationIcon("R18")
            Case "U"
                Me.checkForCertificationIcon("U")
        End Select
    End Sub

End Class
