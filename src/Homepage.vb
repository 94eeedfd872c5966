' Drives the main window of a movie application. On load it fills in the date and the Windows user
' name, restores a saved account picture, and creates a TMDb client. It then asks the Now_Playing,
' Upcoming and Popular helpers to download their lists into folders under the working directory.
' Twenty-four poster tiles, in three rows of eight with the np, uc and p prefixes, share one
' pattern: hovering highlights the tile's caption, and clicking copies the caption into movieName
' and sets previousForm and hideMovieIcons. Toolbar icons turn blue on hover and open the
' collection browser, search form or setup form through their default instances, while the feature
' panel's Dock switches between Fill and Bottom as the pointer moves.
Imports System.Threading
Imports System.IO
Imports WMPLib
Imports WatTmdb
Imports WatTmdb.V3.Tmdb
Imports System.Timers

Public Class Homepage

    ''' <summary>
    ''' Set to "Main" when the form loads and to "Homepage" whenever a poster tile is clicked, so
    ''' its value tells which of these two paths ran last.
    ''' </summary>
    Public previousForm As String
    ''' <summary>
    ''' Flipped by each click on PictureBox1; the enter and leave handlers of that picture box read
    ''' it.
    ''' </summary>
    Private weatherPanelCollapsed As Boolean = False
    ''' <summary>
    ''' Receives the caption text of the last clicked poster tile; it is an empty string until the
    ''' first click.
    ''' </summary>
    Public movieName As String = ""
    Public movieLocation As String = ""
    Public clickedActorsName As String
    ''' <summary>
    ''' Holds the WatTmdb client made in Homepage_Load; because it is typed Object, calls such as
    ''' GetConfiguration are bound at run time, and a misspelt member fails only when that call is
    ''' reached.
    ''' </summary>
    Public api As Object
    ''' <summary>
    ''' Holds the result of the client's GetConfiguration call, fetched once during load.
    ''' </summary>
    Public sizes As Object
    Public onLineMode As Boolean = True
    Public online As Boolean
    Private WithEvents timer As New Timers.Timer
    ''' <summary>
    ''' Set to True by each poster-tile click; no handler in this class lowers it again.
    ''' </summary>
    Public hideMovieIcons As Boolean = False


    ''' <summary>
    ''' Adjusts the window creation parameters before the handle is made; the flag is ORed in, so
    ''' the base class's other extended styles survive.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000 ' Turn on WS_EX_COMPOSITED'
            Return cp

        End Get
    End Property

    ''' <summary>
    ''' Turns on double buffering and user painting for the form itself, and UpdateStyles pushes the
    ''' new style bits to the window. Homepage_Load calls it before suspending layout, so the bulk
    ''' control updates that follow are drawn through the buffer.
    ''' </summary>
    Private Sub PreventFlicker()
        With Me
            .SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            .SetStyle(ControlStyles.UserPaint, True)
            .SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            .UpdateStyles()
        End With
    End Sub

    ''' <summary>
    ''' Opens the collection browser through its default instance and hides this form rather than
    ''' closing it, so its fields and loaded lists survive until it is shown again.
    ''' </summary>
    Private Sub collectionPictureBox_Click(sender As System.Object, e As System.EventArgs) Handles collectionPictureBox.Click
        Collection_Browser.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Hovering the search button also forces the feature panel to fill the form, as entering the
    ''' panel itself does; only TableLayoutPanel5's enter handler shrinks it back to the bottom.
    ''' </summary>
    Private Sub searchButton_MouseEnter(sender As Object, e As System.EventArgs) Handles searchButton.MouseEnter
        featurePanel.Dock = DockStyle.Fill
        Me.Cursor = Cursors.Hand
        searchButton.Image = My.Resources.Blue_Search_Icon
    End Sub

    ''' <summary>
    ''' Leaving sets Fill again, so the panel stays expanded after the pointer moves off the button;
    ''' only the cursor and the icon revert.
    ''' </summary>
    Private Sub searchButton_MouseLeave(sender As Object, e As System.EventArgs) Handles searchButton.MouseLeave
        featurePanel.Dock = DockStyle.Fill
        Me.Cursor = Cursors.Default
        searchButton.Image = My.Resources.Search_Icon
    End Sub
    ''' <summary>
    ''' Sets up the form in a fixed order: header text, settings folder and account image, TMDb
    ''' client, then the downloads and weather inside a layout suspension. A failing file step does
    ''' not stop the later steps, because each file operation there sits in its own Try that
    ''' swallows errors.
    ''' </summary>
    Private Sub Homepage_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Moves focus to PictureBox2, so no text box starts with a caret in it.
        PictureBox2.Focus()
        ' Sizes the feature panel to the current form width before any Dock change.
        featurePanel.Width = Me.Width
        Dim currentDate As DateTime = DateTime.Now
        ' The custom format gives the full month name, a two-digit day and a four-digit year; for
        ' example, a day of 5 shows as 05.
        dateTimeTextBox.Text = currentDate.ToString("MMMM dd, yyyy")
        ' Environ reads the USERNAME environment variable, and an absent variable gives an empty
        ' string.
        usernameTextBox.Text = Environ("USERNAME")

        Try
            ' Paths are built from the current working directory, not the executable's folder, so
            ' starting the program from another folder points every read and write at a different
            ' Movie Contents tree.
            Dim settingsDirectory As String = Directory.GetCurrentDirectory & "\Movie Contents\Settings"
            If Directory.Exists(settingsDirectory) Then
                Try
                    ' The picture is read through a copy in memory, so the file on disk is not held
                    ' open by the picture box and the account-image click handler can overwrite it.
                    ' If the file is missing or unreadable, the exception is swallowed and the
                    ' designer's default user icon stays in place.
                    accImagePictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Directory.GetCurrentDirectory() & "\Movie Contents\Settings\Account Image.jpg")))
                Catch ex As Exception

                End Try
            Else
                ' On first run this creates the Settings folder that the account-image click
                ' handler copies into; a failure is ignored, and the default icon stays.
                Try
                    Directory.CreateDirectory(Directory.GetCurrentDirectory() & "\Movie Contents\Settings")
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try

        'Setups connection to the movie databse
        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")
        ' Called once here; with api typed Object, this call is late bound.
        sizes = api.GetConfiguration()
        ' Marks the form as reached from startup rather than from a tile click.
        previousForm = "Main"

        ' The styles are set before SuspendLayout, so buffered painting is already active when
        ' layout resumes.
        PreventFlicker()
        ' Suspending layout lets fetchMainInfo and the weather step change many controls while one
        ' layout pass runs, at ResumeLayout below.
        Me.SuspendLayout()
        fetchMainInfo()
        'Temp info
        Try
            ' Only the constructor is called here; if it throws for any reason, todayHighLabel is
            ' cleared instead of keeping its designer text.
            Dim weatherFeed As New Weather("UKXX" & Format(0, "0086"), "c")
        Catch ex As Exception
            todayHighLabel.Text = ""
        End Try


        ' Ends the suspension started above, and the pending layout runs once here.
        Me.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Prepares three folders under the working directory, NOWPLAYING, UPCOMING and POPULAR, and
    ''' passes each path to its helper's download method. The blocks run in that order, and each has
    ''' its own outer Try, so an exception in one list does not stop the next.
    ''' </summary>
    Private Sub fetchMainInfo()
        Dim upcoming As New Upcoming()
        Dim nowPlaying As New Now_Playing()
        Dim popular As New Popular


        Try
            Dim newNowPlayingDir As String = Directory.GetCurrentDirectory & "\NOWPLAYING"
            ' File.Exists reports only files, so only a plain file named NOWPLAYING takes this
            ' empty branch; an existing folder of that name leads to the Else, and the download
            ' runs again on each load.
            If File.Exists(newNowPlayingDir) Then

            Else
                ' CreateDirectory does nothing when the folder already exists, so the message
                ' appears only when creation really fails, and the download below is still
                ' attempted afterwards.
                Try
                    Directory.CreateDirectory(Directory.GetCurrentDirectory & "\NOWPLAYING")
                Catch ex As Exception
                    MessageBox.Show("Unable to create directoy" + vbNewLine + "Please close application and run with elevated permissions")
                End Try
                ' Receives the folder path as built above, with no trailing separator.
                nowPlaying.downloadNowPlayingInfo(newNowPlayingDir)
            End If
        Catch ex As Exception

        End Try

        Try
            Dim newUpcomingDir As String = Directory.GetCurrentDirectory & "\UPCOMING"
            ' Same test as for NOWPLAYING: only a plain file with this name skips the download.
            If File.Exists(newUpcomingDir) Then

            Else
                Try
                    Directory.CreateDirectory(Directory.GetCurrentDirectory & "\UPCOMING")
                Catch ex As Exception
                    MessageBox.Show("Unable to create directoy" + vbNewLine + "Please close application and run with elevated permissions")
                End Try
                upcoming.downloadUpcomingInfo(newUpcomingDir)
            End If
        Catch ex As Exception

        End Try
        Try
            Dim newPopularDir As String = Directory.GetCurrentDirectory & "\POPULAR"
            ' A plain file named POPULAR leaves the method early; because this is the last block,
            ' nothing after it is skipped.
            If File.Exists(newPopularDir) Then
                Exit Sub
            End If
            Try
                Directory.CreateDirectory(Directory.GetCurrentDirectory & "\POPULAR")
            Catch ex As Exception
                MessageBox.Show("Unable to create directoy" + vbNewLine + "Please close application and run with elevated permissions")
            End Try
            ' Called even when folder creation above failed and its message was shown.
            popular.downloadPopularInfo(newPopularDir)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Hides this form before showing the search form, so both stay alive as default instances.
    ''' </summary>
    Private Sub searchButton_Click(sender As Object, e As EventArgs) Handles searchButton.Click
        Me.Hide()
        Search_Movies.Show()

    End Sub
    Private Sub onlineModePictureBox_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Lets the user pick any file, copies it to Account Image.jpg in the Settings folder over any
    ''' earlier copy, and shows it. Homepage_Load reads that same path at startup, so the choice
    ''' carries over to the next run.
    ''' </summary>
    Private Sub accImagePictureBox_Click(sender As Object, e As EventArgs) Handles accImagePictureBox.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()

        fd.Title = "Please Select Poster Location"
        fd.InitialDirectory = "C:\Pictures"
        fd.Filter = "All Files|*.*"
        If fd.ShowDialog() = DialogResult.OK Then
            Dim openFilePath As String = fd.FileName
            ' Checks that the path the dialog returned still exists before copying it.
            If System.IO.File.Exists(openFilePath) Then
                Dim copyFilePath As String = Directory.GetCurrentDirectory & "\Movie Contents\Settings\" & "Account Image.jpg"
                Try
                    ' The current picture is released only once the new one is shown, so a failed
                    ' copy or read leaves it in place.
                    Dim oldImage As Image = accImagePictureBox.Image
                    ' The third argument allows an existing account image to be overwritten.
                    System.IO.File.Copy(openFilePath, copyFilePath, True)

                    ' The picture is read back from the copy, not the original, so what is shown
                    ' matches what the next startup loads.
                    accImagePictureBox.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(copyFilePath)))
                    oldImage.Dispose()

                Catch ex As Exception

                End Try
            End If
        End If
        ' Reached whether or not the copy worked, because the inner Try swallows its exceptions.
        fd.Dispose()

    End Sub

    ''' <summary>
    ''' Handles the FileOk event of accImageOpenFileDialog; any exception from its delete and copies
    ''' is swallowed.
    ''' </summary>
    Private Sub accImageOpenFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles accImageOpenFileDialog.FileOk
        Dim sourceFile, destFile As String
        sourceFile = accImageOpenFileDialog.FileName.ToString()
        destFile = Directory.GetCurrentDirectory & "\Movie Contents"
        Try
            System.IO.File.Delete(destFile)
            System.IO.File.Copy(sourceFile, destFile)
            System.IO.File.Copy(sourceFile, destFile, True)


        Catch

        End Try

    End Sub

    ''' <summary>
    ''' The now-playing row's eight enter handlers share one pattern: the hand cursor marks a
    ''' clickable tile, and the matching npLabel turns to the system highlight colour.
    ''' </summary>
    Private Sub npPictureBox1_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox1.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel1.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox2_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel2.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox3_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox3.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel3.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox4_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox4.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel4.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox5_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox5.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel5.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox6_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox6.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel6.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox7_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox7.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel7.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub npPictureBox8_mouseEnter(sender As Object, e As EventArgs) Handles npPictureBox8.MouseEnter
        Me.Cursor = Cursors.Hand
        npLabel8.ForeColor = SystemColors.Highlight

    End Sub
    ''' <summary>
    ''' Leaving a tile resets the cursor and returns its label to ControlDark, the colour the enter
    ''' handlers replace.
    ''' </summary>
    Private Sub npPictureBox1_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel1.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox2_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel2.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox3_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox3.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel3.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox4_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox4.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel4.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox5_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox5.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel5.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox6_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox6.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel6.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox7_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox7.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel7.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub npPictureBox8_mouseLeave(sender As Object, e As EventArgs) Handles npPictureBox8.MouseLeave
        Me.Cursor = Cursors.Default
        npLabel8.ForeColor = SystemColors.ControlDark

    End Sub

    ''' <summary>
    ''' Same hover pattern for the eight ucPictureBox tiles and their ucLabel captions.
    ''' </summary>
    Private Sub ucPictureBox1_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox1.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel1.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox2_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel2.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox3_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox3.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel3.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox4_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox4.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel4.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox5_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox5.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel5.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox6_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox6.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel6.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox7_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox7.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel7.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub ucPictureBox8_mouseEnter(sender As Object, e As EventArgs) Handles ucPictureBox8.MouseEnter
        Me.Cursor = Cursors.Hand
        ucLabel8.ForeColor = SystemColors.Highlight

    End Sub
    ''' <summary>
    ''' Restores the cursor and the caption colour for the uc row.
    ''' </summary>
    Private Sub ucPictureBox1_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel1.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox2_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel2.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox3_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox3.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel3.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox4_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox4.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel4.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox5_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox5.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel5.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox6_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox6.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel6.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox7_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox7.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel7.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub ucPictureBox8_mouseLeave(sender As Object, e As EventArgs) Handles ucPictureBox8.MouseLeave
        Me.Cursor = Cursors.Default
        ucLabel8.ForeColor = SystemColors.ControlDark

    End Sub

    ''' <summary>
    ''' Same hover pattern for the eight pPictureBox tiles and their pLabel captions.
    ''' </summary>
    Private Sub pPictureBox1_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox1.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel1.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox2_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox2.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel2.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox3_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox3.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel3.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox4_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox4.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel4.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox5_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox5.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel5.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox6_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox6.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel6.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox7_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox7.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel7.ForeColor = SystemColors.Highlight

    End Sub
    Private Sub pPictureBox8_mouseEnter(sender As Object, e As EventArgs) Handles pPictureBox8.MouseEnter
        Me.Cursor = Cursors.Hand
        pLabel8.ForeColor = SystemColors.Highlight

    End Sub
    ''' <summary>
    ''' Restores the cursor and the caption colour for the p row.
    ''' </summary>
    Private Sub pPictureBox1_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox1.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel1.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox2_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox2.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel2.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox3_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox3.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel3.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox4_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox4.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel4.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox5_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox5.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel5.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox6_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox6.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel6.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox7_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox7.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel7.ForeColor = SystemColors.ControlDark

    End Sub
    Private Sub pPictureBox8_mouseLeave(sender As Object, e As EventArgs) Handles pPictureBox8.MouseLeave
        Me.Cursor = Cursors.Default
        pLabel8.ForeColor = SystemColors.ControlDark

    End Sub

    ''' <summary>
    ''' Each tile click copies its caption into movieName, records "Homepage" in previousForm and
    ''' sets hideMovieIcons to True; this form stays visible, and no other form is opened here. The
    ''' caption text is the only thing that identifies the chosen movie.
    ''' </summary>
    Private Sub npPictureBox1_Click(sender As Object, e As EventArgs) Handles npPictureBox1.Click
        movieName = npLabel1.Text
        previousForm = "Homepage"
        hideMovieIcons = True
    End Sub
    Private Sub npPictureBox2_Click(sender As Object, e As EventArgs) Handles npPictureBox2.Click
        movieName = npLabel2.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox3_Click(sender As Object, e As EventArgs) Handles npPictureBox3.Click
        movieName = npLabel3.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox4_Click(sender As Object, e As EventArgs) Handles npPictureBox4.Click
        movieName = npLabel4.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox5_Click(sender As Object, e As EventArgs) Handles npPictureBox5.Click
        movieName = npLabel5.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox6_Click(sender As Object, e As EventArgs) Handles npPictureBox6.Click
        movieName = npLabel6.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox7_Click(sender As Object, e As EventArgs) Handles npPictureBox7.Click
        movieName = npLabel7.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub npPictureBox8_Click(sender As Object, e As EventArgs) Handles npPictureBox8.Click
        movieName = npLabel8.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub

    ''' <summary>
    ''' The uc row's click handlers follow the same three-field pattern with their ucLabel captions.
    ''' </summary>
    Private Sub ucPictureBox1_Click(sender As Object, e As EventArgs) Handles ucPictureBox1.Click
        movieName = ucLabel1.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox2_Click(sender As Object, e As EventArgs) Handles ucPictureBox2.Click
        movieName = ucLabel2.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox3_Click(sender As Object, e As EventArgs) Handles ucPictureBox3.Click
        movieName = ucLabel3.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox4_Click(sender As Object, e As EventArgs) Handles ucPictureBox4.Click
        movieName = ucLabel4.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox5_Click(sender As Object, e As EventArgs) Handles ucPictureBox5.Click
        movieName = ucLabel5.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox6_Click(sender As Object, e As EventArgs) Handles ucPictureBox6.Click
        movieName = ucLabel6.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox7_Click(sender As Object, e As EventArgs) Handles ucPictureBox7.Click
        movieName = ucLabel7.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub ucPictureBox8_Click(sender As Object, e As EventArgs) Handles ucPictureBox8.Click
        movieName = ucLabel8.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub

    ''' <summary>
    ''' The p row's click handlers follow the same pattern with their pLabel captions.
    ''' </summary>
    Private Sub pPictureBox1_Click(sender As Object, e As EventArgs) Handles pPictureBox1.Click
        movieName = pLabel1.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox2_Click(sender As Object, e As EventArgs) Handles pPictureBox2.Click
        movieName = pLabel2.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox3_Click(sender As Object, e As EventArgs) Handles pPictureBox3.Click
        movieName = pLabel3.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox4_Click(sender As Object, e As EventArgs) Handles pPictureBox4.Click
        movieName = pLabel4.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox5_Click(sender As Object, e As EventArgs) Handles pPictureBox5.Click
        movieName = pLabel5.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox6_Click(sender As Object, e As EventArgs) Handles pPictureBox6.Click
        movieName = pLabel6.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox7_Click(sender As Object, e As EventArgs) Handles pPictureBox7.Click
        movieName = pLabel7.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub
    Private Sub pPictureBox8_Click(sender As Object, e As EventArgs) Handles pPictureBox8.Click
        movieName = pLabel8.Text
        previousForm = "Homepage"
        hideMovieIcons = True

    End Sub

    ''' <summary>
    ''' Shows the blue icon on hover and the plain icon on leave, matching the search and settings
    ''' buttons.
    ''' </summary>
    Private Sub collectionPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles collectionPictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        collectionPictureBox.Image = My.Resources.Blue_Browse_Icon
    End Sub
    Private Sub collectionPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles collectionPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        collectionPictureBox.Image = My.Resources.Browse_icon
    End Sub

    ''' <summary>
    ''' Closes the form instead of hiding it, unlike the navigation handlers above.
    ''' </summary>
    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Me.Close()

    End Sub
    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Me.Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub
    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Me.Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub

    ''' <summary>
    ''' Shows the setup form without hiding this one, so both windows are visible until
    ''' TableLayoutPanel5's enter handler closes it.
    ''' </summary>
    Private Sub settingPictureBox_Click(sender As Object, e As EventArgs) Handles settingPictureBox.Click
        Setup.Show()
    End Sub
    Private Sub settingPictureBox_MouseEnter(sender As Object, e As EventArgs) Handles settingPictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
        settingPictureBox.Image = My.Resources.Blue_Settings_Icon
    End Sub
    Private Sub settingPictureBox_MouseLeave(sender As Object, e As EventArgs) Handles settingPictureBox.MouseLeave
        Me.Cursor = Cursors.Default
        settingPictureBox.Image = My.Resources.Settings_Icon
    End Sub
    Private Sub accImagePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles accImagePictureBox.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub accImagePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles accImagePictureBox.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' Flips the collapsed flag on each click, so False becomes True and True becomes False;
    ''' nothing else changes here.
    ''' </summary>
    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If weatherPanelCollapsed = False Then
            weatherPanelCollapsed = True
        Else
            weatherPanelCollapsed = False
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        If weatherPanelCollapsed = True Then

        End If

    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        If weatherPanelCollapsed = True Then

        End If
    End Sub

    ''' <summary>
    ''' Expands the feature panel to fill the form whenever the pointer enters it.
    ''' </summary>
    Private Sub featurePanel_MouseEnter(sender As Object, e As EventArgs) Handles featurePanel.MouseEnter
        featurePanel.Dock = DockStyle.Fill
    End Sub

    Private Sub featurePanel_MouseLeave(sender As Object, e As EventArgs) Handles featurePanel.MouseLeave
    End Sub

    ''' <summary>
    ''' Entering this layout panel docks the feature panel at the bottom and closes the setup form.
    ''' If the close throws, Dock is set to None instead, and the panel keeps its current bounds.
    ''' </summary>
    Private Sub TableLayoutPanel5_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel5.MouseEnter
        featurePanel.Dock = DockStyle.Bottom

        Try
            Setup.Close()
        Catch ex As Exception
            featurePanel.Dock = DockStyle.None
        End Try
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub
End Class
