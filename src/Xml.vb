' Keeps one XML metadata file per movie under Movie Contents\MetaData in the current directory,
' named after the movie. WriteXmlData builds a new file from the Edit_Movie form. SaveXmlData
' reopens an existing file, overwrites every tag from the same form and then renames the movie's
' folder. ReadXmlData fills Movie_Details from a file, adding one row of picture and link-label
' controls per actor slot, and CheckForExistingFile finds the file for Homepage.movieName and
' reads it only when it exists. The layout is a MovieData root holding MovieInfo, Actors and Crew,
' and the updater and reader both depend on the exact tag names the writer emits.
Imports System.IO
Imports System.Xml

''' <summary>
''' Holds no state of its own; every method reads from or writes to the Edit_Movie, Movie_Details
''' and Homepage forms directly, so results depend on what those forms hold at the moment of the
''' call.
''' </summary>
Public Class Xml
    ''' <summary>
    ''' This sub procedure is used to load the existing MetaData XML file and save the updated information.
    ''' The movie directory is then renamed to the new movie name.
    ''' </summary>
    Sub SaveXmlData(ByVal movieDirectory)
        ' The folder is relative to the process's current directory, so the file is found only
        ' while that directory is the one it was written under; the trailing backslash lets the
        ' file name be appended directly.
        Dim rootPathMetaData As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "MetaData\"
        Dim movieName As String = Edit_Movie.movieNameTextbox.Text
        Dim tagline As String = Edit_Movie.tagLineTextBox.Text
        Dim StarRating As Integer = Edit_Movie.StarRating.Value
        Dim releaseDate As String = Edit_Movie.releaseDateTextBox.Text
        Dim genre As String = Edit_Movie.genreTextBox.Text
        Dim runtime As String = Edit_Movie.runtimeTextBox.Text
        Dim budget As String = Edit_Movie.budgetTextBox.Text
        Dim revenue As String = Edit_Movie.revenueTextBox.Text
        Dim popularity As String = Edit_Movie.popularityTextBox.Text
        Dim overview1 As String = Edit_Movie.overview1TextBox.Text
        Dim adult As String = Edit_Movie.adultTextBox.Text
        ' Homepage and trailer values come from Movie_Details, not from the edit form, so a save
        ' carries through whatever ReadXmlData last loaded into those fields.
        Dim homepageLink As String = Movie_Details.homepageURL
        Dim rating As Integer = Edit_Movie.StarRating.Value
        Dim TrailerId As String = Movie_Details.trailerID
        Dim watched As CheckState = Edit_Movie.watchedCheckBox.CheckState
        Dim certificationPath = Nothing
        Dim productionCompanyPath = Nothing
        Try
            ' The image Tag is expected to hold the image's file path; ReadXmlData later opens
            ' that value directly as a path. With no image in the box the lookup throws, the
            ' path stays Nothing and the tag is saved empty.
            certificationPath = Edit_Movie.certificationPictureBox.Image.Tag
        Catch ex As Exception
        End Try
        ' Caught separately from the certification lookup, so a box with no image on one side does
        ' not stop the other path from being kept.
        Try
            productionCompanyPath = Edit_Movie.productionCompanyPictureBox.Image.Tag
        Catch ex As Exception
        End Try
        ' Nine fixed actor slots and nine character text boxes map one-to-one onto the actor1 to
        ' actor9 and crewMember1 to crewMember9 tags.
        Dim Actor1 As String = Edit_Movie.actorNameTextBox1.Text
        Dim Actor2 As String = Edit_Movie.actorNameTextBox2.Text
        Dim Actor3 As String = Edit_Movie.actorNameTextBox3.Text
        Dim Actor4 As String = Edit_Movie.actorNameTextBox4.Text
        Dim Actor5 As String = Edit_Movie.actorNameTextBox5.Text
        Dim Actor6 As String = Edit_Movie.actorNameTextBox6.Text
        Dim Actor7 As String = Edit_Movie.actorNameTextBox7.Text
        Dim Actor8 As String = Edit_Movie.actorNameTextBox8.Text
        Dim Actor9 As String = Edit_Movie.actorNameTextBox9.Text
        Dim Crew1 As String = Edit_Movie.characterTextBox1.Text
        Dim Crew2 As String = Edit_Movie.characterTextBox2.Text
        Dim Crew3 As String = Edit_Movie.characterTextBox3.Text
        Dim Crew4 As String = Edit_Movie.characterTextBox4.Text
        Dim Crew5 As String = Edit_Movie.characterTextBox5.Text
        Dim Crew6 As String = Edit_Movie.characterTextBox6.Text
        Dim Crew7 As String = Edit_Movie.characterTextBox7.Text
        Dim Crew8 As String = Edit_Movie.characterTextBox8.Text
        Dim Crew9 As String = Edit_Movie.characterTextBox9.Text
        ' An empty name becomes a single space, so the file path used below becomes ...\MetaData\
        ' .xml.
        If movieName = "" Then
            movieName = " "
        End If
        If tagline = "" Then
            tagline = " " ' If the file doesn't have a tagline add the required amount of whitespace
        End If
        If StarRating = 0 Then
            StarRating = 0
        End If
        If releaseDate = "" Then
            releaseDate = " "
        End If
        If genre = "" Then
            genre = " "
        End If
        If runtime = "" Then
            runtime = " 0 mins "
        End If
        If budget = "" Then
            budget = " " ' If the file doesn't have a budget add the required amount of whitespace. 
        End If
        If revenue = "" Then
            revenue = " "
        End If
        If popularity = "" Then
            popularity = " "
        End If
        If overview1 = "" Then
            overview1 = " "
        End If
        If adult = "" Then
            adult = " "
        End If
        If homepageLink = "" Then
            homepageLink = " "
        End If
        If rating.ToString = "" Then
            rating = " "
        End If
        If TrailerId = "" Then
            TrailerId = " "
        End If
        If Actor1 = "" Then
            Actor1 = " "
        End If
        If Actor2 = "" Then
            Actor2 = " "
        End If
        If Actor3 = "" Then
            Actor3 = " "
        End If
        If Actor4 = "" Then
            Actor4 = " "
        End If
        If Actor5 = "" Then
            Actor5 = " "
        End If
        If Actor6 = "" Then
            Actor6 = " "
        End If
        If Actor7 = "" Then
            Actor7 = " "
        End If
        If Actor8 = "" Then
            Actor8 = " "
        End If
        If Actor9 = "" Then
            Actor9 = " "
        End If
        If Crew1 = "" Then
            Crew1 = " "
        End If
        If Crew2 = "" Then
            Crew2 = " "
        End If
        If Crew3 = "" Then
            Crew3 = " "
        End If
        If Crew4 = "" Then
            Crew4 = " "
        End If
        If Crew5 = "" Then
            Crew5 = " "
        End If
        If Crew6 = "" Then
            Crew6 = " "
        End If
        If Crew7 = "" Then
            Crew7 = " "
        End If
        If Crew8 = "" Then
            Crew8 = " "
        End If
        If Crew9 = "" Then
            Crew9 = " "
        End If
        ' The path is built from movieName, but every element value below is read again from the
        ' form controls rather than from the padded locals, so an empty text box gives an empty
        ' element here, unlike in WriteXmlData. Load sits outside the Try, so a missing or
        ' malformed file raises to the caller instead of showing the message box.
        Dim xmlDoc As XDocument = XDocument.Load(rootPathMetaData & movieName & ".xml")
        Try
            ' Single needs each tag to appear exactly once. Any missing or repeated tag throws,
            ' the catch reports it, and nothing is written because the Save call comes last in
            ' this block.
            Dim movieNameElement = xmlDoc.Root.Elements("MovieInfo").Elements("movieName").Single
            movieNameElement.Value = Edit_Movie.movieNameTextbox.Text
            Dim taglineElement = xmlDoc.Root.Elements("MovieInfo").Elements("tagline").Single
            taglineElement.Value = Edit_Movie.tagLineTextBox.Text
            Dim starRatingElement = xmlDoc.Root.Elements("MovieInfo").Elements("StarRating").Single
            ' StarRating and rating are both set from the same control value, so after a
            ' successful save the two tags match.
            starRatingElement.Value = Edit_Movie.StarRating.Value
            Dim releaseDateElement = xmlDoc.Root.Elements("MovieInfo").Elements("releaseDate").Single
            releaseDateElement.Value = Edit_Movie.releaseDateTextBox.Text
            Dim genreElement = xmlDoc.Root.Elements("MovieInfo").Elements("genre").Single
            genreElement.Value = Edit_Movie.genreTextBox.Text
            Dim runtimeElement = xmlDoc.Root.Elements("MovieInfo").Elements("runtime").Single
            runtimeElement.Value = Edit_Movie.runtimeTextBox.Text
            Dim budgetElement = xmlDoc.Root.Elements("MovieInfo").Elements("budget").Single
            budgetElement.Value = Edit_Movie.budgetTextBox.Text
            Dim revenueElement = xmlDoc.Root.Elements("MovieInfo").Elements("revenue").Single
            revenueElement.Value = Edit_Movie.revenueTextBox.Text
            Dim popularityElement = xmlDoc.Root.Elements("MovieInfo").Elements("popularity").Single
            popularityElement.Value = Edit_Movie.popularityTextBox.Text
            Dim overviewElement = xmlDoc.Root.Elements("MovieInfo").Elements("overview").Single
            overviewElement.Value = Edit_Movie.overview1TextBox.Text
            Dim adultElement = xmlDoc.Root.Elements("MovieInfo").Elements("adult").Single
            adultElement.Value = Edit_Movie.adultTextBox.Text
            Dim homepageElement = xmlDoc.Root.Elements("MovieInfo").Elements("homepage").Single
            homepageElement.Value = Movie_Details.homepageURL
            Dim ratingElement = xmlDoc.Root.Elements("MovieInfo").Elements("rating").Single
            ratingElement.Value = Edit_Movie.StarRating.Value
            Dim trailerIDElement = xmlDoc.Root.Elements("MovieInfo").Elements("trailerID").Single
            trailerIDElement.Value = Movie_Details.trailerID
            Dim certificationElement = xmlDoc.Root.Elements("MovieInfo").Elements("certification").Single
            certificationElement.Value = If(certificationPath, "")
            Dim productionCompanyElement = xmlDoc.Root.Elements("MovieInfo").Elements("productionCompany").Single
            productionCompanyElement.Value = If(productionCompanyPath, "")
            Dim watchedElement = xmlDoc.Root.Elements("MovieInfo").Elements("watched").Single
            watchedElement.Value = watched
            ' Actor and crew tags are looked up under their own Actors and Crew parents, so a tag
            ' found under another parent counts as missing and Single throws.
            Dim actor1Element = xmlDoc.Root.Elements("Actors").Elements("actor1").Single
            actor1Element.Value = Edit_Movie.actorNameTextBox1.Text
            Dim actor2Element = xmlDoc.Root.Elements("Actors").Elements("actor2").Single
            actor2Element.Value = Edit_Movie.actorNameTextBox2.Text
            Dim actor3Element = xmlDoc.Root.Elements("Actors").Elements("actor3").Single
            actor3Element.Value = Edit_Movie.actorNameTextBox3.Text
            Dim actor4Element = xmlDoc.Root.Elements("Actors").Elements("actor4").Single
            actor4Element.Value = Edit_Movie.actorNameTextBox4.Text
            Dim actor5Element = xmlDoc.Root.Elements("Actors").Elements("actor5").Single
            actor5Element.Value = Edit_Movie.actorNameTextBox5.Text
            Dim actor6Element = xmlDoc.Root.Elements("Actors").Elements("actor6").Single
            actor6Element.Value = Edit_Movie.actorNameTextBox6.Text
            Dim actor7Element = xmlDoc.Root.Elements("Actors").Elements("actor7").Single
            actor7Element.Value = Edit_Movie.actorNameTextBox7.Text
            Dim actor8Element = xmlDoc.Root.Elements("Actors").Elements("actor8").Single
            actor8Element.Value = Edit_Movie.actorNameTextBox8.Text
            Dim actor9Element = xmlDoc.Root.Elements("Actors").Elements("actor9").Single
            actor9Element.Value = Edit_Movie.actorNameTextBox9.Text
            Dim crewMember1Element = xmlDoc.Root.Elements("Crew").Elements("crewMember1").Single
            crewMember1Element.Value = Edit_Movie.characterTextBox1.Text
            Dim crewMember2Element = xmlDoc.Root.Elements("Crew").Elements("crewMember2").Single
            crewMember2Element.Value = Edit_Movie.characterTextBox2.Text
            Dim crewMember3Element = xmlDoc.Root.Elements("Crew").Elements("crewMember3").Single
            crewMember3Element.Value = Edit_Movie.characterTextBox3.Text
            Dim crewMember4Element = xmlDoc.Root.Elements("Crew").Elements("crewMember4").Single
            crewMember4Element.Value = Edit_Movie.characterTextBox4.Text
            Dim crewMember5Element = xmlDoc.Root.Elements("Crew").Elements("crewMember5").Single
            crewMember5Element.Value = Edit_Movie.characterTextBox5.Text
            Dim crewMember6Element = xmlDoc.Root.Elements("Crew").Elements("crewMember6").Single
            crewMember6Element.Value = Edit_Movie.characterTextBox6.Text
            Dim crewMember7Element = xmlDoc.Root.Elements("Crew").Elements("crewMember7").Single
            crewMember7Element.Value = Edit_Movie.characterTextBox7.Text
            Dim crewMember8Element = xmlDoc.Root.Elements("Crew").Elements("crewMember8").Single
            crewMember8Element.Value = Edit_Movie.characterTextBox8.Text
            Dim crewMember9Element = xmlDoc.Root.Elements("Crew").Elements("crewMember9").Single
            crewMember9Element.Value = Edit_Movie.characterTextBox9.Text

            ' Saves to the same path it loaded from, so the load and the save always refer to the
            ' one file named by the name box.
            xmlDoc.Save(rootPathMetaData & movieName & ".xml")
        Catch ex As Exception
            MessageBox.Show("Unable to save the movie's details" + vbNewLine + ex.Message)
        End Try
        ' Runs even when the save above failed, because it has its own Try. RenameDirectory takes
        ' a bare new name, not a path, so the folder stays under its parent; any failure is
        ' ignored.
        Try
            FileIO.FileSystem.RenameDirectory(movieDirectory, Edit_Movie.movieNameTextbox.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fresh metadata file from the Edit_Movie form, whereas SaveXmlData edits an existing
    ''' file in place and needs every tag to be present already.
    ''' </summary>
    Sub WriteXmlData()
        Dim movieName As String = Edit_Movie.movieNameTextbox.Text
        Dim tagline As String = Edit_Movie.tagLineTextBox.Text
        Dim StarRating As Integer = Edit_Movie.StarRating.Value
        Dim releaseDate As String = Edit_Movie.releaseDateTextBox.Text
        Dim genre As String = Edit_Movie.genreTextBox.Text
        Dim runtime As String = Edit_Movie.runtimeTextBox.Text
        Dim budget As String = Edit_Movie.budgetTextBox.Text
        Dim revenue As String = Edit_Movie.revenueTextBox.Text
        Dim popularity As String = Edit_Movie.popularityTextBox.Text
        Dim overview1 As String = Edit_Movie.overview1TextBox.Text
        Dim adult As String = Edit_Movie.adultTextBox.Text
        Dim homepageLink As String = Movie_Details.homepageURL
        Dim rating As Integer = Edit_Movie.StarRating.Value
        Dim TrailerId As String = Movie_Details.trailerID
        Dim watched As CheckState = Edit_Movie.watchedCheckBox.CheckState
        Dim certificationPath = Nothing
        Dim productionCompanyPath = Nothing
        Try
            certificationPath = Edit_Movie.certificationPictureBox.Image.Tag
        Catch ex As Exception
        End Try
        Try
            productionCompanyPath = Edit_Movie.productionCompanyPictureBox.Image.Tag

        Catch ex As Exception
        End Try
        Dim Actor1 As String = Edit_Movie.actorNameTextBox1.Text
        Dim Actor2 As String = Edit_Movie.actorNameTextBox2.Text
        Dim Actor3 As String = Edit_Movie.actorNameTextBox3.Text
        Dim Actor4 As String = Edit_Movie.actorNameTextBox4.Text
        Dim Actor5 As String = Edit_Movie.actorNameTextBox5.Text
        Dim Actor6 As String = Edit_Movie.actorNameTextBox6.Text
        Dim Actor7 As String = Edit_Movie.actorNameTextBox7.Text
        Dim Actor8 As String = Edit_Movie.actorNameTextBox8.Text
        Dim Actor9 As String = Edit_Movie.actorNameTextBox9.Text
        Dim Crew1 As String = Edit_Movie.characterTextBox1.Text
        Dim Crew2 As String = Edit_Movie.characterTextBox2.Text
        Dim Crew3 As String = Edit_Movie.characterTextBox3.Text
        Dim Crew4 As String = Edit_Movie.characterTextBox4.Text
        Dim Crew5 As String = Edit_Movie.characterTextBox5.Text
        Dim Crew6 As String = Edit_Movie.characterTextBox6.Text
        Dim Crew7 As String = Edit_Movie.characterTextBox7.Text
        Dim Crew8 As String = Edit_Movie.characterTextBox8.Text
        Dim Crew9 As String = Edit_Movie.characterTextBox9.Text
        ' Here the padded values are what gets written, so an empty runtime box yields a runtime
        ' element holding " 0 mins " and an empty actor box yields an actor element holding a
        ' single space.
        If movieName = "" Then
            movieName = " "
        End If
        If tagline = "" Then
            tagline = " " ' If the file doesn't have a tagline add the required amount of whitespace
        End If
        If StarRating = 0 Then
            StarRating = 0
        End If
        If releaseDate = "" Then
            releaseDate = " "
        End If
        If genre = "" Then
            genre = " "
        End If
        If runtime = "" Then
            runtime = " 0 mins "
        End If
        If budget = "" Then
            budget = " " ' If the file doesn't have a budget add the required amount of whitespace. 
        End If
        If revenue = "" Then
            revenue = " "
        End If
        If popularity = "" Then
            popularity = " "
        End If
        If overview1 = "" Then
            overview1 = " "
        End If
        If adult = "" Then
            adult = " "
        End If
        If homepageLink = "" Then
            homepageLink = " "
        End If
        If rating.ToString = "" Then
            rating = " "
        End If
        If TrailerId = "" Then
            TrailerId = " "
        End If
        If Actor1 = "" Then
            Actor1 = " "
        End If
        If Actor2 = "" Then
            Actor2 = " "
        End If
        If Actor3 = "" Then
            Actor3 = " "
        End If
        If Actor4 = "" Then
            Actor4 = " "
        End If
        If Actor5 = "" Then
            Actor5 = " "
        End If
        If Actor6 = "" Then
            Actor6 = " "
        End If
        If Actor7 = "" Then
            Actor7 = " "
        End If
        If Actor8 = "" Then
            Actor8 = " "
        End If
        If Actor9 = "" Then
            Actor9 = " "
        End If
        If Crew1 = "" Then
            Crew1 = " "
        End If
        If Crew2 = "" Then
            Crew2 = " "
        End If
        If Crew3 = "" Then
            Crew3 = " "
        End If
        If Crew4 = "" Then
            Crew4 = " "
        End If
        If Crew5 = "" Then
            Crew5 = " "
        End If
        If Crew6 = "" Then
            Crew6 = " "
        End If
        If Crew7 = "" Then
            Crew7 = " "
        End If
        If Crew8 = "" Then
            Crew8 = " "
        End If
        If Crew9 = "" Then
            Crew9 = " "
        End If
        Try
            ' The MetaData folder is created on first use; CreateDirectory also creates Movie
            ' Contents if that is missing.
            Dim rootPathMetaData As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "MetaData\"
            If Directory.Exists(rootPathMetaData) Then

            Else
                Directory.CreateDirectory(rootPathMetaData)
            End If
            ' Indent puts each element on its own line, which keeps the file readable by hand
            ' without changing the element values.
            Dim xmlWriterSetting As New XmlWriterSettings
            xmlWriterSetting.Indent = True
            ' Create new XmlWriter object with specified file name
            Dim metaDataWriter As XmlWriter = XmlWriter.Create(rootPathMetaData + movieName + ".xml", xmlWriterSetting)
            With metaDataWriter
                ' Write first element 
                .WriteStartDocument()
                ' MovieData is the root that SaveXmlData and ReadXmlData reach through
                ' xmlDoc.Root, and its children MovieInfo, Actors and Crew are the only parents
                ' they look under.
                .WriteStartElement("MovieData")
                .WriteStartElement("MovieInfo")
                ' These tag names must match the ones SaveXmlData looks up with Single; the
                ' seventeen MovieInfo tags written here are the same seventeen it updates, so a
                ' file from this method can later be saved over.
                metaDataWriter.WriteElementString("movieName", movieName)
                metaDataWriter.WriteElementString("tagline", tagline)
                ' Integer values are converted implicitly, so a star value of 7 is stored as the
                ' text "7".
                metaDataWriter.WriteElementString("StarRating", StarRating)
                metaDataWriter.WriteElementString("releaseDate", releaseDate)
                metaDataWriter.WriteElementString("genre", genre)
                metaDataWriter.WriteElementString("runtime", runtime)
                metaDataWriter.WriteElementString("budget", budget)
                metaDataWriter.WriteElementString("revenue", revenue)
                metaDataWriter.WriteElementString("popularity", popularity)
                metaDataWriter.WriteElementString("overview", overview1)
                metaDataWriter.WriteElementString("adult", adult)
                metaDataWriter.WriteElementString("homepage", homepageLink)
                metaDataWriter.WriteElementString("rating", rating)
                metaDataWriter.WriteElementString("trailerID", TrailerId)
                ' watched and the two image paths are written without padding, and a box with no
                ' image leaves its path as Nothing.
                metaDataWriter.WriteElementString("watched", watched)
                metaDataWriter.WriteElementString("certification", certificationPath)
                metaDataWriter.WriteElementString("productionCompany", productionCompanyPath)
                .WriteEndElement()

                ' Write Actors Data
                .WriteStartElement("Actors")
                ' The number in each tag is the slot's 1-based position; ReadXmlData rebuilds
                ' these names as "actor" + (counter + 1), so the numbering must stay 1-based.
                metaDataWriter.WriteElementString("actor1", Actor1.ToString)
                metaDataWriter.WriteElementString("actor2", Actor2.ToString)
                metaDataWriter.WriteElementString("actor3", Actor3.ToString)
                metaDataWriter.WriteElementString("actor4", Actor4.ToString)
                metaDataWriter.WriteElementString("actor5", Actor5.ToString)
                metaDataWriter.WriteElementString("actor6", Actor6.ToString)
                metaDataWriter.WriteElementString("actor7", Actor7.ToString)
                metaDataWriter.WriteElementString("actor8", Actor8.ToString)
                metaDataWriter.WriteElementString("actor9", Actor9.ToString)
                .WriteEndElement()

                ' Write Crew Data
                .WriteStartElement("Crew")
                metaDataWriter.WriteElementString("crewMember1", Crew1.ToString)
                metaDataWriter.WriteElementString("crewMember2", Crew2.ToString)
                metaDataWriter.WriteElementString("crewMember3", Crew3.ToString)
                metaDataWriter.WriteElementString("crewMember4", Crew4.ToString)
                metaDataWriter.WriteElementString("crewMember5", Crew5.ToString)
                metaDataWriter.WriteElementString("crewMember6", Crew6.ToString)
                metaDataWriter.WriteElementString("crewMember7", Crew7.ToString)
                metaDataWriter.WriteElementString("crewMember8", Crew8.ToString)
                metaDataWriter.WriteElementString("crewMember9", Crew9.ToString)
                .WriteEndElement()
                ' This second WriteEndElement closes MovieData; the one before it closes Crew.
                .WriteEndElement()

                ' Write the Document
                .WriteEndDocument()
                ' Write To the file And close it
                .Close()

            End With
        Catch ex As Exception
            MessageBox.Show("Unable to save the movie's details" + vbNewLine + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only after ReadXmlData has filled Movie_Details from the file. An exception
    ''' from ReadXmlData propagates, so a malformed file gives the caller an exception, not False.
    ''' The function declares no type, so the Boolean comes back as Object.
    ''' </summary>
    Function CheckForExistingFile()
        Dim fileExists As Boolean = False
        Dim rootPathMovieData As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "MetaData\"
        ' The file is found through Homepage.movieName, so that field must hold the exact name the
        ' file was written under, giving ...\MetaData\<name>.xml.
        Dim movieFileLocation As String = rootPathMovieData & Homepage.movieName & ".xml"
        If IO.File.Exists(movieFileLocation) Then
            ReadXmlData(movieFileLocation)
            fileExists = True
        Else
            fileExists = False
        End If

        Return fileExists
    End Function

    ''' <summary>
    ''' Each field is read through Single on MovieInfo, so a file with no MovieInfo or several of
    ''' them throws at the first label. A missing child tag returns Nothing from Element and throws
    ''' on .Value at that line, after the earlier labels have already been set.
    ''' </summary>
    Sub ReadXmlData(ByVal docFilePath As String)
        Dim xmlDoc As XDocument = XDocument.Load(docFilePath)
        Dim counter As Integer
        ' The title comes from the movieName tag, the same tag the poster and backdrop lookup
        ' below uses.
        Movie_Details.titleLabel.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("movieName").Value
        ' Shown as fetchData shows it, after two spaces in capitals; Edit_Movie takes those off again.
        Movie_Details.taglineLabel.Text = "  " + xmlDoc.Root.Elements("MovieInfo").Single.Element("tagline").Value.ToUpper
        Movie_Details.releaseDateLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("releaseDate").Value
        Movie_Details.genreLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("genre").Value
        Movie_Details.runtimeLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("runtime").Value
        Movie_Details.budgetLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("budget").Value
        Movie_Details.revenueLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("revenue").Value
        Movie_Details.popularityLabel2.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("popularity").Value
        Movie_Details.overviewTextBox.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("overview").Value
        Movie_Details.adultLabel.Text = xmlDoc.Root.Elements("MovieInfo").Single.Element("adult").Value
        Movie_Details.homepageURL = xmlDoc.Root.Elements("MovieInfo").Single.Element("homepage").Value
        ' The rating text is converted implicitly to the star control's value and is also shown
        ' with a suffix, so "7" is displayed as "7 / 10".
        Dim rating = xmlDoc.Root.Elements("MovieInfo").Single.Element("rating").Value
        Movie_Details.StarRate1.Value = rating
        Movie_Details.ratingLabel2.Text = rating.ToString & " / 10"
        Movie_Details.trailerID = xmlDoc.Root.Elements("MovieInfo").Single.Element("trailerID").Value
        ' xPosition is the fixed x of each row's picture, with the labels 20 pixels to its right at
        ' x = 30. yPosition is the running y of the current row.
        Dim xPosition As Integer = 10
        Dim yPosition As Integer = 10
        ' Builds nine rows, one per slot. counter is 0-based for the control names, while counter
        ' + 1 picks the 1-based tag, so counter 0 reads actor1 and crewMember1.
        For counter = 0 To 8
            If counter = 11 Then
                Exit For
            End If
            ' Only the first row finds castTextBox empty, because that branch appends a space and
            ' every later row then takes the Else branch. If castTextBox already holds text, for
            ' example from an earlier load, all nine rows take the Else branch and the first row
            ' starts at y = 33.
            If Movie_Details.castTextBox.Text = "" Then
                Dim CharacterLabel As New LinkLabel
                Dim ActorLabel As New LinkLabel
                Dim ActorPicture As New PictureBox

                ActorPicture.Height = 15
                ActorPicture.Width = 15
                ActorPicture.SizeMode = PictureBoxSizeMode.StretchImage
                ActorPicture.Name = "actor" + counter.ToString
                Try
                    Dim Rootpath As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "Actor Images\"
                    ' A missing tag gives an empty name, so the path becomes Actor Images\.jpg. A
                    ' missing or unreadable image is swallowed, and the row then has no picture.
                    Dim FileLocation = Rootpath & xmlDoc.Root.Elements("Actors").Elements("actor" + (counter + 1).ToString).Value & ".jpg"
                    ' Reading all the bytes into a MemoryStream closes the file straight away, so
                    ' the image file is not held open while the picture is shown.
                    ActorPicture.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(FileLocation)))
                Catch ex As Exception
                End Try


                ActorLabel.LinkBehavior = LinkBehavior.NeverUnderline
                ActorLabel.BackColor = Color.FromArgb(10, 10, 10)
                ActorLabel.LinkColor = SystemColors.ControlDark
                ActorLabel.VisitedLinkColor = SystemColors.ControlDark
                ActorLabel.ActiveLinkColor = SystemColors.Highlight
                ActorLabel.Text = xmlDoc.Root.Elements("Actors").Elements("actor" + (counter + 1).ToString).Value
                ActorLabel.AutoSize = True
                ActorLabel.Location = New System.Drawing.Point((xPosition + 20), yPosition)
                ' Actor labels are named crewLabel plus the 0-based counter, so actor1 becomes
                ' crewLabel0, while the pictures are actor0 and so on and the character labels
                ' characterLabel0 and so on. Code that looks these controls up by name must use
                ' these forms.
                ActorLabel.Name = "crewLabel" + counter.ToString

                Movie_Details.castTextBox.Controls.Add(ActorPicture)
                Movie_Details.castTextBox.Controls.Add(ActorLabel)
                ' This appended space is what sends every later row to the Else branch.
                Movie_Details.castTextBox.AppendText(" ")

                CharacterLabel.LinkBehavior = LinkBehavior.NeverUnderline
                CharacterLabel.BackColor = Color.FromArgb(10, 10, 10)
                CharacterLabel.LinkColor = SystemColors.ControlDark
                CharacterLabel.VisitedLinkColor = SystemColors.ControlDark
                CharacterLabel.ActiveLinkColor = SystemColors.Highlight
                CharacterLabel.Text = xmlDoc.Root.Elements("Crew").Elements("crewMember" + (counter + 1).ToString).Value
                CharacterLabel.AutoSize = True

                ' The first character label is placed where the end of characterTextBox's text
                ' would be drawn, not at yPosition like the later rows.
                CharacterLabel.Location = Movie_Details.characterTextBox.GetPositionFromCharIndex(Movie_Details.characterTextBox.TextLength)
                CharacterLabel.Name = "characterLabel" + counter.ToString
                Movie_Details.characterTextBox.Controls.Add(CharacterLabel)
            Else
                Dim CharacterLabel As New LinkLabel
                Dim ActorLabel As New LinkLabel
                Dim ActorPicture As New PictureBox
                ActorPicture.SizeMode = PictureBoxSizeMode.StretchImage
                ActorPicture.Height = 15
                ActorPicture.Width = 15

                ActorPicture.Name = "actor" + counter.ToString
                ' yPosition grows by 23 before each later row, so those rows sit at y = 33, 56 and
                ' onward, up to 10 + 23 × 8 = 194 for the ninth slot; with the 15-pixel picture
                ' height this leaves an 8-pixel gap between rows.
                yPosition = yPosition + 23
                ActorPicture.Location = New System.Drawing.Point(xPosition, yPosition)
                Try
                    Dim Rootpath As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "Actor Images\"
                    ActorPicture.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Rootpath & xmlDoc.Root.Elements("Actors").Elements("actor" + (counter + 1).ToString).Value & ".jpg")))
                Catch ex As Exception
                End Try

                ActorLabel.LinkBehavior = LinkBehavior.NeverUnderline
                ActorLabel.BackColor = Color.FromArgb(10, 10, 10)
                ActorLabel.LinkColor = SystemColors.ControlDark
                ActorLabel.VisitedLinkColor = SystemColors.ControlDark
                ActorLabel.ActiveLinkColor = SystemColors.Highlight
                ActorLabel.Text = xmlDoc.Root.Elements("Actors").Elements("actor" + (counter + 1).ToString).Value
                ActorLabel.AutoSize = True
                ActorLabel.Location = New System.Drawing.Point((xPosition + 20), yPosition)
                ActorLabel.Name = "crewLabel" + counter.ToString

                Movie_Details.castTextBox.Controls.Add(ActorPicture)
                Movie_Details.castTextBox.Controls.Add(ActorLabel)

                CharacterLabel.LinkBehavior = LinkBehavior.NeverUnderline
                CharacterLabel.BackColor = Color.FromArgb(10, 10, 10)
                CharacterLabel.LinkColor = SystemColors.ControlDark
                CharacterLabel.VisitedLinkColor = SystemColors.ControlDark
                CharacterLabel.ActiveLinkColor = SystemColors.Highlight
                CharacterLabel.Text = xmlDoc.Root.Elements("Crew").Elements("crewMember" + (counter + 1).ToString).Value
                CharacterLabel.AutoSize = True
                ' The character label uses x = 10 in characterTextBox, the same column the picture
                ' uses in castTextBox, because the two live in different containers.
                CharacterLabel.Location = New System.Drawing.Point(xPosition, yPosition)
                CharacterLabel.Name = "characterLabel" + counter.ToString
                Movie_Details.characterTextBox.Controls.Add(CharacterLabel)
                ' Puts the picture at the top of castTextBox's z-order, so it is drawn over any
                ' control it overlaps.
                ActorPicture.BringToFront()

            End If

        Next
        ' The poster and backdrop are both looked up by the stored movie name as <name>.jpg in
        ' Posters and Backdrops; when a file is missing, the control keeps whatever image it
        ' already had.
        Dim PosterDirectory As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "Posters"
        Dim MovieName = xmlDoc.Root.Elements("MovieInfo").Single.Element("movieName").Value
        Dim PosterPathName As String
        PosterPathName = (PosterDirectory & "\" & MovieName & ".jpg")
        If System.IO.File.Exists(PosterPathName) Then
            Movie_Details.posterPictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(PosterPathName)))
        End If

        Dim BackdropDirectory As String = Directory.GetCurrentDirectory & "\Movie Contents\" & "Backdrops"
        ' PosterPathName is reused to hold the backdrop path.
        PosterPathName = (BackdropDirectory & "\" & MovieName & ".jpg")
        If System.IO.File.Exists(PosterPathName) Then
            Movie_Details.movieDetailsPanel.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(PosterPathName)))

        End If
        ' Certification and production company sit in separate Try blocks, so a failure in one
        ' leaves only that picture and its edit field unchanged and does not stop the other.
        Try
            Dim certification = xmlDoc.Root.Elements("MovieInfo").Single.Element("certification").Value
            ' The stored text is opened as a full file path, so the icon loads only while it is
            ' still at the location recorded when the metadata was saved.
            Using fs As New FileStream(certification, FileMode.Open, FileAccess.Read)
                Movie_Details.certificationPictureBox.Image = Image.FromStream(fs)
            End Using
            ' As fetchData does, for Edit_Movie: the icon's folder (e.g. "12A") names the
            ' certification, and the logo's folder the studio.
            Movie_Details.editCertification = IO.Path.GetFileName(IO.Path.GetDirectoryName(certification.Replace("\", "/")))


        Catch ex As Exception
        End Try
        Try
            ' Takes the same steps as the certification block, filling
            ' productionCompanyPictureBox2 and editProductionCompany from the productionCompany
            ' tag.
            Dim productionCompany = xmlDoc.Root.Elements("MovieInfo").Single.Element("productionCompany").Value
            Using fs As New FileStream(productionCompany, FileMode.Open, FileAccess.Read)
                Movie_Details.productionCompanyPictureBox2.Image = Image.FromStream(fs)
            End Using
            Movie_Details.editProductionCompany = IO.Path.GetFileName(IO.Path.GetDirectoryName(productionCompany.Replace("\", "/")))

        Catch ex As Exception
        End Try

    End Sub
End Class
