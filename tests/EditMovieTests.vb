''' <summary>
''' Editing a movie from its details, kept as metadata (Edit_Movie and Xml).
''' </summary>
Public Class EditMovieTests

    <Fact>
    Public Sub EditSavesRenamesTheFolderAndTheNextEditKeepsTheValues()
        ' The collection holds one movie folder with one video file; the first edit renames that
        ' folder, and the video is expected to move with it under its own file name.
        Dim collection = Ui.NewFolder("edit")
        Directory.CreateDirectory(Path.Combine(collection, "Saltwind"))
        File.WriteAllText(Path.Combine(collection, "Saltwind", "Saltwind.mkv"), "video")
        ' Each picture gets its own size and is named by its width (31.png is 31x47), so a check
        ' on Image.Size shows which file a box ended up with.
        Dim pictures = Ui.NewFolder("pictures")
        For Each size In {New Size(31, 47), New Size(13, 17), New Size(41, 19), New Size(5, 5)}
            Using picture As New Bitmap(size.Width, size.Height)
                picture.Save(Path.Combine(pictures, size.Width & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        ' A folder is made for the studio and seeded with the 5x5 picture, so the logo picked
        ' later has a place to be saved and the byte check at the end can tell the new logo from
        ' the old one.
        Dim studio = Path.Combine(Ui.WorkFolder, "Movie Contents", "Resources", "Studios", "Deepwater Pictures")
        Directory.CreateDirectory(studio)
        ' Overwriting allows for a folder.png that came in with the shipped art copied into the
        ' working folder.
        File.Copy(Path.Combine(pictures, "5.png"), Path.Combine(studio, "folder.png"), True)
        ' The answer is armed before the click because the click opens a modal file dialog and
        ' does not return until it closes; Answer's timer types the picture's path into that
        ' dialog and presses Open.
        Dim pick = Sub(box As PictureBox, width As Integer)
                       Ui.Answer(Path.Combine(pictures, width & ".png"), "Open")
                       Ui.Raise(box, "Click", EventArgs.Empty)
                   End Sub
        ' These are the nine names expected after the first save; the second is the name typed in
        ' the first edit, which replaces the longer name the dialog first shows.
        Dim cast = {"Theodora Vance-Whitlock", "Rafe Quinlan", "Tobias Wrenfield", "Declan Mossgrove", "Felix Adeyemi-Shaw", "Kenji Armitage", "Jasper Kettleby", "Augustin Ravelle", "Ngozi Pemberton"}
        Ui.Run(Sub()
                   SolviRa.My.Settings.movieFolder = collection
                   ' The Yes is armed before Show because any prompt raised there would block
                   ' until answered; an answer that is never used is disposed when Run ends.
                   Ui.Answer(Nothing, "Yes")
                   Ui.Forms.Collection_Browser.Show()
                   Open("Saltwind")
                   Edit(Sub(dialog)
                            ' Before editing, the dialog shows the tagline in lower case and the
                            ' second actor under the longer name.
                            Assert.Equal("the storm is only the beginning.", dialog.tagLineTextBox.Text)
                            Assert.Equal({"Theodora Vance-Whitlock", "Rafferty Quinlan"}, {dialog.actorNameTextBox1.Text, dialog.actorNameTextBox2.Text})
                            dialog.movieNameTextbox.Text = "Saltwind Redux"
                            dialog.tagLineTextBox.Text = "Salt on the wind."
                            ' The rating is set to 9 here and to 8 in the second edit, so the
                            ' final check on 8.0 proves the second save replaced the first.
                            dialog.StarRating.Value = 9
                            dialog.actorNameTextBox2.Text = "Rafe Quinlan"
                            dialog.watchedCheckBox.Checked = True
                            ' Three different pictures go to the poster, the third actor's photo
                            ' and the studio logo; the size check below shows each box took its
                            ' own file.
                            pick(dialog.posterPictureBox, 31)
                            pick(dialog.actorPictureBox3, 13)
                            pick(dialog.productionCompanyPictureBox, 41)
                            Assert.Equal({New Size(31, 47), New Size(13, 17), New Size(41, 19)}, {dialog.posterPictureBox.Image.Size, dialog.actorPictureBox3.Image.Size, dialog.productionCompanyPictureBox.Image.Size})
                        End Sub)
                   ' The details behind the dialog can still be painted.
                   Ui.Forms.Movie_Details.Refresh()
                   ' After the save, the studio's folder.png must hold exactly the bytes of the
                   ' 41-wide logo, in place of the seeded 5x5 picture.
                   Assert.Equal(File.ReadAllBytes(Path.Combine(pictures, "41.png")), File.ReadAllBytes(Path.Combine(studio, "folder.png")))
                   Assert.True(File.Exists(Path.Combine(collection, "Saltwind Redux", "Saltwind.mkv")))
                   ' Opening by the new title only succeeds if the browser now lists the movie
                   ' under that name, because Open requires exactly one label with that text.
                   Open("Saltwind Redux")
                   Assert.Equal(collection & "\Saltwind Redux", Ui.Forms.Homepage.movieLocation)
                   Assert.Equal(New Size(31, 47), Ui.Forms.Movie_Details.posterPictureBox2.Image.Size)
                   ' The second edit, in a new dialog as after a restart, opens with what the first
                   ' saved, and saves again.
                   Ui.Forms.Edit_Movie = Nothing
                   ' The default instance was set to Nothing just above, so this edit builds a new
                   ' dialog that can only know the earlier values from what was saved.
                   Edit(Sub(dialog)
                            Assert.Equal(New Size(41, 19), dialog.productionCompanyPictureBox.Image.Size)
                            ' The tagline typed as "Salt on the wind." comes back lowered, like
                            ' the first tagline did.
                            Assert.Equal("salt on the wind.", dialog.tagLineTextBox.Text)
                            ' All nine cast boxes are compared in order, so both the renamed
                            ' second actor and the other seven saved names must survive the round
                            ' trip.
                            Assert.Equal(cast, {dialog.actorNameTextBox1, dialog.actorNameTextBox2, dialog.actorNameTextBox3, dialog.actorNameTextBox4, dialog.actorNameTextBox5, dialog.actorNameTextBox6, dialog.actorNameTextBox7, dialog.actorNameTextBox8, dialog.actorNameTextBox9}.Select(Function(box) box.Text))
                            Assert.True(dialog.watchedCheckBox.Checked)
                            dialog.StarRating.Value = 8
                            ' The renamed actor has no photo yet; one is picked into the empty box.
                            pick(dialog.actorPictureBox2, 13)
                            Assert.Equal(New Size(13, 17), dialog.actorPictureBox2.Image.Size)
                        End Sub)
                   Open("Saltwind Redux")
                   Dim details = Ui.Forms.Movie_Details
                   ' The title keeps its case, while the tagline label shows the same text
                   ' upper-cased after two spaces.
                   Assert.Equal({"Saltwind Redux", "  SALT ON THE WIND."}, {details.titleLabel.Text, details.taglineLabel.Text})
                   Assert.Equal(8.0, details.StarRate1.Value)
                   ' Cast labels are found by name, crewLabel0 to crewLabel8, inside castTextBox,
                   ' in the same order as the nine edit boxes.
                   Assert.Equal(cast, Enumerable.Range(0, 9).Select(Function(i) details.castTextBox.Controls("crewLabel" & i).Text))
                   ' The shared default forms are closed so the next test starts without them
                   ' open.
                   details.Close()
                   Ui.Forms.Collection_Browser.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteFillsEveryEmptyField()
        Ui.Run(Sub()
                   ' Setting the default instance to Nothing makes the next access build a new
                   ' dialog, so no field carries over from another test.
                   Ui.Forms.Edit_Movie = Nothing
                   Ui.Forms.Edit_Movie.movieNameTextbox.Text = "Brambleholt"
                   ' The cast boxes start as "Unknown"; here all are cleared.
                   For i As Integer = 1 To 9
                       ' Each numbered box is reached through Member by its field name, so the
                       ' loop can clear all nine actor and character pairs.
                       Ui.Member(Ui.Forms.Edit_Movie, "actorNameTextBox" & i).Text = ""
                       Ui.Member(Ui.Forms.Edit_Movie, "characterTextBox" & i).Text = ""
                   Next
                   ' The file is written into Movie Contents\MetaData in the working folder and
                   ' named after the movie name box.
                   Call New SolviRa.Xml().WriteXmlData()
               End Sub)
        ' PreserveWhitespace keeps the whitespace-only text nodes; without it the single-space
        ' values would be dropped and InnerText would come back empty.
        Dim saved As New System.Xml.XmlDocument With {.PreserveWhitespace = True}
        saved.Load(Path.Combine(Ui.WorkFolder, "Movie Contents", "MetaData", "Brambleholt.xml"))
        ' An empty runtime is written as zero minutes, with a space on each side.
        Assert.Equal(" 0 mins ", saved.SelectSingleNode("//runtime").InnerText)
        ' Every other empty field, including actor1 to actor9 and crewMember1 to crewMember9, is
        ' written as a single space.
        For Each name In {"tagline", "releaseDate", "genre", "budget", "revenue", "popularity", "overview", "adult", "homepage", "trailerID"}.Concat(Enumerable.Range(1, 9).SelectMany(Function(i) {"actor" & i, "crewMember" & i}))
            Assert.Equal(" ", saved.SelectSingleNode("//" & name).InnerText)
        Next
    End Sub

    <Fact>
    Public Sub WatchedIsSavedAsItsStateAndReadBackCheckedUnlessUnchecked()
        Ui.Run(Sub()
                   ' The details form carries the same title as the edit for the whole round trip.
                   Ui.Forms.Movie_Details.titleLabel.Text = "Midnight Ferry"
                   ' Reading back, only Unchecked stays unchecked: Checked gives Checked,
                   ' Unchecked gives Unchecked, and Indeterminate gives Checked.
                   For Each state In {CheckState.Checked, CheckState.Unchecked, CheckState.Indeterminate}
                       Ui.Forms.Edit_Movie = Nothing
                       Ui.Forms.Edit_Movie.movieNameTextbox.Text = "Midnight Ferry"
                       Ui.Forms.Edit_Movie.watchedCheckBox.CheckState = state
                       Call New SolviRa.Xml().WriteXmlData()
                       ' A new instance is shown so that it loads its tick from the file just
                       ' written, not from the previous form.
                       Ui.Forms.Edit_Movie = Nothing
                       Ui.Forms.Edit_Movie.Show()
                       Assert.Equal(If(state = CheckState.Unchecked, CheckState.Unchecked, CheckState.Checked), Ui.Forms.Edit_Movie.watchedCheckBox.CheckState)
                       Ui.Forms.Edit_Movie.Close()
                   Next
                   ' The details form is reset so that its title does not leak into later tests.
                   Ui.Forms.Movie_Details = Nothing
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedTaglineComesBackToTheEditAsTyped()
        Ui.Run(Sub()
                   Ui.Forms.Edit_Movie = Nothing
                   Ui.Forms.Edit_Movie.movieNameTextbox.Text = "The Copper Orchard"
                   Ui.Forms.Edit_Movie.tagLineTextBox.Text = "every harvest has a price."
                   ' One Xml object writes the file and then reads it back.
                   Dim xml As New SolviRa.Xml
                   xml.WriteXmlData()
                   ' The details form is replaced before the read, so only the file can fill it.
                   Ui.Forms.Movie_Details = Nothing
                   xml.ReadXmlData(Path.Combine(Ui.WorkFolder, "Movie Contents", "MetaData", "The Copper Orchard.xml"))
                   Ui.Forms.Edit_Movie = Nothing
                   Ui.Forms.Edit_Movie.Show()
                   Assert.Equal("every harvest has a price.", Ui.Forms.Edit_Movie.tagLineTextBox.Text)
                   Ui.Forms.Edit_Movie.Close()
                   Ui.Forms.Movie_Details = Nothing
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveRenamesTheFolderWhoseTidiedNameIsTheOriginalTitle()
        Dim collection = Ui.NewFolder("match")
        ' The third folder differs from the original title only in case, in dots for spaces and in
        ' the missing colon; the second has the same words after a prefix.
        Dim names = {"Brambleholt", "Making.Of.SALTWIND.II.UNDERTOW", "SALTWIND.II.UNDERTOW"}
        For Each name In names
            Directory.CreateDirectory(Path.Combine(collection, name))
        Next
        ' Only the folder matching the original title is renamed; the prefixed one and the
        ' unrelated one keep their names.
        Dim renamed = {"Brambleholt", "Making.Of.SALTWIND.II.UNDERTOW", "Undertow"}
        Ui.Run(Sub()
                   Ui.Forms.Collection_Browser.Dirs = names.Select(Function(n) collection & "\" & n).ToArray()
                   ' The details title is the original title that the folder names are matched
                   ' against.
                   Ui.Forms.Movie_Details.titleLabel.Text = "Saltwind II: Undertow"
                   Ui.Forms.Edit_Movie = Nothing
                   Ui.Forms.Edit_Movie.Show()
                   Ui.Forms.Edit_Movie.movieNameTextbox.Text = "Undertow"
                   Ui.Raise(Ui.Forms.Edit_Movie.savePictureBox, "Click", EventArgs.Empty)
                   ' The browser's list is updated in place, keeping each folder's position.
                   Assert.Equal(renamed.Select(Function(n) collection & "\" & n), Ui.Forms.Collection_Browser.Dirs)
                   Ui.Forms.Collection_Browser = Nothing
                   Ui.Forms.Movie_Details = Nothing
               End Sub)
        ' The expected names are already alphabetical (B, M, U), so they can be compared as they
        ' stand with the sorted listing.
        Assert.Equal(renamed, Directory.GetDirectories(collection).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub ALogoPickedForAStudioWithoutAFolderIsNotSaved()
        Dim logo = Path.Combine(Ui.NewFolder("logo"), "logo.png")
        Using picture As New Bitmap(7, 3)
            picture.Save(logo, Imaging.ImageFormat.Png)
        End Using
        Ui.Run(Sub()
                   ' This test makes no folder for the studio named here.
                   Ui.Forms.Movie_Details.editProductionCompany = "Northlight Films"
                   Ui.Forms.Edit_Movie = Nothing
                   Ui.Forms.Edit_Movie.Show()
                   Ui.Answer(logo, "Open")
                   Ui.Raise(Ui.Forms.Edit_Movie.productionCompanyPictureBox, "Click", EventArgs.Empty)
                   Ui.Forms.Edit_Movie.Close()
                   Ui.Forms.Movie_Details = Nothing
               End Sub)
        Assert.False(File.Exists(Path.Combine(Ui.WorkFolder, "Movie Contents", "Resources", "Studios", "folder.png")))
    End Sub

    <Fact>
    Public Sub AFailedSaveIsShown()
        ' The timer can only tick while something pumps messages on the forms' thread, so told
        ' becomes true only if the save opens a modal box; a save that returns without one leaves
        ' it false.
        Dim shown = Function(save As Action)
                        Dim told = False
                        Ui.Later(Sub()
                                     told = True
                                     Ui.Answer(Nothing, "OK")
                                 End Sub)
                        save()
                        Return told
                    End Function
        Ui.Run(Sub()
                   Dim metaData = Path.Combine(Ui.WorkFolder, "Movie Contents", "MetaData")
                   Directory.CreateDirectory(metaData)
                   ' A metadata file that holds only the title.
                   File.WriteAllText(Path.Combine(metaData, "The Tin Admiral.xml"), "<MovieData><MovieInfo><movieName>The Tin Admiral</movieName></MovieInfo></MovieData>")
                   Ui.Forms.Edit_Movie = Nothing
                   ' A slash in the title cannot stand in a file name, so the write is expected to
                   ' fail and say so.
                   Ui.Forms.Edit_Movie.movieNameTextbox.Text = "Face/Off"
                   Assert.True(shown(Sub() Call New SolviRa.Xml().WriteXmlData()))
                   Ui.Forms.Edit_Movie.movieNameTextbox.Text = "The Tin Admiral"
                   ' A save over a file that holds only the title is also expected to fail and say
                   ' so.
                   Assert.True(shown(Sub() Call New SolviRa.Xml().SaveXmlData(Path.Combine(metaData, "The Tin Admiral"))))
               End Sub)
    End Sub

    ''' <summary>
    ''' Clicks a movie in the collection browser, which opens its details.
    ''' </summary>
    Private Shared Sub Open(title As String)
        ' Single throws unless exactly one control in the panel has this text, so each title must
        ' be unique in the list.
        Dim label = Ui.Forms.Collection_Browser.SplitContainer1.Panel1.Controls.Cast(Of Control).Single(Function(c) c.Text = title)
        Ui.Raise(label, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    ''' <summary>
    ''' Clicks the details' edit icon; once the (modal) dialog shows, runs the action on it and
    ''' clicks save. A failure closes the dialog and is thrown after it.
    ''' </summary>
    Private Shared Sub Edit(action As Action(Of SolviRa.Edit_Movie))
        ' The click below blocks in the modal dialog, so the work is done from a timer that ticks
        ' inside the dialog's message loop.
        Dim failure As Exception = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Ui.Forms.Edit_Movie
                                   ' Until the dialog is showing, each tick does nothing and the
                                   ' timer keeps polling.
                                   If Not dialog.Visible Then Exit Sub
                                   ' The timer is disposed first, so the action runs only once
                                   ' even when it pumps messages itself, for example through the
                                   ' file dialog that pick opens.
                                   timer.Dispose()
                                   Try
                                       action(dialog)
                                       Ui.Raise(dialog.savePictureBox, "Click", EventArgs.Empty)
                                   Catch ex As Exception
                                       ' The failure is kept and the dialog closed so that the
                                       ' blocked click can return; the failure is then thrown on
                                       ' the test's own path.
                                       failure = ex
                                       dialog.Close()
                                   End Try
                               End Sub
        timer.Start()
        Ui.Raise(Ui.Forms.Movie_Details.editMoviePictureBox, "Click", EventArgs.Empty)
        If failure IsNot Nothing Then Throw failure
    End Sub
End Class
