' Stand-in for the WatTmdb client library (namespace WatTmdb.V3), which cannot be had here.
' Tmdb asks The Movie Database's v3 web API over plain HTTP with WebClient and reads the JSON
' answers into the typed classes below. It offers only the calls and members SolviRa uses.
' An HTTP error (401, 404) comes out as the WebException WebClient throws.

Namespace WatTmdb.V3

    Public Class Tmdb
        Private ReadOnly apiKey As String
        Private ReadOnly language As String

        Public Sub New(apiKey As String)
            Me.New(apiKey, Nothing)
        End Sub

        Public Sub New(apiKey As String, language As String)
            Me.apiKey = apiKey
            Me.language = language
        End Sub

        Public Function GetConfiguration() As TmdbConfiguration
            Return Fetch(Of TmdbConfiguration)("configuration", "")
        End Function

        Public Function SearchMovie(name As String, page As Integer) As TmdbMovieSearch
            Return Fetch(Of TmdbMovieSearch)("search/movie", LanguagePart(Nothing) & "&query=" & Uri.EscapeDataString(name) & "&page=" & page)
        End Function

        Public Function GetMovieInfo(id As Integer, lang As String) As TmdbMovie
            Return Fetch(Of TmdbMovie)("movie/" & id, LanguagePart(lang))
        End Function

        Public Function GetMovieCast(id As Integer) As TmdbMovieCast
            Return Fetch(Of TmdbMovieCast)("movie/" & id & "/casts", "")
        End Function

        Public Function GetMovieReleases(id As Integer) As TmdbMovieReleases
            Return Fetch(Of TmdbMovieReleases)("movie/" & id & "/releases", "")
        End Function

        Public Function GetMovieImages(id As Integer, lang As String) As TmdbMovieImages
            Return Fetch(Of TmdbMovieImages)("movie/" & id & "/images", LanguagePart(lang))
        End Function

        Public Function GetMovieTrailers(id As Integer, lang As String) As TmdbMovieTrailers
            Return Fetch(Of TmdbMovieTrailers)("movie/" & id & "/trailers", LanguagePart(lang))
        End Function

        Public Function GetNowPlayingMovies(page As Integer, lang As String) As TmdbNowPlaying
            Return Fetch(Of TmdbNowPlaying)("movie/now_playing", LanguagePart(lang) & "&page=" & page)
        End Function

        Public Function GetUpcomingMovies(page As Integer, lang As String) As TmdbUpcoming
            Return Fetch(Of TmdbUpcoming)("movie/upcoming", LanguagePart(lang) & "&page=" & page)
        End Function

        Public Function GetPopularMovies(page As Integer, lang As String) As TmdbPopular
            Return Fetch(Of TmdbPopular)("movie/popular", LanguagePart(lang) & "&page=" & page)
        End Function

        Public Function GetPersonInfo(id As Integer) As TmdbPerson
            Return Fetch(Of TmdbPerson)("person/" & id, "")
        End Function

        Public Function GetPersonCredits(id As Integer) As TmdbPersonCredits
            Return Fetch(Of TmdbPersonCredits)("person/" & id & "/credits", LanguagePart(Nothing))
        End Function

        ' The language given to a call, else the one given to the constructor, as a query part.
        Private Function LanguagePart(given As String) As String
            If String.IsNullOrEmpty(given) Then given = language
            If String.IsNullOrEmpty(given) Then Return ""
            Return "&language=" & Uri.EscapeDataString(given)
        End Function

        Private Function Fetch(Of T)(path As String, query As String) As T
            Dim url = "http://api.themoviedb.org/3/" & path & "?api_key=" & Uri.EscapeDataString(apiKey) & query
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(client.DownloadString(url))
            End Using
        End Function
    End Class

    ' configuration
    Public Class TmdbConfiguration
        Public Property images As TmdbConfigImages
    End Class

    Public Class TmdbConfigImages
        Public Property poster_sizes As List(Of String)
        Public Property profile_sizes As List(Of String)
    End Class

    ' search/movie, movie/now_playing, movie/upcoming, movie/popular
    Public Class TmdbMovieSearch
        Public Property results As List(Of TmdbMovieResult)
    End Class

    Public Class TmdbNowPlaying
        Public Property results As List(Of TmdbMovieResult)
    End Class

    Public Class TmdbUpcoming
        Public Property results As List(Of TmdbMovieResult)
    End Class

    Public Class TmdbPopular
        Public Property results As List(Of TmdbMovieResult)
    End Class

    Public Class TmdbMovieResult
        Public Property id As Integer
        Public Property title As String
        Public Property release_date As String
        Public Property poster_path As String
        Public Property vote_average As Double
    End Class

    ' movie/{id}
    Public Class TmdbMovie
        Public Property adult As Boolean
        Public Property backdrop_path As String
        Public Property budget As Long
        Public Property genres As List(Of TmdbGenre)
        Public Property homepage As String
        Public Property overview As String
        Public Property popularity As Double
        Public Property poster_path As String
        Public Property production_companies As List(Of TmdbCompany)
        Public Property production_countries As List(Of TmdbCountry)
        Public Property release_date As String
        Public Property revenue As Long
        Public Property runtime As Integer
        Public Property tagline As String
        Public Property title As String
        Public Property vote_average As Double
    End Class

    Public Class TmdbGenre
        Public Property name As String
    End Class

    Public Class TmdbCompany
        Public Property name As String
    End Class

    Public Class TmdbCountry
        Public Property iso_3166_1 As String
    End Class

    ' movie/{id}/casts
    Public Class TmdbMovieCast
        Public Property cast As List(Of TmdbCastPerson)
        Public Property crew As List(Of TmdbCrewPerson)
    End Class

    Public Class TmdbCastPerson
        Public Property id As Integer
        Public Property name As String
        Public Property character As String
        Public Property profile_path As String
    End Class

    Public Class TmdbCrewPerson
        Public Property name As String
        Public Property job As String
    End Class

    ' movie/{id}/releases
    Public Class TmdbMovieReleases
        Public Property countries As List(Of TmdbReleaseCountry)
    End Class

    Public Class TmdbReleaseCountry
        Public Property iso_3166_1 As String
        Public Property certification As String
    End Class

    ' movie/{id}/images
    Public Class TmdbMovieImages
        Public Property backdrops As List(Of TmdbImage)
        Public Property posters As List(Of TmdbImage)
    End Class

    Public Class TmdbImage
        Public Property file_path As String
    End Class

    ' movie/{id}/trailers
    Public Class TmdbMovieTrailers
        Public Property youtube As List(Of TmdbYoutube)
    End Class

    Public Class TmdbYoutube
        Public Property source As String
    End Class

    ' person/{id}
    Public Class TmdbPerson
        Public Property name As String
        Public Property birthday As String
        Public Property place_of_birth As String
        Public Property homepage As String
        Public Property biography As String
    End Class

    ' person/{id}/credits
    Public Class TmdbPersonCredits
        Public Property cast As List(Of TmdbPersonCast)
    End Class

    Public Class TmdbPersonCast
        Public Property title As String
        Public Property poster_path As String
    End Class

End Namespace
