Imports System.IO

''' <summary>
''' Lists the movie folders inside the collection folder kept in Settings, names in Panel1 and
''' posters in Panel2. A click opens a movie's details; a right click offers to transfer it.
''' </summary>
Public Class Collection_Browser

    ''' <summary>
    ''' The movie folders, each written folder &amp; "\" &amp; name like the program's other paths.
    ''' </summary>
    Public Dirs As String() = {}
    ''' <summary>
    ''' The posters in Panel2, index i belonging to Dirs(i).
    ''' </summary>
    Public myPictureBox As PictureBox() = {}

    Private Sub Collection_Browser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim folder As String = My.Settings.movieFolder
        If folder = "" Then
            MessageBox.Show("Please choose your movie collection folder in Settings first.", "No Movie Folder")
            Exit Sub
        End If
        Dim func As New General_Functions
        func.addMoviesToFolders(folder)
        Dirs = readMovieFolders(folder)
        func.renameDirectories()
        ' The folder names may have changed, so they are read again.
        Dirs = readMovieFolders(folder)
        showMovieList(Dirs, Dirs.Count)
    End Sub

    Private Function readMovieFolders(folder As String) As String()
        Return New DirectoryInfo(folder).GetDirectories().Select(Function(d) folder & "\" & d.Name).OrderBy(Function(d) d).ToArray()
    End Function

    Public Sub showMovieList(dirs As String(), count As Integer)
        Dim generalFunctions As New General_Functions
        SplitContainer1.Panel2.Controls.Clear()
        ReDim myPictureBox(count - 1)
        For i As Integer = 0 To count - 1
            Dim name As String = dirs(i).Split("\").Last
            Dim movieLabel As New LinkLabel
            movieLabel.LinkBehavior = LinkBehavior.NeverUnderline
            movieLabel.LinkColor = SystemColors.ControlDark
            movieLabel.ActiveLinkColor = SystemColors.Highlight
            movieLabel.AutoSize = True
            movieLabel.Text = name
            movieLabel.Tag = dirs(i)
            movieLabel.Location = New Point(10, 10 + i * 25)
            moMovie.SetToolTip(movieLabel, "Click for details, right click to transfer")
            AddHandler movieLabel.MouseClick, AddressOf movie_MouseClick
            SplitContainer1.Panel1.Controls.Add(movieLabel)

            myPictureBox(i) = New PictureBox
            myPictureBox(i).Size = New Size(77, 110)
            myPictureBox(i).SizeMode = PictureBoxSizeMode.StretchImage
            myPictureBox(i).BorderStyle = BorderStyle.FixedSingle
            myPictureBox(i).Location = New Point(25 + (i Mod 8) * 100, 10 + (i \ 8) * 130)
            myPictureBox(i).Tag = dirs(i)
            Dim poster As String = Directory.GetCurrentDirectory & "\Movie Contents\Posters\" & generalFunctions.removeSpecialCharacters(name) & ".jpg"
            If File.Exists(poster) Then
                Using fs As New FileStream(poster, FileMode.Open, FileAccess.Read)
                    myPictureBox(i).Image = Image.FromStream(fs)
                End Using
            End If
            moMovie.SetToolTip(myPictureBox(i), name)
            AddHandler myPictureBox(i).MouseClick, AddressOf movie_MouseClick
            SplitContainer1.Panel2.Controls.Add(myPictureBox(i))
        Next
    End Sub

    ''' <summary>
    ''' Opens the details the way Search_Movies.picClicked does, with the folder as the movie's
    ''' location, so the trailer, play, poster and backdrop icons show.
    ''' </summary>
    Private Sub movie_MouseClick(sender As Object, e As MouseEventArgs)
        Dim folder As String = sender.Tag
        Homepage.movieLocation = folder
        If e.Button = MouseButtons.Right Then
            Transfer_Movie.ShowDialog()
            Exit Sub
        End If
        Homepage.movieName = folder.Split("\").Last
        Try
            Movie_Details.Close()
        Catch ex As Exception

        End Try
        Homepage.previousForm = "Collection Browser"
        Homepage.hideMovieIcons = False
        Movie_Details.Show()
        Hide()
    End Sub

    Private Sub homePictureBox_Click(sender As Object, e As EventArgs) Handles homePictureBox.Click, closeLabel.Click
        Homepage.movieLocation = ""
        Homepage.Show()
        Me.Close()
    End Sub

    Private Sub homePictureBox_MouseEnter(sender As Object, e As EventArgs) Handles homePictureBox.MouseEnter
        Cursor = Cursors.Hand
        homePictureBox.Image = My.Resources.Blue_Home_Icon
    End Sub

    Private Sub homePictureBox_MouseLeave(sender As Object, e As EventArgs) Handles homePictureBox.MouseLeave
        Cursor = Cursors.Default
        homePictureBox.Image = My.Resources.Home_Icon
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        Cursor = Cursors.Hand
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        Cursor = Cursors.Default
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub
End Class
