''' <summary>
''' The details screen from its starts, its dialogs, and the way back.
''' </summary>
Public Class DetailsTests
    ''' <summary>
    ''' Declared As Object, so each call and member on it, such as crew or cast, is resolved at run
    ''' time.
    ''' </summary>
    Private Shared ReadOnly api As Object = New WatTmdb.V3.Tmdb("test", "en")

    ''' <summary>
    ''' Opens the details as a click in the collection browser does, so the movie icons show.
    ''' </summary>
    Private Shared Function OpenDetails(title As String, Optional location As String = "") As SolviRa.Movie_Details
        ' These home page fields are read when the details load; closing and then showing the form
        ' makes it load again with them.
        Ui.Forms.Homepage.movieName = title
        Ui.Forms.Homepage.movieLocation = location
        Ui.Forms.Homepage.previousForm = "Collection Browser"
        Ui.Forms.Homepage.hideMovieIcons = False
        Ui.Forms.Movie_Details.Close()
        Ui.Forms.Movie_Details.Show()
        Return Ui.Forms.Movie_Details
    End Function

    ''' <summary>
    ''' A folder holding the given test videos, as a movie's folder in the collection.
    ''' </summary>
    Private Shared Function MovieFolder(ParamArray videos As String()) As String
        Dim folder = Ui.NewFolder("movie")
        For Each video In videos
            ' Each named video is copied from the repository's tests\data folder into a new
            ' folder.
            File.Copy(Path.Combine(Ui.Repository, "tests", "data", video), Path.Combine(folder, video))
        Next
        ' The path is rebuilt as parent, backslash, name, the same form in which the browser
        ' passes a movie's location.
        Return Path.GetDirectoryName(folder) & "\" & Path.GetFileName(folder)
    End Function

    Private Shared Function Centre(picture As Image) As Color
        ' The middle pixel is enough to tell two images apart; a 30 by 45 picture is read at (15,
        ' 22).
        Return CType(picture, Bitmap).GetPixel(picture.Width \ 2, picture.Height \ 2)
    End Function

    <Fact>
    Public Sub HomeTileOpensTheFilmsDetails()
        ' The cast is fetched before the run so the expectations come from the same service the
        ' screen uses.
        Dim cast = api.GetMovieCast(1005)
        Ui.Run(Sub()
                   Dim home = Ui.Forms.Homepage
                   home.Show()
                   ' The eight tiles are npLabel1 to npLabel8; First fails if none of them reads
                   ' "Saltwind".
                   Dim tile = Enumerable.Range(1, 8).First(Function(i) Ui.Member(home, "npLabel" & i).Text = "Saltwind")
                   ' The picture box with the same number as the label is the one clicked.
                   Ui.Raise(Ui.Member(home, "npPictureBox" & tile), "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Dim details = Ui.Forms.Movie_Details
                   Assert.True(details.Visible)
                   Assert.Equal("Saltwind", details.titleLabel.Text)
                   ' The tagline is shown in upper case after two leading spaces.
                   Assert.Equal("  THE STORM IS ONLY THE BEGINNING.", details.taglineLabel.Text)
                   ' Only the year of the release date is shown.
                   Assert.Equal("2021", details.dateTimeLabel.Text)
                   Assert.Equal("Action, Adventure, Thriller", details.genreLabel2.Text)
                   Assert.Equal("134 mins", details.runtimeLabel2.Text)
                   ' For this film the first crew entry is the director.
                   Assert.Equal(cast.crew(0).name, details.directorLabel2.Text)
                   ' The first nine cast members appear as link labels, in the service's order,
                   ' with their characters in a second column alongside.
                   Assert.Equal(Enumerable.Range(0, 9).Select(Function(i) CStr(cast.cast(i).name)), details.castTextBox.Controls.OfType(Of LinkLabel).Select(Function(l) l.Text))
                   Assert.Equal(Enumerable.Range(0, 9).Select(Function(i) CStr(cast.cast(i).character)), details.characterTextBox.Controls.OfType(Of LinkLabel).Select(Function(l) l.Text))
                   ' Every picture box among the cast has an image.
                   Assert.True(details.castTextBox.Controls.OfType(Of PictureBox).All(Function(p) p.Image IsNot Nothing))
                   Assert.NotNull(details.countryPictureBox1.Image)
                   Assert.NotNull(details.productionCompanyPictureBox2.Image)
                   Assert.NotNull(details.certificationPictureBox.Image)
                   Assert.NotNull(details.posterPictureBox2.Image)
                   ' The resolution label must describe the poster actually shown, as "W x H".
                   Assert.Equal(details.posterPictureBox2.Image.Width & " x " & details.posterPictureBox2.Image.Height, details.imgResolutionLabel.Text)
                   Assert.NotNull(details.movieDetailsPanel.BackgroundImage)
                   ' No location was given, so there is no video to play and the play icon stays
                   ' hidden.
                   Assert.False(details.playPictureBox.Visible)
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SecondVisitShowsTheCachedPosterAndBackdropAndTheRest()
        Ui.Run(Sub()
                   ' The first opening stores the poster and the backdrop; the second must show
                   ' them from that store.
                   OpenDetails("Ironbark Road")
                   Dim details = OpenDetails("Ironbark Road")
                   Assert.NotNull(details.posterPictureBox2.Image)
                   Assert.NotNull(details.movieDetailsPanel.BackgroundImage)
                   Assert.Equal("Western, Action", details.genreLabel2.Text)
                   Assert.NotNull(details.certificationPictureBox.Image)
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PosterClickShowsTheLargePoster()
        Ui.Run(Sub()
                   Dim details = OpenDetails("Saltwind")
                   ' The checks act on the large poster form, which only the click below opens, so
                   ' they are handed over before the click.
                   Ui.Later(Sub()
                                Assert.NotNull(Ui.Forms.Large_Poster.posterPictureBox.Image)
                                Ui.Raise(Ui.Forms.Large_Poster.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.posterPictureBox2, "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ActorCardShowsThePersonAndOpensAFilmFromTheFilmography()
        ' The actor is the film's first cast member, and the card's expectations come from the
        ' service for that person.
        Dim actor = api.GetMovieCast(1005).cast(0)
        Dim person = api.GetPersonInfo(actor.id)
        Dim films = api.GetPersonCredits(actor.id).cast
        ' The film chosen must differ from Saltwind, so the title check proves that another film
        ' was opened.
        Dim other As String = Enumerable.Range(0, films.Count).Select(Function(i) CStr(films(i).title)).First(Function(t) t <> "Saltwind")
        Ui.Run(Sub()
                   Dim details = OpenDetails("Saltwind")
                   Dim label = details.castTextBox.Controls.OfType(Of LinkLabel).First()
                   ' The checks run against the card once its filmography panel holds at least one
                   ' picture box, as the condition passed with them states.
                   Ui.Later(Sub()
                                Dim card = Ui.Forms.Actors
                                Assert.Equal(person.name, card.nameLabel.Text)
                                Assert.Equal(person.place_of_birth, card.countryLabel.Text)
                                Assert.NotNull(card.mugshotPictureBox.Image)
                                ' The card lists one poster box per film credit, and its count
                                ' label shows the same number.
                                Dim posters = card.Transparent_Panel2.Controls.OfType(Of PictureBox).ToList()
                                Assert.Equal(films.Count, posters.Count)
                                Assert.Equal(CStr(films.Count), card.noOfMoviesLabel.Text)
                                ' Poster boxes are named by film title, so the chosen film is
                                ' found by name.
                                Ui.Raise(posters.First(Function(p) p.Name = other), "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                            End Sub, Function() Ui.Forms.Actors.Transparent_Panel2.Controls.OfType(Of PictureBox).Any())
                   Ui.Raise(label, "LinkClicked", New LinkLabelLinkClickedEventArgs(label.Links(0)))
                   Assert.Equal(other, Ui.Forms.Movie_Details.titleLabel.Text)
                   Ui.Forms.Movie_Details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ActorCardOfAFilmTheSearchDoesNotFindOpensAndCloses()
        Ui.Run(Sub()
                   Dim details = OpenDetails("Saltwind")
                   ' As for a film saved under a title of the user's own, which TMDb does not know.
                   Ui.Forms.Homepage.movieName = "Saltwind Redux"
                   Dim label = details.castTextBox.Controls.OfType(Of LinkLabel).First()
                   Ui.Later(Sub() Ui.Raise(Ui.Forms.Actors.closeLabel, "Click", EventArgs.Empty))
                   ' The details form must be enabled again after the card closes, even though the
                   ' film was not found.
                   Ui.Raise(label, "LinkClicked", New LinkLabelLinkClickedEventArgs(label.Links(0)))
                   ' The card's close hands the details back to the user.
                   Assert.True(details.Enabled)
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TrailerIconHandsTheYouTubeUrlToThePlayer()
        Ui.Run(Sub()
                   Dim details = OpenDetails("Saltwind")
                   Ui.Later(Sub()
                                ' The player must receive the trailer's address exactly as written
                                ' here.
                                Assert.Equal("http://www.youtube.com/v/SwD9xK2mLq4", Ui.Forms.Trailer_Player.AxShockwaveFlash1.Movie)
                                Ui.Raise(Ui.Forms.Trailer_Player.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.trailerPictureBox2, "Click", EventArgs.Empty)
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PlayIconHandsTheVideoButNotTheSampleToTheMediaPlayer()
        Dim folder = MovieFolder("Saltwind.mkv")
        ' A sample file beside the video must not be handed to the player.
        File.WriteAllText(Path.Combine(folder.Replace("\", "/"), "saltwind-sample.mkv"), "sample")
        Ui.Run(Sub()
                   Dim details = OpenDetails("Saltwind", folder)
                   ' Each opening of the player adds its URL, so the count tells how many times it
                   ' was opened.
                   Dim played As New List(Of String)
                   Ui.Later(Sub()
                                played.Add(Ui.Forms.Play_Movie.AxWindowsMediaPlayer1.URL)
                                Ui.Raise(Ui.Forms.Play_Movie.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.playPictureBox, "Click", EventArgs.Empty)
                   Assert.Equal(1, played.Count)
                   ' Only the full video is passed, not the sample beside it.
                   Assert.EndsWith("Saltwind.mkv", played(0))
                   details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PosterAndBackdropSelectorsMakeTheClickedImageTheSavedOne()
        Ui.Run(Sub()
                   Dim details = OpenDetails("Lanterns Over Kessick")
                   ' The centre pixels are taken before any choice, so a changed image can be
                   ' detected afterwards.
                   Dim poster = Centre(details.posterPictureBox2.Image)
                   Dim backdrop = Centre(details.movieDetailsPanel.BackgroundImage)
                   Ui.Later(Sub()
                                ' The last listed poster is clicked, then the selector is closed.
                                Ui.Raise(Ui.Forms.Poster_Selector.posterPanel.Controls.OfType(Of PictureBox).Last(), "Click", EventArgs.Empty)
                                Ui.Raise(Ui.Forms.Poster_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.posterViewerPictureBox, "Click", EventArgs.Empty)
                   ' The poster's centre pixel must differ from the one taken before the choice.
                   Assert.NotEqual(poster, Centre(details.posterPictureBox2.Image))
                   Ui.Later(Sub()
                                Ui.Raise(Ui.Forms.Backdrop_Selector.backdropPanel.Controls.OfType(Of PictureBox).Last(), "Click", EventArgs.Empty)
                                Ui.Raise(Ui.Forms.Backdrop_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.backdropViewerPictureBox, "Click", EventArgs.Empty)
                   Assert.NotEqual(backdrop, Centre(details.movieDetailsPanel.BackgroundImage))
                   ' Reopened, the details show the chosen poster.
                   Dim chosen = Centre(details.posterPictureBox2.Image)
                   ' Reopening must show the chosen poster, so the choice has to be saved and not
                   ' only displayed.
                   Assert.Equal(chosen, Centre(OpenDetails("Lanterns Over Kessick").posterPictureBox2.Image))
                   Ui.Forms.Movie_Details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectorsSetAnImageTheDetailsLackAndListNothingForAnUnknownTitle()
        ' The browser lists a film with a poster before this one, which has none.
        Dim collection = Ui.NewFolder("movies")
        ' Of the two folders only the first has a cached poster, so the browser lists a poster
        ' before the film that has none.
        Directory.CreateDirectory(Path.Combine(collection, "Aardvark Home Video"))
        Directory.CreateDirectory(Path.Combine(collection, "Fennick Hollow"))
        Directory.CreateDirectory(Path.Combine(Ui.WorkFolder, "Movie Contents", "Posters"))
        Using poster As New Bitmap(30, 45)
            poster.Save(Path.Combine(Ui.WorkFolder, "Movie Contents", "Posters", "Aardvark Home Video.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Ui.Run(Sub()
                   SolviRa.My.Settings.movieFolder = collection
                   ' A single No is set up before the browser opens.
                   Ui.Answer(Nothing, "No")
                   Ui.Forms.Collection_Browser.Show()
                   Dim label = Ui.Forms.Collection_Browser.SplitContainer1.Panel1.Controls.Cast(Of Control).Single(Function(c) c.Text = "Fennick Hollow")
                   ' Clicking the label opens the details of the film that has no poster.
                   Ui.Raise(label, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                   ' The film has no poster or backdrop of its own, and the image server lacks its
                   ' third poster and sixth backdrop.
                   Dim details = Ui.Forms.Movie_Details
                   ' A failure's message is answered, so that the assertions below report it.
                   Ui.Answer(Nothing, "OK")
                   Ui.Later(Sub()
                                ' Only boxes whose names start with "p" count as posters; three
                                ' are listed and the third stays empty because the server lacks
                                ' it.
                                Dim boxes = Ui.Forms.Poster_Selector.posterPanel.Controls.OfType(Of PictureBox).Where(Function(p) p.Name.StartsWith("p")).ToList()
                                Assert.Equal(3, boxes.Count)
                                Assert.Null(boxes(2).Image)
                                Ui.Raise(boxes(1), "Click", EventArgs.Empty)
                                Ui.Raise(Ui.Forms.Poster_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.posterViewerPictureBox, "Click", EventArgs.Empty)
                   ' Choosing the second poster gives a film that had no poster an image.
                   Assert.NotNull(details.posterPictureBox2.Image)
                   Ui.Later(Sub()
                                Dim panel = Ui.Forms.Backdrop_Selector.backdropPanel
                                ' Backdrop boxes are named from b0, so b4 is the fifth, which must
                                ' scroll fully into the panel's visible area.
                                Dim fifth = panel.Controls.OfType(Of PictureBox).Single(Function(p) p.Name = "b4")
                                panel.ScrollControlIntoView(fifth)
                                Assert.True(panel.ClientRectangle.Contains(fifth.Bounds))
                                Ui.Raise(fifth, "Click", EventArgs.Empty)
                                Ui.Raise(Ui.Forms.Backdrop_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.backdropViewerPictureBox, "Click", EventArgs.Empty)
                   Assert.NotNull(details.movieDetailsPanel.BackgroundImage)
                   ' A title the service does not know makes both selectors show their no-image
                   ' pictures.
                   details.titleLabel.Text = "Nothing Like This"
                   Ui.Later(Sub()
                                Assert.True(Ui.Forms.Poster_Selector.noPostersPictureBox.Visible)
                                Ui.Raise(Ui.Forms.Poster_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.posterViewerPictureBox, "Click", EventArgs.Empty)
                   Ui.Later(Sub()
                                Assert.True(Ui.Forms.Backdrop_Selector.noBackdropsPictureBox.Visible)
                                Ui.Raise(Ui.Forms.Backdrop_Selector.closeLabel, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.backdropViewerPictureBox, "Click", EventArgs.Empty)
                   details.Close()
                   ' Browsing again paints the browser, which the picked poster must not break.
                   Ui.Forms.Collection_Browser.Show()
                   ' Refresh followed by DoEvents makes the browser repaint with the poster picked
                   ' earlier.
                   Ui.Forms.Collection_Browser.Refresh()
                   Application.DoEvents()
                   Ui.Forms.Collection_Browser.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindResultReplacesTheWrongFilm()
        Ui.Run(Sub()
                   Ui.Forms.Homepage.Show()
                   Dim details = OpenDetails("Saltwind")
                   ' The result's cached poster is deleted, so the find form must fetch it again
                   ' for the image check.
                   File.Delete(Path.Combine(Ui.WorkFolder, "Movie Contents", "Posters", "Saltwind II Undertow.jpg"))
                   ' The service first refuses the search; the failure is reported, and the search
                   ' icon, once it answers, searches again.
                   Dim service = Ui.Forms.Homepage.api
                   ' A service with an empty key refuses the search; the OK answers the failure
                   ' message.
                   Ui.Forms.Homepage.api = New WatTmdb.V3.Tmdb("", "en")
                   Ui.Answer(Nothing, "OK")
                   Ui.Later(Sub()
                                ' The working service is restored before the search icon is
                                ' clicked again.
                                Ui.Forms.Homepage.api = service
                                Ui.Raise(Ui.Forms.Find_Movie.searchPictureBox, "Click", EventArgs.Empty)
                                ' The result box's name leaves out the colon found in the title
                                ' shown after the click.
                                Dim result = Ui.Forms.Find_Movie.posterPanel.Controls.OfType(Of PictureBox).Single(Function(p) p.Name = "Saltwind II Undertow")
                                Assert.NotNull(result.Image)
                                Ui.Raise(result, "Click", EventArgs.Empty)
                            End Sub)
                   Ui.Raise(details.UpdateMoviePictureBox, "Click", EventArgs.Empty)
                   Assert.Equal("Saltwind II: Undertow", Ui.Forms.Movie_Details.titleLabel.Text)
                   ' Picking a result hides the find form.
                   Assert.False(Ui.Forms.Find_Movie.Visible)
                   Ui.Forms.Movie_Details.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchListsResultsOrNoneAndAResultOpensItsDetails()
        Ui.Run(Sub()
                   Ui.Forms.Homepage.Show()
                   Dim search = Ui.Forms.Search_Movies
                   search.Show()
                   ' The cached poster is deleted so the result must fetch its own image.
                   File.Delete(Path.Combine(Ui.WorkFolder, "Movie Contents", "Posters", "The Glass Harbour.jpg"))
                   ' The service first refuses the search (no key): the failure is reported, the text
                   ' stays, and Enter, once it answers, searches again.
                   Dim service = Ui.Forms.Homepage.api
                   ' With an empty key the first Enter fails, and Abort answers the failure
                   ' message.
                   Ui.Forms.Homepage.api = New WatTmdb.V3.Tmdb("", "en")
                   Ui.Answer(Nothing, "Abort")
                   search.searchTextBox.Text = "glass"
                   Ui.Raise(search.searchTextBox, "KeyDown", New KeyEventArgs(Keys.Enter))
                   Ui.Forms.Homepage.api = service
                   ' The search text must still be there, so Enter with the restored service
                   ' searches again.
                   Ui.Raise(search.searchTextBox, "KeyDown", New KeyEventArgs(Keys.Enter))
                   Dim results = search.SplitContainerPanels.Panel2.Controls.OfType(Of PictureBox).ToList()
                   Assert.Equal({"The Glass Harbour"}, results.Select(Function(p) p.Name))
                   Assert.NotNull(results(0).Image)
                   ' A label beside the result shows the release year.
                   Assert.Contains(search.SplitContainerPanels.Panel2.Controls.OfType(Of Label), Function(l) l.Text.Contains("2019"))
                   search.searchTextBox.Text = "nothing like this"
                   Ui.Raise(search.searchTextBox, "KeyDown", New KeyEventArgs(Keys.Enter))
                   ' Only boxes not yet disposed count, so old results that are being removed do
                   ' not fail the check.
                   Assert.Empty(search.SplitContainerPanels.Panel2.Controls.OfType(Of PictureBox).Where(Function(p) Not p.IsDisposed))
                   search.searchTextBox.Text = "glass"
                   Ui.Raise(search.searchTextBox, "KeyDown", New KeyEventArgs(Keys.Enter))
                   Ui.Raise(search.SplitContainerPanels.Panel2.Controls.OfType(Of PictureBox).First(), "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("The Glass Harbour", Ui.Forms.Movie_Details.titleLabel.Text)
                   ' Opening a result hides the search form.
                   Assert.False(search.Visible)
                   ' Back returns to the search; home, from the details, to the home page.
                   Ui.Raise(Ui.Forms.Movie_Details.backPictureBox, "Click", EventArgs.Empty)
                   ' Back from the details shows the search form again.
                   Assert.True(Ui.Forms.Search_Movies.Visible)
                   Ui.Raise(Ui.Forms.Search_Movies.SplitContainerPanels.Panel2.Controls.OfType(Of PictureBox).First(), "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   ' PictureBox2 on the details leads to the home page, not back to the search.
                   Ui.Raise(Ui.Forms.Movie_Details.PictureBox2, "Click", EventArgs.Empty)
                   Assert.True(Ui.Forms.Homepage.Visible)
                   Ui.Forms.Search_Movies.Close()
               End Sub)
    End Sub
End Class
