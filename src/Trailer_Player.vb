''' <summary>
''' Plays the first YouTube trailer that TMDb lists for the movie whose ID is in
''' Movie_Details.trailerID, using an embedded Flash player. All the work happens on Load. It builds
''' a TMDb client, fetches its configuration, requests the trailer list and turns the first entry's
''' source into a URL for the player. Two labels act as window controls: one closes the form and the
''' other toggles maximized state. Each label is highlighted while the pointer is over it.
''' </summary>
Public Class Trailer_Player

    Dim myfont As New Font("Segoe UI", 12, FontStyle.Regular)

    ''' <summary>
    ''' Declared as Object, so every call on the client is late-bound and resolved only at run time.
    ''' </summary>
    Public api As Object
    Public sizes As Object

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Trailer_Player_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim trailerCount As Object

        api = New WatTmdb.V3.Tmdb("YOUR_TMDB_API_KEY", "en")

        sizes = api.GetConfiguration()


        Dim trailers As Object

        ' The same ID field feeds the request, so Movie_Details must have set it before this form
        ' loads.
        trailers = api.GetMovieTrailers(Movie_Details.trailerID, "en")


        trailerCount = trailers.youtube.Count
        Dim url As Object
        Try
            ' With no YouTube trailer, Item(0) throws; the Catch then says so, leaves the player
            ' empty and skips BringToFront.
            url = "http://www.youtube.com/v/" + trailers.youtube.Item(0).source
            ' Setting Movie makes the Flash control load and play the given URL.
            AxShockwaveFlash1.Movie = url
            Me.BringToFront()
        Catch ex As Exception
            MessageBox.Show("Sorry we are currently unable to find a trailer for this movie")
        End Try

    End Sub
    Private Sub closeLabel_click(sender As Object, e As EventArgs) Handles closeLabel.Click
        Me.Close()
    End Sub

    Private Sub closeLabel_mouseEnter(sender As Object, e As EventArgs) Handles closeLabel.MouseEnter
        closeLabel.ForeColor = SystemColors.Highlight
    End Sub

    Private Sub closeLabel_mouseLeave(sender As Object, e As EventArgs) Handles closeLabel.MouseLeave
        closeLabel.ForeColor = SystemColors.ControlDark
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

        ' Each click flips between Maximized and Normal, so two clicks return the window to its
        ' earlier size.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = SystemColors.ControlDark
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.ForeColor = SystemColors.Highlight
    End Sub
End Class
