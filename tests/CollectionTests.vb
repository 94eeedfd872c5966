''' <summary>
''' The account picture, the settings, the collection browser and the transfer.
''' </summary>
Public Class CollectionTests

    <Fact>
    Public Sub AccountPictureIsCopiedShownAndShownAgainAtTheNextStart()
        ' The 120 by 100 size gives the size checks below a value to look for, and a pick that
        ' fails to load leaves that size unchanged.
        Dim picked = Path.Combine(Ui.NewFolder("pictures"), "me.png")
        Using picture As New Bitmap(120, 100)
            picture.Save(picked, Imaging.ImageFormat.Png)
        End Using
        ' The kept file has a .jpg name, yet it is compared byte for byte with the picked PNG, so
        ' the home page must copy the file as it is rather than re-encode it.
        Dim kept = Path.Combine(Ui.WorkFolder, "Movie Contents", "Settings", "Account Image.jpg")
        ' A plain text file beside the picture gives a pick that cannot be read as an image.
        Dim notes = Path.Combine(Path.GetDirectoryName(picked), "notes.txt")
        File.WriteAllText(notes, "notes")
        Ui.Run(Sub()
                   Ui.Forms.Homepage.Show()
                   Ui.Answer(picked, "Open")
                   Ui.Raise(Ui.Forms.Homepage.accImagePictureBox, "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal(New Size(120, 100), Ui.Forms.Homepage.accImagePictureBox.Image.Size)
                   ' The next start: a new home page reads the kept copy.
                   Ui.Forms.Homepage = Nothing
                   ' This home page instance is created after the earlier one was cleared, so it
                   ' can only show 120 by 100 if it loads the kept copy.
                   Ui.Forms.Homepage.Show()
                   Assert.Equal(New Size(120, 100), Ui.Forms.Homepage.accImagePictureBox.Image.Size)
                   ' Equal bytes prove the kept copy is the picked file itself, not a redrawn or
                   ' resized version of it.
                   Assert.Equal(File.ReadAllBytes(picked), File.ReadAllBytes(kept))
                   ' A pick that is no picture can't be shown; the picture shown stays usable.
                   Ui.Answer(notes, "Open")
                   ' Reading Size on a disposed Image throws, so the check below also fails if the
                   ' old picture was disposed before the new pick failed to load.
                   Ui.Raise(Ui.Forms.Homepage.accImagePictureBox, "Click", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal(New Size(120, 100), Ui.Forms.Homepage.accImagePictureBox.Image.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsKeepTheChosenFolder()
        Ui.Run(Sub()
                   ' Starting from an empty folder setting means any non-empty path afterwards can
                   ' only come from the browse below.
                   SolviRa.My.Settings.movieFolder = ""
                   Ui.Forms.Setup.Show()
                   ' The reply is set up before the click, because the click opens the folder
                   ' dialog whose SelectedPath becomes the chosen folder.
                   Ui.Answer(Nothing, "OK")
                   Ui.Raise(Ui.Forms.Setup.browseLabel, "Click", EventArgs.Empty)
                   Dim chosen = Ui.Forms.Setup.FolderBrowserDialog1.SelectedPath
                   Assert.NotEqual("", chosen)
                   ' Reload below discards values that were never saved, so the later check passes
                   ' only if the browse or this close saved the setting.
                   Ui.Forms.Setup.Close()
                   ' A restart reads the settings back from where they were saved.
                   SolviRa.My.Settings.Reload()
                   Assert.Equal(chosen, SolviRa.My.Settings.movieFolder)
                   Ui.Forms.Setup.Show()
                   ' The reopened setup form must show the stored folder in folderLabel, not only
                   ' keep it in the settings.
                   Assert.Equal(chosen, Ui.Forms.Setup.folderLabel.Text)
                   Ui.Forms.Setup.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub BrowserFoldsLooseFilesTidiesNamesListsPostersAndOpensDetails()
        Dim collection = Ui.NewFolder("movies")
        ' One loose video and two folders with dots, a bracketed tag and release tags give the
        ' browser everything it folds and tidies.
        File.WriteAllText(Path.Combine(collection, "Saltwind.mkv"), "video")
        Directory.CreateDirectory(Path.Combine(collection, "Midnight.Ferry [HD]"))
        Directory.CreateDirectory(Path.Combine(collection, "heat.dvdrip.xvid"))
        ' The poster is cached under the tidied name "Midnight Ferry", so it only shows if the
        ' browser renames the folder before it looks the poster up.
        Dim posters = Path.Combine(Ui.WorkFolder, "Movie Contents", "Posters")
        Directory.CreateDirectory(posters)
        Using poster As New Bitmap(30, 45)
            poster.Save(Path.Combine(posters, "Midnight Ferry.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Ui.Run(Sub()
                   SolviRa.My.Settings.movieFolder = collection
                   Ui.Answer(Nothing, "Yes", "Yes")
                   Dim browser = Ui.Forms.Collection_Browser
                   browser.Show()
                   ' Dirs holds full paths, so only the last segment is compared; ordinal order
                   ' puts uppercase first, which is why "heat" comes last.
                   Assert.Equal({"Midnight Ferry", "Saltwind", "heat"}, browser.Dirs.Select(Function(d) d.Split("\"c).Last).OrderBy(Function(n) n, StringComparer.Ordinal))
                   ' The loose video was moved into a new folder named after the file without its
                   ' extension.
                   Assert.True(File.Exists(Path.Combine(collection, "Saltwind", "Saltwind.mkv")))
                   ' A tidied folder's name is the poster cache's name for it.
                   Dim ferry = Array.FindIndex(browser.Dirs, Function(d) d.EndsWith("\Midnight Ferry"))
                   ' myPictureBox is indexed like Dirs, so the folder's index picks its poster
                   ' box.
                   Assert.NotNull(browser.myPictureBox(ferry).Image)
                   ' Single fails if no label or more than one label in Panel1 reads "Saltwind".
                   Dim label = browser.SplitContainer1.Panel1.Controls.Cast(Of Control).Single(Function(c) c.Text = "Saltwind")
                   Ui.Raise(label, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                   ' The click joins the collection path and the folder name with a backslash.
                   Assert.Equal(collection & "\Saltwind", Ui.Forms.Homepage.movieLocation)
                   Assert.Equal("Saltwind", Ui.Forms.Movie_Details.titleLabel.Text)
                   ' The play icon shows here because the movie has a folder location holding a
                   ' video.
                   Assert.True(Ui.Forms.Movie_Details.playPictureBox.Visible)
                   Ui.Forms.Movie_Details.Close()
                   browser.Close()
               End Sub)
        ' Saltwind.jpg was not written by the test, so it is the poster the details screen cached;
        ' both are removed so other tests start without them.
        File.Delete(Path.Combine(posters, "Midnight Ferry.jpg"))
        File.Delete(Path.Combine(posters, "Saltwind.jpg"))
    End Sub

    <Fact>
    Public Sub TransferCopiesTheMovieFolderOntoTheDoubleClickedDrive()
        Dim movie = Ui.NewFolder("solvira-transfer")
        File.WriteAllText(Path.Combine(movie, "movie.mkv"), "video")
        ' The copy is expected at the drive root under the movie folder's own name, which matches
        ' the list item "/" selected below.
        Dim copied = Path.Combine("/", Path.GetFileName(movie))
        Try
            Ui.Run(Sub()
                       ' The location is rebuilt with a backslash between parent and name, the
                       ' same form the browser uses.
                       Ui.Forms.Homepage.movieLocation = Path.GetDirectoryName(movie) & "\" & Path.GetFileName(movie)
                       Dim transfer = Ui.Forms.Transfer_Movie
                       transfer.Show()
                       ' Single fails unless exactly one listed drive has the text "/"; selecting
                       ' it tells the double click where to copy.
                       transfer.ListView1.Items.Cast(Of ListViewItem).Single(Function(item) item.Text = "/").Selected = True
                       Ui.Raise(transfer.ListView1, "DoubleClick", EventArgs.Empty)
                   End Sub)
            ' The copied video is read after the run ends and must hold the same text that was
            ' written.
            Assert.Equal("video", File.ReadAllText(Path.Combine(copied, "movie.mkv")))
        Finally
            ' The copy at the drive root is removed even when the check above fails.
            If Directory.Exists(copied) Then Directory.Delete(copied, True)
        End Try
    End Sub
End Class
