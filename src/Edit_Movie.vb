' Fills an edit form for one film from the controls of the Movie_Details form, then lets the user
' replace the film's stored images and save. The Load handler copies the shown texts and cast, and
' reads poster, backdrop, actor, flag, certification and studio pictures from folders under the
' current directory, plus the watched flag from the film's XML file. loadCertification and
' fetchCompany record the matched folder names in editCertification and editProductionCompany, and
' the certification and studio click handlers overwrite nothing until those are set. Each picture
' click opens a file dialog, empties the matching picture on Movie_Details, copies the pick over
' the stored file and shows the copy. Saving writes the XML through the Xml class, renames the
' folder matching the title shown at load, redraws Collection_Browser, may copy a remembered
' poster or backdrop pick again, and closes the form.
Imports System.IO


Public Class Edit_Movie

    ''' <summary>
    ''' Name of the certification folder matched by checkForCertificationIcon, or Nothing when none
    ''' matched. certificationPictureBox_Click builds its target path from it and ignores picks
    ''' while it is Nothing.
    ''' </summary>
    Dim editCertification As String = Nothing
    ''' <summary>
    ''' Name of the studio folder matched at load, or Nothing when no studio folder matched.
    ''' </summary>
    Dim editProductionCompany As String = Nothing
    ''' <summary>
    ''' Title as shown when the form loaded. savePictureBox_Click compares it with the folder names
    ''' in Collection_Browser.Dirs to find the folder to rename, so it must keep the value from
    ''' before any edit.
    ''' </summary>
    Dim originalMovieName As String = Nothing
    ''' <summary>
    ''' Full path last picked in the poster dialog, recorded even before its existence is checked.
    ''' savePictureBox_Click may copy it again under the saved title.
    ''' </summary>
    Dim posterSaveLocation As String = Nothing
    ''' <summary>
    ''' Full path last picked in the backdrop dialog, read again by savePictureBox_Click.
    ''' </summary>
    Dim backdropSaveLocation As String = Nothing
    ''' <summary>
    ''' Set by posterPictureBox_Click once its dialog closes. While True, savePictureBox_Click skips
    ''' copying posterSaveLocation.
    ''' </summary>
    Dim posterUpdated As Boolean = False
    ''' <summary>
    ''' While False, savePictureBox_Click copies backdropSaveLocation again when that file exists.
    ''' backdropPictureBox_Click leaves it False.
    ''' </summary>
    Dim backdropUpdated As Boolean = False

    ''' <summary>
    ''' Reads everything from the Movie_Details form, so that form must already show the film being
    ''' edited. Most optional fields sit in their own empty Try, so a missing or malformed value
    ''' leaves only that box at its designer default and the rest still load.
    ''' </summary>
    Private Sub Edit_Movie_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim generalFunctions As New General_Functions

        'Load image section
        Dim movieNameCheck As Object = generalFunctions.removeSpecialCharacters(Movie_Details.titleLabel.Text)
        Dim savedLocationPoster As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Posters"
        Dim imgFilePOSTER As String

        Dim savedLocationBackdrop As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Backdrops\"
        Dim imgFileBackdrop As String

        imgFilePOSTER = savedLocationPoster + "\" + movieNameCheck + ".jpg"

        ' A missing file leaves the picture box empty. The Tag keeps the path the image was read
        ' from.
        If File.Exists(imgFilePOSTER) Then
            Using fsPOSTER As New System.IO.FileStream(imgFilePOSTER, IO.FileMode.Open, IO.FileAccess.Read)
                posterPictureBox.Image = Image.FromStream(fsPOSTER)
            End Using

            posterPictureBox.Image.Tag = imgFilePOSTER

        End If

        imgFileBackdrop = savedLocationBackdrop + "\" + movieNameCheck + ".jpg"

        ' Same lookup for the backdrop, with its own folder and box.
        If File.Exists(imgFileBackdrop) Then
            Using fsBACKDROP As New System.IO.FileStream(imgFileBackdrop, IO.FileMode.Open, IO.FileAccess.Read)
                backdropPictureBox.Image = Image.FromStream(fsBACKDROP)
            End Using

            backdropPictureBox.Image.Tag = imgFileBackdrop

        End If

        ' Captured before the user can touch the box, so later edits never change
        ' originalMovieName.
        movieNameTextbox.Text = Movie_Details.titleLabel.Text
        originalMovieName = movieNameTextbox.Text

        Try
            ' Lower-cases the tagline and drops its first two characters. A text shorter than two
            ' characters makes Remove throw, and the box is left unchanged.
            tagLineTextBox.Text = Movie_Details.taglineLabel.Text.ToLower.Remove(0, 2)
        Catch ex As Exception

        End Try

        Try
            StarRating.Value = Movie_Details.StarRate1.Value
        Catch ex As Exception

        End Try

        Try
            releaseDateTextBox.Text = Movie_Details.releaseDateLabel2.Text
        Catch ex As Exception

        End Try

        Try
            genreTextBox.Text = Movie_Details.genreLabel2.Text
        Catch ex As Exception

        End Try

        Try
            runtimeTextBox.Text = Movie_Details.runtimeLabel2.Text
        Catch ex As Exception

        End Try

        Try
            budgetTextBox.Text = Movie_Details.budgetLabel2.Text

        Catch ex As Exception

        End Try

        Try
            revenueTextBox.Text = Movie_Details.revenueLabel2.Text

        Catch ex As Exception

        End Try

        Try
            popularityTextBox.Text = Movie_Details.popularityLabel2.Text
        Catch ex As Exception

        End Try

        ' The overview is copied without a Try, unlike the fields around it.
        overview1TextBox.Text = Movie_Details.overviewTextBox.Text

        ' Cast names come from the labels inside castTextBox, matched by name: a label whose name
        ' contains crewLabelN fills slot N+1, so crewLabel0 goes to actorNameTextBox1. Matching
        ' uses Contains, so when several labels match one slot, the last one in control order
        ' wins.
        For Each ctl As Label In Movie_Details.castTextBox.Controls.OfType(Of Label)
            If ctl.Name.Contains("crewLabel0") Then
                actorNameTextBox1.Text = ctl.Text

                Try
                    ' The actor's picture is looked up by the name exactly as shown, as Actor
                    ' Images\<name>.jpg. A missing file makes the FileStream throw, the error is
                    ' swallowed, and that picture stays empty.
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox1.Image = Image.FromStream(fs)
                        ' Exit Try leaves the block at once, and the Using still closes the stream
                        ' on the way out.
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try

            End If

            ' Each following block repeats the same steps for the next slot, with crewLabelN
            ' feeding actorNameTextBoxN+1 and actorPictureBoxN+1.
            If ctl.Name.Contains("crewLabel1") Then
                actorNameTextBox2.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox2.Image = Image.FromStream(fs)
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try

            End If
            If ctl.Name.Contains("crewLabel2") Then
                actorNameTextBox3.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox3.Image = Image.FromStream(fs)
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try
            End If

            If ctl.Name.Contains("crewLabel3") Then
                actorNameTextBox4.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox4.Image = Image.FromStream(fs)
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try
            End If

            If ctl.Name.Contains("crewLabel4") Then
                actorNameTextBox5.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox5.Image = Image.FromStream(fs)
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try
            End If

            If ctl.Name.Contains("crewLabel5") Then
                actorNameTextBox6.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox6.Image = Image.FromStream(fs)
                        Exit Try
                    End Using

                Catch ex As Exception

                End Try
            End If

            If ctl.Name.Contains("crewLabel6") Then
                actorNameTextBox7.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox7.Image = Image.FromStream(fs)
                        Exit Try
                    End Using
                Catch ex As Exception

                End Try

            End If

            If ctl.Name.Contains("crewLabel7") Then
                actorNameTextBox8.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox8.Image = Image.FromStream(fs)
                        Exit Try
                    End Using

                Catch ex As Exception

                End Try
            End If

            If ctl.Name.Contains("crewLabel8") Then
                actorNameTextBox9.Text = ctl.Text

                Try
                    Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & ctl.Text & ".jpg"

                    Using fs As New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                        actorPictureBox9.Image = Image.FromStream(fs)
                        Exit Try
                    End Using

                Catch ex As Exception

                End Try
            End If

        Next

        ' Character names follow the same slot rule: characterLabelN fills characterTextBoxN+1.
        ' These labels have no pictures.
        For Each ctl As Label In Movie_Details.characterTextBox.Controls.OfType(Of Label)
            If ctl.Name.Contains("characterLabel0") Then
                characterTextBox1.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel1") Then
                characterTextBox2.Text = ctl.Text
            End If
            If ctl.Name.Contains("characterLabel2") Then
                characterTextBox3.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel3") Then
                characterTextBox4.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel4") Then
                characterTextBox5.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel5") Then
                characterTextBox6.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel6") Then
                characterTextBox7.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel7") Then
                characterTextBox8.Text = ctl.Text
            End If

            If ctl.Name.Contains("characterLabel8") Then
                characterTextBox9.Text = ctl.Text
            End If

        Next

        ' Both calls take values Movie_Details already worked out. They set editCertification and
        ' editProductionCompany only when a matching folder is found, and those fields later gate
        ' the certification and studio clicks.
        loadCertification(Movie_Details.editCertification)
        fetchCompany(Movie_Details.editProductionCompany)

        Dim i As Integer

        ' Each country becomes a flag file name "<name>.png". The loop stops at the first Nothing
        ' entry, so entries after a gap are never shown.
        For i = 0 To Movie_Details.editCountries.Count - 1

            If Movie_Details.editCountries(i) = Nothing Then
                Exit For
            Else
                fetchCountries(Movie_Details.editCountries(i) & ".png", i)
            End If

        Next

        Try
            Dim appStartPath As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\MetaData\"

            ' The metadata file is found from the shown title plus .xml. Single throws when
            ' MovieInfo/watched is missing or repeated; that case, like a missing file, leaves the
            ' check box in its designer state.
            Dim loadXMLDoc As XDocument = XDocument.Load(appStartPath & Movie_Details.titleLabel.Text & ".xml")

            Dim watched As XElement =
                loadXMLDoc.Root.Elements("MovieInfo").Elements("watched").Single

            ' The text "0" unchecks the box. Any other text, such as "1", checks it.
            If CStr(watched) = "0" Then
                watchedCheckBox.CheckState = CheckState.Unchecked
            Else
                watchedCheckBox.CheckState = CheckState.Checked
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Shows one flag from Resources\Flags. The parameters are untyped, so countryName is late
    ''' bound, and its tolower call is resolved at run time. File names are compared without regard
    ''' to case, so "france.PNG" matches "France.png". Nothing here is caught, so a missing Flags
    ''' folder or an unreadable flag file throws out of this method.
    ''' </summary>
    Private Sub fetchCountries(ByVal countryName, ByVal CountryNo)

        Dim appStartPath As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Resources\Flags"

        Dim folder As New DirectoryInfo(appStartPath)

        Dim resultsArray() As FileInfo
        resultsArray = folder.GetFiles()


        Dim item As FileInfo = Nothing


        For Each item In resultsArray

            If item.Name.ToLower = countryName.tolower Then
                ' CountryNo 0 to 2 choose pc1 to pc3, and any other value uses pc4PictureBox. For
                ' example, with five countries, index 3 fills pc4 and index 4 then replaces it.
                Select Case CountryNo
                    Case 0

                        Using FS As New System.IO.FileStream(item.FullName, IO.FileMode.Open, IO.FileAccess.Read)
                            pc1PictureBox.Image = Image.FromStream(FS)
                        End Using

                    Case 1
                        Using FS As New System.IO.FileStream(item.FullName, IO.FileMode.Open, IO.FileAccess.Read)
                            pc2PictureBox.Image = Image.FromStream(FS)
                        End Using
                    Case 2
                        Using FS As New System.IO.FileStream(item.FullName, IO.FileMode.Open, IO.FileAccess.Read)
                            pc3PictureBox.Image = Image.FromStream(FS)
                        End Using
                    Case Else
                        Using FS As New System.IO.FileStream(item.FullName, IO.FileMode.Open, IO.FileAccess.Read)
                            pc4PictureBox.Image = Image.FromStream(FS)
                        End Using
                End Select

            End If
        Next
    End Sub

    ''' <summary>
    ''' Finds the first studio folder whose name contains CompanyName, ignoring case; for example,
    ''' "star" would match a folder named "Northstar Films". On a match it shows that folder's
    ''' folder.png, keeps the path in the Tag and the folder name in editProductionCompany, and
    ''' returns at once.
    ''' </summary>
    Private Sub fetchCompany(ByVal CompanyName)
        'load movie company
        Dim appStartPath As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Resources\Studios"

        Dim Dirinfo As DirectoryInfo = New DirectoryInfo(appStartPath)
        Dim Dirs() As DirectoryInfo

        Dim i As Integer

        ' One Try wraps the whole search, so a missing Studios folder, a Nothing CompanyName or a
        ' matched folder without folder.png ends it with editProductionCompany still unset.
        Try

            Dirs = Dirinfo.GetDirectories

            For i = 0 To Dirs.Count - 1
                Dim DirName As String = Dirs(i).Name

                If Dirs(i).Name.ToLower.Contains(CompanyName.tolower) Then

                    Dim logoPath As String = Dirs(i).FullName & "\folder.png"

                    Using fs As New FileStream(logoPath, FileMode.Open, FileAccess.Read)
                        productionCompanyPictureBox.Image = Image.FromStream(fs)
                    End Using

                    productionCompanyPictureBox.Image.Tag = Dirs(i).FullName & "\folder.png"
                    ' Set only after the logo has loaded, so a failed read never leaves a folder
                    ' name recorded.
                    editProductionCompany = DirName

                    Exit Sub

                End If

            Next

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Maps US ratings onto the UK icon folders: PG-13 to 12A, R to 15, NC-17 to 18. UK values pass
    ''' through unchanged. Any other value leaves the certification picture empty and
    ''' editCertification Nothing.
    ''' </summary>
    Public Sub loadCertification(ByVal certification)

        'Find primary certificationName
        Select Case certification
            ' Each case hands a name to checkForCertificationIcon, which does the folder lookup; a
            ' name with no folder of that name still leaves the picture empty.
            Case "G"


                checkForCertificationIcon("G")

            Case "PG"


                checkForCertificationIcon("PG")

            Case "PG-13"

                checkForCertificationIcon("12A")

            Case "R"

                checkForCertificationIcon("15")

            Case "NC-17"

                checkForCertificationIcon("18")

            Case "12"

                checkForCertificationIcon("12")

            Case "12A"

                checkForCertificationIcon("12A")

            Case "15"

                checkForCertificationIcon("15")

            Case "18"

                checkForCertificationIcon("18")

            Case "PG"

                checkForCertificationIcon("PG")

            Case "R18"

                checkForCertificationIcon("R18")

            Case "U"

                checkForCertificationIcon("U")

        End Select
    End Sub

    ''' <summary>
    ''' Looks for a subfolder of Certifications\United Kingdom\Full Size whose name equals
    ''' certification, then shows its folder.png and records the folder name in editCertification. A
    ''' missing base folder does nothing. Unlike fetchCompany, nothing is caught, so a matching
    ''' folder without folder.png throws back to loadCertification's caller.
    ''' </summary>
    Private Sub checkForCertificationIcon(ByVal certification)

        Dim certificationFolderDirectory As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Resources\Certifications\United Kingdom\Full Size"

        If System.IO.Directory.Exists(certificationFolderDirectory) Then
            Dim DirArray() As String = System.IO.Directory.GetDirectories(certificationFolderDirectory)
            Dim i As Integer


            'Loop through folders
            For i = 0 To DirArray.Count - 1
                ' Splitting on both separators gives the folder name as the last segment; for
                ' example, "...\Full Size\12A" gives "12A".
                Dim splitter() As String = DirArray(i).Split({"\"c, "/"c})
                Dim folderName As String = splitter(splitter.Count - 1)

                If folderName = certification Then

                    Using fs As New FileStream(certificationFolderDirectory & "\" & folderName & "\folder.png", FileMode.Open, FileAccess.Read)
                        certificationPictureBox.Image = Image.FromStream(fs)
                    End Using

                    certificationPictureBox.Image.Tag = certificationFolderDirectory & "\" & folderName & "\folder.png"


                    ' Set only after the icon loaded, and Exit For keeps the first match.
                    editCertification = folderName
                    Exit For
                End If
            Next

        End If

    End Sub

    Private Sub closeLabel_click(ByVal sender As Object, ByVal e As EventArgs) Handles closeLabel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover feedback; closeLabel_mouseLeave restores the default cursor and the ControlDark
    ''' colour.
    ''' </summary>
    Private Sub closeLabel_mouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles closeLabel.MouseEnter
        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles closeLabel.MouseLeave
        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub

    Private Sub savePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles savePictureBox.MouseEnter

    End Sub

    Private Sub savePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles savePictureBox.MouseLeave

    End Sub

    ''' <summary>
    ''' Replaces the stored poster with a picked file. The target is Posters\&lt;edited
    ''' title&gt;.jpg, named from movieNameTextbox as typed, so after a title edit the copy lands
    ''' under the new name while any file under the old name stays. Any file type may be picked; it
    ''' is copied whatever it holds, and the copy stays on disk even if reading it back as an image
    ''' fails.
    ''' </summary>
    Private Sub posterPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles posterPictureBox.Click
        Dim FilePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            FilePath = openFD.FileName
            ' Remembered for savePictureBox_Click, which may copy it again under the final title.
            posterSaveLocation = FilePath
            fileExists = File.Exists(FilePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Posters\" & movieNameTextbox.Text & ".jpg"

                ' Images on both forms are released first so that no loaded image still holds the
                ' target file when it is overwritten; the details' box is emptied, as a disposed
                ' image left there throws when it is next painted. The inner Try blocks cover
                ' boxes that have no image yet.
                Try
                    Try
                        posterPictureBox.Image.Dispose()
                    Catch ex As Exception

                    End Try

                    Try
                        Movie_Details.posterPictureBox2.Image = Nothing
                    Catch ex As Exception

                    End Try

                    ' Overwrite is allowed, so an older poster of the same name is replaced in
                    ' place.
                    File.Copy(FilePath, copyFilePath, True)

                    ' The image is read back from the copy, not from the picked file, so the box
                    ' shows what was stored.
                    Using fs As New FileStream(copyFilePath, FileMode.Open, FileAccess.Read)
                        posterPictureBox.Image = Image.FromStream(fs)

                    End Using
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()

        ' Runs once the dialog closes, whatever the user chose, including Cancel.
        posterUpdated = True
    End Sub

    ''' <summary>
    ''' Same steps as posterPictureBox_Click for Backdrops\&lt;edited title&gt;.jpg. The details
    ''' form shows the backdrop as movieDetailsPanel.BackgroundImage, so that is what gets cleared
    ''' before the copy.
    ''' </summary>
    Private Sub backdropPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles backdropPictureBox.Click
        Dim FilePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            FilePath = openFD.FileName

            backdropSaveLocation = FilePath

            fileExists = File.Exists(FilePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Backdrops\" & movieNameTextbox.Text & ".jpg"

                Try
                    Try
                        backdropPictureBox.Image.Dispose()
                    Catch ex As Exception

                    End Try

                    Try
                        Movie_Details.movieDetailsPanel.BackgroundImage = Nothing
                    Catch ex As Exception

                    End Try

                    ' As with the poster, overwrite is allowed and the box is then filled from the
                    ' copy.
                    File.Copy(FilePath, copyFilePath, True)

                    Using fs As New FileStream(copyFilePath, FileMode.Open, FileAccess.Read)
                        backdropPictureBox.Image = Image.FromStream(fs)

                    End Using
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()

        ' Left False, so savePictureBox_Click copies the pick in backdropSaveLocation again if
        ' that file is still there.
        backdropUpdated = False
    End Sub


    ''' <summary>
    ''' Overwrites the shared folder.png of the certification folder matched at load, so every film
    ''' with that certification shows the new icon. The picked file is copied as it is and keeps the
    ''' .png name whatever its real format.
    ''' </summary>
    Private Sub certificationPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles certificationPictureBox.Click
        Dim filePath As String
        Dim copyFilePath As String

        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            ' With no matched certification folder there is no icon to replace, and the pick is
            ' ignored.
            If fileExists = True And editCertification IsNot Nothing Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Resources\Certifications\United Kingdom\Full Size\" & editCertification & "\folder.png"
                Try
                    Try
                        certificationPictureBox.Image.Dispose()
                    Catch ex As Exception

                    End Try

                    Try
                        Movie_Details.certificationPictureBox.Image = Nothing
                    Catch ex As Exception

                    End Try

                    File.Copy(filePath, copyFilePath, True)

                    Using fs As New FileStream(copyFilePath, FileMode.Open, FileAccess.Read)
                        certificationPictureBox.Image = Image.FromStream(fs)
                    End Using

                    ' The Tag follows the new file, as checkForCertificationIcon does at load.
                    certificationPictureBox.Image.Tag = copyFilePath
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()

    End Sub

    Private Sub productionCompanyPictureBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles productionCompanyPictureBox.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            ' With no matched studio folder there is no logo to replace, and the pick is ignored.
            If fileExists = True And editProductionCompany IsNot Nothing Then
                ' The target is the shared folder.png of a studio, so every film using that studio
                ' shows the new image. The path is built from editProductionCompany, the name of
                ' the folder that matched at load (folder names are case-sensitive under Mono).
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Resources\Studios\" & editProductionCompany & "\folder.png"

                Try
                    Try
                        productionCompanyPictureBox.Image.Dispose()
                    Catch ex As Exception

                    End Try

                    Try
                        Movie_Details.productionCompanyPictureBox2.Image = Nothing
                    Catch ex As Exception

                    End Try

                    File.Copy(filePath, copyFilePath, True)

                    ' Read through memory, so folder.png is not held open by this image.
                    productionCompanyPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))

                    productionCompanyPictureBox.Image.Tag = copyFilePath
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces the picture for the first cast slot. The file is written as Actor Images\&lt;text
    ''' of actorNameTextBox1&gt;.jpg, the same path the Load handler reads for that name, so an
    ''' edited actor name gets a new file and the old one stays.
    ''' </summary>
    Private Sub actorPictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox1.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox1.Text & ".jpg"

                Try
                    ' The box here is set to Nothing rather than disposed.
                    actorPictureBox1.Image = Nothing

                    ' Slot 1 maps to index 0, so every PictureBox in castTextBox whose name
                    ' contains "actor0" is emptied before the copy.
                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor0") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    ' Read through memory, so the file is not held open by this image.
                    actorPictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as actorPictureBox1_Click for slot 2, clearing the Movie_Details pictures whose
    ''' names contain "actor1".
    ''' </summary>
    Private Sub actorPictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox2.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox2.Text & ".jpg"

                Try
                    actorPictureBox2.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor1") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox2.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 3 and "actor2". A typed name with characters not allowed in file names
    ''' makes File.Copy throw; the catch then leaves this box empty, because it was cleared first.
    ''' </summary>
    Private Sub actorPictureBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox3.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox3.Text & ".jpg"

                Try
                    actorPictureBox3.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor2") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox3.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 4, clearing the Movie_Details pictures whose names contain "actor3".
    ''' </summary>
    Private Sub actorPictureBox4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox4.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox4.Text & ".jpg"

                Try
                    actorPictureBox4.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor3") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox4.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 5, clearing the Movie_Details pictures whose names contain "actor4".
    ''' </summary>
    Private Sub actorPictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox5.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox5.Text & ".jpg"

                Try
                    actorPictureBox5.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor4") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox5.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 6, clearing the Movie_Details pictures whose names contain "actor5".
    ''' </summary>
    Private Sub actorPictureBox6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox6.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox6.Text & ".jpg"

                Try
                    actorPictureBox6.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor5") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox6.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception
                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 7, clearing the Movie_Details pictures whose names contain "actor6".
    ''' </summary>
    Private Sub actorPictureBox7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox7.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox7.Text & ".jpg"

                Try
                    actorPictureBox7.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor6") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox7.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 8, clearing the Movie_Details pictures whose names contain "actor7".
    ''' </summary>
    Private Sub actorPictureBox8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox8.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox8.Text & ".jpg"

                Try
                    actorPictureBox8.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor7") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox8.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps for slot 9, the last one, clearing the Movie_Details pictures whose names contain
    ''' "actor8".
    ''' </summary>
    Private Sub actorPictureBox9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles actorPictureBox9.Click
        Dim filePath As String
        Dim copyFilePath As String
        Dim fileExists As Boolean
        Dim openFD As New OpenFileDialog()

        openFD.Title = "Please Select Poster Location"
        openFD.InitialDirectory = "C:\Pictures"
        openFD.Filter = "All Files|*.*"

        If openFD.ShowDialog = DialogResult.OK Then

            filePath = openFD.FileName

            fileExists = File.Exists(filePath)

            If fileExists = True Then
                copyFilePath = IO.Directory.GetCurrentDirectory & "\Movie Contents\Actor Images\" & actorNameTextBox9.Text & ".jpg"

                Try
                    actorPictureBox9.Image = Nothing

                    For Each ctl As PictureBox In Movie_Details.castTextBox.Controls.OfType(Of PictureBox)
                        If ctl.Name.Contains("actor8") Then
                            ctl.Image = Nothing
                        End If
                    Next

                    File.Copy(filePath, copyFilePath, True)
                    actorPictureBox9.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                Catch ex As Exception

                End Try

            End If
        End If

        openFD.Dispose()
    End Sub


    ''' <summary>
    ''' Saves the edits and closes the form. It writes metadata, renames the film's folder, redraws
    ''' the browser list, then handles the remembered poster and backdrop picks. Each folder and
    ''' image step has its own Try, so a failed rename or copy does not stop the steps after it; the
    ''' two XML calls have no Try.
    ''' </summary>
    Private Sub savePictureBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles savePictureBox.Click
        Dim appStartPath As String = System.IO.Directory.GetCurrentDirectory & "\Movie Contents\MetaData\"

        ' The existence check uses the edited title, but SaveXmlData gets the path under the shown
        ' title, without ".xml". When no file has the edited name, WriteXmlData runs with no
        ' arguments.
        If System.IO.File.Exists(appStartPath & movieNameTextbox.Text & ".xml") Then
            Dim xmlData As New Xml
            xmlData.SaveXmlData(appStartPath & Movie_Details.titleLabel.Text)
        Else
            Dim xmlData As New Xml
            xmlData.WriteXmlData()

        End If

        Dim i As Integer

        ' Each entry in Collection_Browser.Dirs is a full folder path, and only its last backslash
        ' segment is compared.
        For i = 0 To Collection_Browser.Dirs.Count - 1

            Dim dirPath As String = Collection_Browser.Dirs(i)

            Dim splitter() As String = dirPath.Split("\")
            Dim dirNAME As String = splitter(splitter.Count - 1)
            Dim generalFunctions As New General_Functions
            Dim movieNameCheck As Object = generalFunctions.removeSpecialCharacters(dirNAME)

            ' Folder names and originalMovieName both pass through removeSpecialCharacters
            ' before comparing. Case is ignored on both sides, and only the first matching
            ' folder is renamed.
            If movieNameCheck.TOLOWER = generalFunctions.removeSpecialCharacters(originalMovieName).ToLower Then

                Dim preDirectory As String
                Dim newDirectoryPath As String


                ' Cuts dirNAME off the end of Dirs(i) to get the parent folder with its trailing
                ' backslash. For example, "D:\Films\Old" (12 chars) minus "Old" (3) from index 9
                ' gives "D:\Films\".
                preDirectory = dirPath.Remove(dirPath.Length() - dirNAME.Length(), dirNAME.Length())

                ' Kept so that Dirs(i) can be updated to the real new path once the rename
                ' succeeds.
                newDirectoryPath = preDirectory & movieNameTextbox.Text

                Try
                    ' RenameDirectory takes only the new name, not a path. Dirs(i) changes only
                    ' after it succeeds, so a failed rename, for example when a folder of that
                    ' name already exists, leaves the list matching the disk.
                    FileIO.FileSystem.RenameDirectory(Collection_Browser.Dirs(i), movieNameTextbox.Text)
                    Collection_Browser.Dirs(i) = newDirectoryPath
                Catch ex As Exception

                End Try

                Exit For
            End If
        Next

        'Refresh the Browser
        Try
            ' The list panel is emptied, then showMovieList redraws it from Dirs, which now holds
            ' any renamed path.
            Collection_Browser.SplitContainer1.Panel1.Controls.Clear()

            Collection_Browser.showMovieList(Collection_Browser.Dirs, Collection_Browser.Dirs.Count)


        Catch ex As Exception

        End Try


        ' A poster pick is copied again only while posterUpdated is False and the picked file
        ' still exists. The target uses the title as saved, and the box is filled through a
        ' MemoryStream so the new file is not held open.
        If posterUpdated = True Then

        Else
            If File.Exists(posterSaveLocation) Then

                Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Posters\" & movieNameTextbox.Text & ".jpg"

                Try
                    File.Copy(posterSaveLocation, path, True)
                    posterPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
                Catch ex As Exception

                End Try
            End If

        End If

        ' The backdrop follows the same rule, keyed on backdropUpdated and backdropSaveLocation.
        If backdropUpdated = True Then
        Else

            If File.Exists(backdropSaveLocation) Then
                Dim path As String = IO.Directory.GetCurrentDirectory & "\Movie Contents\Backdrops\" & movieNameTextbox.Text & ".jpg"

                Try
                    File.Copy(backdropSaveLocation, path, True)
                    backdropPictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
                Catch ex As Exception

                End Try

            End If

        End If

        Me.Close()
    End Sub

    Private Sub fetchPostersPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles fetchPostersPictureBox.MouseEnter

    End Sub

    Private Sub fetchPostersPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles fetchPostersPictureBox.MouseLeave

    End Sub

    Private Sub fetchBackdropsPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles fetchBackdropsPictureBox.MouseEnter

    End Sub

    Private Sub fetchBackdropsPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles fetchBackdropsPictureBox.MouseLeave

    End Sub

    ''' <summary>
    ''' Opens the poster chooser modally; this form waits until it closes.
    ''' </summary>
    Private Sub fetchPostersPictureBox_Click(sender As Object, e As EventArgs) Handles fetchPostersPictureBox.Click

        Poster_Selector.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the backdrop chooser modally, in the same way as the poster chooser.
    ''' </summary>
    Private Sub fetchBackdropsPictureBox_Click(sender As Object, e As EventArgs) Handles fetchBackdropsPictureBox.Click

        Backdrop_Selector.ShowDialog()
    End Sub


End Class
