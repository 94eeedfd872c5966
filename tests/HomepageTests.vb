Public Class HomepageTests

    ''' <summary>
    ''' The home page fills its three rows from the service's now playing, upcoming and
    ''' popular lists, with posters where the films have one, and shows today's high.
    ''' </summary>
    <Fact>
    Public Sub StartShowsThreeRowsOfPostersAndTodaysHigh()
        Dim api As Object = New WatTmdb.V3.Tmdb("test", "en")
        Dim rows As New Dictionary(Of String, Object) From {
            {"np", api.GetNowPlayingMovies(1, "en").results},
            {"uc", api.GetUpcomingMovies(1, "en").results},
            {"p", api.GetPopularMovies(1, "en").results}}
        Dim feed As New System.Xml.XmlDocument()
        feed.Load("http://xml.weather.yahoo.com/forecastrss?p=UKXX0086&u=c")
        Dim high As String = feed.GetElementsByTagName("yweather:forecast")(0).Attributes("high").Value

        Ui.Run(Sub()
                   Dim home = Ui.Forms.Homepage
                   home.Show()
                   For Each row In rows
                       For i As Integer = 0 To 7
                           Dim title As String = row.Value(i).title
                           Assert.Equal(title, Ui.Member(home, row.Key & "Label" & (i + 1)).Text)
                           Dim poster As Image = Ui.Member(home, row.Key & "PictureBox" & (i + 1)).Image
                           Assert.Equal(row.Value(i).poster_path IsNot Nothing, poster IsNot Nothing)
                       Next
                   Next
                   Assert.Equal(high & " °C", home.todayHighLabel.Text)
               End Sub)
    End Sub
End Class
