''' <summary>
''' The rules the details screen rests on.
''' </summary>
Public Class DetailsRulesTests

    ''' <summary>
    ''' Gives each named icon in the working folder's art its own width, so the one shown tells
    ''' which was chosen.
    ''' </summary>
    Private Shared Function MarkIcons(folder As String, names As String(), fileName As Func(Of String, String)) As Dictionary(Of Integer, String)
        ' Widths are the keys, and each icon gets a different one, so no two names can share a
        ' key.
        Dim widths As New Dictionary(Of Integer, String)
        For i = 0 To names.Length - 1
            ' The icon path is the work folder's Movie Contents\Resources, then folder, then
            ' fileName of the name, so the same helper serves the certification folders with their
            ' folder.png and the logos named after themselves.
            Dim icon = Path.Combine(Ui.WorkFolder, "Movie Contents", "Resources", folder, fileName(names(i)))
            ' CreateDirectory also makes any missing parent folders and does nothing when the
            ' folder already exists.
            Directory.CreateDirectory(Path.GetDirectoryName(icon))
            ' The width is 20 plus the index: for the certifications G is 20 wide, PG 21, 12A 22,
            ' 15 23, 18 24 and U 25.
            Using picture As New Bitmap(20 + i, 10)
                picture.Save(icon, Imaging.ImageFormat.Png)
            End Using
            widths(20 + i) = names(i)
        Next
        Return widths
    End Function

    <Fact>
    Public Sub LoadCertificationShowsTheUkIconForUsAndUkRatings()
        Dim codes = {"G", "PG", "12A", "15", "18", "U"}
        Ui.Run(Sub()
                   Dim icons = MarkIcons(Path.Combine("Certifications", "United Kingdom", "Small"), codes, Function(c) Path.Combine(c, "folder.png"))
                   Dim details = Ui.Forms.Movie_Details
                   ' loadCertification is a non-public instance method, so it is reached through
                   ' reflection and called with the rating as its only argument.
                   Dim load = details.GetType().GetMethod("loadCertification", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                   ' Each entry is "rating=expected icon": US ratings map to UK ones (PG-13 to
                   ' 12A, R to 15, NC-17 to 18), and UK codes map to themselves.
                   For Each rating In {"G=G", "PG-13=12A", "R=15", "NC-17=18", "15=15", "U=U"}
                       ' The box is cleared before each call, so an icon left from the previous
                       ' rating cannot pass the check.
                       details.certificationPictureBox.Image = Nothing
                       load.Invoke(details, {rating.Split("="c)(0)})
                       ' The shown width leads back to the chosen icon: for R the image is 23
                       ' wide, which maps to "15".
                       Assert.Equal(rating.Split("="c)(1), icons(details.certificationPictureBox.Image.Width))
                   Next
                   details.certificationPictureBox.Image = Nothing
                   ' NR has no mapping, so the box must stay empty after the call.
                   load.Invoke(details, {"NR"})
                   Assert.Null(details.certificationPictureBox.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub DetailsJoinUpToThreeGenresAndMatchFlagsAndStudio()
        Ui.Run(Sub()
                   Ui.Forms.Homepage.movieName = "Paper Moons of Valdoria"
                   Ui.Forms.Movie_Details.Close()
                   Ui.Forms.Movie_Details.Show()
                   Dim details = Ui.Forms.Movie_Details
                   ' The film's genres are joined with a comma and a space, and three are shown.
                   Assert.Equal("Animation, Family, Comedy", details.genreLabel2.Text)
                   Assert.NotNull(details.countryPictureBox1.Image)
                   Assert.NotNull(details.countryPictureBox2.Image)
                   Assert.Null(details.countryPictureBox3.Image)
                   ' editCountries keeps four slots, filled in order; the two unused ones stay
                   ' Nothing, just as the third flag box stays empty.
                   Assert.Equal({"US", "FR", Nothing, Nothing}, details.editCountries)
                   Assert.NotNull(details.productionCompanyPictureBox2.Image)
                   Assert.Equal("Oakhurst Animation", details.editProductionCompany)
                   Assert.Null(details.posterPictureBox2.Image)
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub BadgesFollowTheVideosHeightChannelsAndAudioFormat()
        ' Video heights with their scan letter, channel counts and audio formats each get their
        ' own icon, and so their own width.
        Dim logos = {"540p", "720i", "720p", "1080p", "2", "6", "AAC", "AC-3"}
        Ui.Run(Sub()
                   Dim icons = MarkIcons("Logos", logos, Function(l) l & ".png")
                   Dim details = Ui.Forms.Movie_Details
                   ' Each entry is "file=expected badges", listed in the order quality, channels,
                   ' format.
                   For Each video In {"Saltwind.mkv=720p 6 AAC", "Midnight Ferry.mkv=720i 2 AC-3"}
                       Dim folder = Ui.NewFolder("badges")
                       ' Each video gets a new folder, so getFileHeaders reads only that one file.
                       File.Copy(Path.Combine(Ui.Repository, "tests", "data", video.Split("="c)(0)), Path.Combine(folder, video.Split("="c)(0)))
                       details.getFileHeaders(folder)
                       ' The three boxes are read in badge order, and each width maps back to a
                       ' logo name, for example "720p 6 AAC".
                       Dim shown = {details.videoQualityPictureBox, details.audioChannelPictureBox, details.audioFormatPictureBox}.Select(Function(p) icons(p.Image.Width))
                       Assert.Equal(video.Split("="c)(1), String.Join(" ", shown))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PosterFallsBackToTheNextSizeWhenTheLargestFails()
        Ui.Run(Sub()
                   Dim details = Ui.Forms.Movie_Details
                   ' The library's configuration is reused with only its poster sizes replaced.
                   Dim config = New WatTmdb.V3.Tmdb("test").GetConfiguration()
                   config.images.poster_sizes.Clear()
                   ' The list ends with a size the server cannot serve; the test expects that
                   ' failure to fall back to w92, giving a 92 pixel wide poster.
                   config.images.poster_sizes.AddRange({"w92", "bogus"})
                   details.sizes = config
                   details.fetchPoster("The Copper Orchard", "/copper-orchard-poster1.jpg")
                   ' The label shows the fetched poster's width and height as "W x H".
                   Assert.Equal("92 x 138", details.imgResolutionLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DetailsFindTheDirectorTheGbCertificationAndTheBadges()
        ' The expected name is fetched from the same service by person id, so the check does not
        ' rely on a fixed name.
        Dim director As String = New WatTmdb.V3.Tmdb("test").GetPersonInfo(205).name
        Dim folder = Ui.NewFolder("video")
        File.Copy(Path.Combine(Ui.Repository, "tests", "data", "Saltwind.mkv"), Path.Combine(folder, "Saltwind.mkv"))
        Ui.Run(Sub()
                   Dim details = Ui.Forms.Movie_Details
                   ' open closes the current details and takes a new form, so each title is loaded
                   ' afresh; the lambda updates the shared details variable that the checks read.
                   Dim open = Sub(title As String, location As String)
                                  Ui.Forms.Homepage.movieName = title
                                  Ui.Forms.Homepage.movieLocation = location
                                  details.Close()
                                  details = Ui.Forms.Movie_Details
                                  details.Show()
                              End Sub
                   ' The director is listed after the writer in this film's crew.
                   open("Lanterns Over Kessick", "")
                   Assert.Equal(director, details.directorLabel2.Text)
                   ' A certification released only in "GB".
                   open("A Quiet Cartographer", "")
                   ' A certification stored only under GB must still give an icon.
                   Assert.NotNull(details.certificationPictureBox.Image)
                   ' Released in neither the US nor GB, yet the video's badges show.
                   open("Winter in Castellane", folder)
                   ' The badges come from the video in the folder, even though the film has no US
                   ' or GB release.
                   Assert.NotNull(details.videoQualityPictureBox.Image)
                   details.Close()
                   ' The location is cleared so that later tests do not open this folder.
                   Ui.Forms.Homepage.movieLocation = ""
               End Sub)
    End Sub
End Class
