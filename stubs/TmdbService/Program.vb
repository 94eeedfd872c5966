' TmdbService: a local stand-in for the web services SolviRa reaches, which cannot be reached here:
' The Movie Database's v3 API, its image server and the Yahoo weather feed. It answers from a
' catalogue of made-up films and people (catalogue.json).
'
' Run:  mono TmdbService.exe [port] [catalogue]
'       port defaults to 18080, catalogue to catalogue.json beside the program. It listens on
'       127.0.0.1 only. Point the program at it as its HTTP proxy, so its URLs stay as they are:
'       http_proxy=http://127.0.0.1:18080 mono SolviRa.exe
'       Requests may come in proxy form (GET http://host/path) or origin form with a Host header.
'
' Answers:
'   api.themoviedb.org     /3/configuration, /3/search/movie?query=&page=, /3/movie/now_playing,
'                          /3/movie/upcoming, /3/movie/popular, /3/movie/{id}, /3/movie/{id}/casts,
'                          /releases, /images, /trailers, /3/person/{id}, /3/person/{id}/credits,
'                          as JSON in TMDb v3's shapes; 401 without api_key, 404 for an unknown id.
'   cf2.imgobject.com      /t/p/<size><path>: a plain-coloured JPEG for each poster, backdrop and
'                          profile path in the catalogue, its width following the size.
'   xml.weather.yahoo.com  /forecastrss?p=<code>&u=<c|f>: RSS 2.0 with yweather:forecast elements
'                          for the catalogue's places (none for an unknown place).

Module Program
    Private Const PageSize As Integer = 20
    Private ReadOnly PosterSizes As String() = {"w92", "w154", "w185", "w342", "w500", "original"}
    Private ReadOnly BackdropSizes As String() = {"w300", "w780", "w1280", "original"}
    Private ReadOnly ProfileSizes As String() = {"w45", "w185", "h632", "original"}
    Private ReadOnly Invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    Private films As List(Of JObject)
    Private people As List(Of JObject)
    Private places As List(Of JObject)
    Private countryNames As JObject
    Private ReadOnly genreIds As New Dictionary(Of String, Integer)
    Private ReadOnly companyIds As New Dictionary(Of String, Integer)
    ' Every image path the catalogue lists: its kind (poster, backdrop, profile) and a caption.
    Private ReadOnly imageKinds As New Dictionary(Of String, String)
    Private ReadOnly imageCaptions As New Dictionary(Of String, String)
    Private ReadOnly drawingLock As New Object

    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 18080)
        Dim cataloguePath = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogue.json"))
        LoadCatalogue(cataloguePath)

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("TmdbService on 127.0.0.1:" & port & " with " & films.Count & " films and " & people.Count & " people")
        Do
            Threading.ThreadPool.QueueUserWorkItem(AddressOf Serve, listener.AcceptTcpClient())
        Loop
    End Sub

    Private Sub LoadCatalogue(cataloguePath As String)
        Dim catalogue = JObject.Parse(File.ReadAllText(cataloguePath))
        films = catalogue("films").Cast(Of JObject).ToList()
        people = catalogue("people").Cast(Of JObject).ToList()
        places = catalogue("places").Cast(Of JObject).ToList()
        countryNames = catalogue("countries")
        For Each film In films
            For Each genre In film("genres").Values(Of String)
                If Not genreIds.ContainsKey(genre) Then genreIds(genre) = genreIds.Count + 1
            Next
            For Each company In film("production_companies").Values(Of String)
                If Not companyIds.ContainsKey(company) Then companyIds(company) = companyIds.Count + 1
            Next
            For Each poster In film("images")("posters").Values(Of String).Concat({film.Value(Of String)("poster_path")})
                AddImage(poster, "poster", film.Value(Of String)("title"))
            Next
            For Each backdrop In film("images")("backdrops").Values(Of String).Concat({film.Value(Of String)("backdrop_path")})
                AddImage(backdrop, "backdrop", film.Value(Of String)("title"))
            Next
        Next
        For Each person In people
            AddImage(person.Value(Of String)("profile_path"), "profile", person.Value(Of String)("name"))
        Next
    End Sub

    Private Sub AddImage(imagePath As String, kind As String, caption As String)
        If imagePath Is Nothing Then Return
        imageKinds(imagePath) = kind
        imageCaptions(imagePath) = caption
    End Sub

#Region "HTTP"
    Private Class Reply
        Public Status As Integer
        Public ContentType As String
        Public Body As Byte()

        Public Sub New(status As Integer, contentType As String, body As Byte())
            Me.Status = status
            Me.ContentType = contentType
            Me.Body = body
        End Sub
    End Class

    ' Reads one request, answers it and closes the connection.
    Private Sub Serve(state As Object)
        Using client = CType(state, TcpClient), stream = client.GetStream()
            Try
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine = reader.ReadLine()
                Dim host As String = Nothing
                Dim line = reader.ReadLine()
                Do While Not String.IsNullOrEmpty(line)
                    If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                    line = reader.ReadLine()
                Loop

                ' Proxy form carries the whole URL; origin form has only the path, the host comes
                ' from the Host header.
                Dim parts = If(requestLine, "").Split(" "c)
                ' The request method is never checked, so HEAD or POST is answered like GET. A
                ' HEAD answer then still carries a body, which HTTP servers do not send.
                Dim target = If(parts.Length = 3, parts(1), "")
                If Not target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then target = "http://" & host & target
                Dim url As Uri = Nothing
                Dim response As Reply
                If parts.Length <> 3 OrElse Not Uri.TryCreate(target, UriKind.Absolute, url) Then
                    response = PlainText(400, "Bad request")
                Else
                    Try
                        response = Answer(url)
                    Catch ex As Exception
                        response = PlainText(500, ex.ToString())
                    End Try
                End If
                Console.WriteLine(response.Status & " " & requestLine)

                Dim head = "HTTP/1.1 " & response.Status & " " & StatusText(response.Status) & vbCrLf &
                           "Content-Type: " & response.ContentType & vbCrLf &
                           "Content-Length: " & response.Body.Length & vbCrLf &
                           "Connection: close" & vbCrLf & vbCrLf
                Dim headBytes = Encoding.ASCII.GetBytes(head)
                stream.Write(headBytes, 0, headBytes.Length)
                stream.Write(response.Body, 0, response.Body.Length)
            Catch ex As IOException
                ' The client went away; nothing to answer.
            End Try
        End Using
    End Sub

    Private Function StatusText(status As Integer) As String
        Select Case status
            Case 200 : Return "OK"
            Case 400 : Return "Bad Request"
            Case 401 : Return "Unauthorized"
            Case 404 : Return "Not Found"
            Case Else : Return "Internal Server Error"
        End Select
    End Function

    Private Function Answer(url As Uri) As Reply
        Dim query = Web.HttpUtility.ParseQueryString(url.Query)
        Select Case url.Host
            Case "api.themoviedb.org" : Return ApiAnswer(url.AbsolutePath, query)
            Case "cf2.imgobject.com" : Return ImageAnswer(url.AbsolutePath)
            Case "xml.weather.yahoo.com" : Return WeatherAnswer(url.AbsolutePath, query)
            Case Else : Return PlainText(404, "Unknown host " & url.Host)
        End Select
    End Function

    Private Function PlainText(status As Integer, message As String) As Reply
        Return New Reply(status, "text/plain; charset=utf-8", Encoding.UTF8.GetBytes(message))
    End Function

    Private Function Json(status As Integer, value As JToken) As Reply
        Return New Reply(status, "application/json; charset=utf-8", Encoding.UTF8.GetBytes(value.ToString(Newtonsoft.Json.Formatting.None)))
    End Function
#End Region

#Region "api.themoviedb.org"
    Private Function ApiAnswer(urlPath As String, query As Collections.Specialized.NameValueCollection) As Reply
        ' Any non-empty api_key is accepted here, unlike TMDb, which also answers 401 with
        ' status_code 7 for a key it does not recognise.
        If String.IsNullOrEmpty(query("api_key")) Then
            Return Json(401, New JObject From {{"status_code", 7}, {"status_message", "Invalid API key: You must be granted a valid key."}})
        End If
        ' A missing, zero, negative or non-numeric page becomes page 1 here, unlike TMDb, which
        ' refuses a page below 1 with an error.
        Dim page = Math.Max(1, CInt(Val(query("page"))))
        Dim today = Date.Today.ToString("yyyy-MM-dd", Invariant)
        Dim result As JToken = Nothing
        Select Case urlPath
            Case "/3/configuration"
                result = ConfigurationAnswer()
            Case "/3/search/movie"
                result = Paged(Search(query("query")), page)
            Case "/3/movie/now_playing"
                result = Paged(films.Where(Function(f) String.CompareOrdinal(f.Value(Of String)("release_date"), today) <= 0).OrderByDescending(Function(f) f.Value(Of String)("release_date"), StringComparer.Ordinal), page)
            Case "/3/movie/upcoming"
                result = Paged(films.Where(Function(f) String.CompareOrdinal(f.Value(Of String)("release_date"), today) > 0).OrderBy(Function(f) f.Value(Of String)("release_date"), StringComparer.Ordinal), page)
            Case "/3/movie/popular"
                result = Paged(films.OrderByDescending(Function(f) f.Value(Of Double)("popularity")), page)
            Case Else
                ' /3/movie/{id}[/part] and /3/person/{id}[/part]
                Dim m = Regex.Match(urlPath, "^/3/(movie|person)/(\d+)(/\w+)?$")
                If m.Success Then
                    Dim id = Integer.Parse(m.Groups(2).Value)
                    If m.Groups(1).Value = "movie" Then
                        Dim film = films.FirstOrDefault(Function(f) f.Value(Of Integer)("id") = id)
                        If film IsNot Nothing Then result = MovieAnswer(film, m.Groups(3).Value)
                    Else
                        Dim person = people.FirstOrDefault(Function(p) p.Value(Of Integer)("id") = id)
                        If person IsNot Nothing Then result = PersonAnswer(person, m.Groups(3).Value)
                    End If
                End If
        End Select
        If result Is Nothing Then
            Return Json(404, New JObject From {{"status_code", 34}, {"status_message", "The resource you requested could not be found."}})
        End If
        Return Json(200, result)
    End Function

    Private Function ConfigurationAnswer() As JObject
        Return New JObject From {
            {"images", New JObject From {
                {"base_url", "http://cf2.imgobject.com/t/p/"},
                {"poster_sizes", New JArray(PosterSizes)},
                {"backdrop_sizes", New JArray(BackdropSizes)},
                {"profile_sizes", New JArray(ProfileSizes)}}}}
    End Function

    ' Films whose title has every word of the query (as a whole word or its start), the exact
    ' title first, then by popularity.
    Private Function Search(text As String) As IEnumerable(Of JObject)
        Dim wanted = Words(text)
        If wanted.Length = 0 Then Return New JObject() {}
        Dim wantedTitle = String.Join(" ", wanted)
        ' Only the catalogue title is searched here, each query word matching the start of a title
        ' word; TMDb's search also matches original and alternative titles.
        Return films.Where(Function(f) wanted.All(Function(w) Words(f.Value(Of String)("title")).Any(Function(t) t.StartsWith(w)))) _
                    .OrderByDescending(Function(f) String.Join(" ", Words(f.Value(Of String)("title"))) = wantedTitle) _
                    .ThenByDescending(Function(f) f.Value(Of Double)("popularity"))
    End Function

    Private Function Words(text As String) As String()
        Return Regex.Split(If(text, "").ToLowerInvariant(), "[^\p{L}\p{Nd}]+").Where(Function(w) w <> "").ToArray()
    End Function

    Private Function Paged(list As IEnumerable(Of JObject), page As Integer) As JObject
        Dim all = list.ToList()
        Return New JObject From {
            {"page", page},
            {"results", New JArray(all.Skip((page - 1) * PageSize).Take(PageSize).Select(AddressOf MovieResult))},
            {"total_pages", CInt(Math.Ceiling(all.Count / PageSize))},
            {"total_results", all.Count}}
    End Function

    ''' <summary>
    ''' List and search results here carry only these members, whereas TMDb's results carry more,
    ''' such as vote_count.
    ''' </summary>
    Private Function MovieResult(film As JObject) As JObject
        Return New JObject From {
            {"adult", film("adult")},
            {"backdrop_path", film("backdrop_path")},
            {"id", film("id")},
            {"original_title", film("title")},
            {"release_date", film("release_date")},
            {"poster_path", film("poster_path")},
            {"popularity", film("popularity")},
            {"title", film("title")},
            {"vote_average", film("vote_average")}}
    End Function

    Private Function MovieAnswer(film As JObject, part As String) As JObject
        Select Case part
            Case ""
                Dim info As New JObject
                ' Movie details here carry only these members, whereas TMDb's carry more, such as
                ' imdb_id, status and vote_count.
                For Each name In {"adult", "backdrop_path", "budget", "homepage", "id", "overview", "popularity", "poster_path",
                                  "release_date", "revenue", "runtime", "tagline", "title", "vote_average"}
                    info(name) = film(name)
                Next
                info("original_title") = film("title")
                info("genres") = New JArray(film("genres").Values(Of String).Select(Function(g) New JObject From {{"id", genreIds(g)}, {"name", g}}))
                info("production_companies") = New JArray(film("production_companies").Values(Of String).Select(Function(c) New JObject From {{"id", companyIds(c)}, {"name", c}}))
                info("production_countries") = New JArray(film("production_countries").Values(Of String).Select(Function(c) New JObject From {{"iso_3166_1", c}, {"name", countryNames(c)}}))
                Return info
            Case "/casts"
                Return New JObject From {
                    {"id", film("id")},
                    {"cast", New JArray(film("cast").Select(Function(c, i) New JObject From {
                        {"id", c("id")},
                        {"name", PersonOf(c).Value(Of String)("name")},
                        {"character", c("character")},
                        {"order", i},
                        {"profile_path", PersonOf(c)("profile_path")}}))},
                    {"crew", New JArray(film("crew").Select(Function(c) New JObject From {
                        {"id", c("id")},
                        {"name", PersonOf(c).Value(Of String)("name")},
                        {"department", c("department")},
                        {"job", c("job")},
                        {"profile_path", PersonOf(c)("profile_path")}}))}}
            Case "/releases"
                ' Every country gets the film's single release_date here, unlike TMDb, which gives
                ' each country its own date.
                Return New JObject From {
                    {"id", film("id")},
                    {"countries", New JArray(film("releases").Select(Function(r) New JObject From {
                        {"iso_3166_1", r("iso_3166_1")},
                        {"certification", r("certification")},
                        {"release_date", film("release_date")}}))}}
            Case "/images"
                ' Every image of a kind reports the same width and height, taken from ImageSize at
                ' "original". TMDb reports each file's own dimensions.
                Return New JObject From {
                    {"id", film("id")},
                    {"backdrops", New JArray(film("images")("backdrops").Values(Of String).Select(Function(p) ImageEntry(p, "backdrop")))},
                    {"posters", New JArray(film("images")("posters").Values(Of String).Select(Function(p) ImageEntry(p, "poster")))}}
            Case "/trailers"
                ' The quicktime list is always empty here, whereas TMDb can list QuickTime
                ' trailers there. The youtube list is the catalogue's trailers entry as it stands.
                Return New JObject From {{"id", film("id")}, {"quicktime", New JArray()}, {"youtube", film("trailers")}}
            Case Else
                Return Nothing
        End Select
    End Function

    Private Function PersonOf(castOrCrew As JToken) As JObject
        Return people.First(Function(p) p.Value(Of Integer)("id") = castOrCrew.Value(Of Integer)("id"))
    End Function

    Private Function ImageEntry(imagePath As String, kind As String) As JObject
        Dim size = ImageSize(kind, "original")
        Return New JObject From {
            {"file_path", imagePath},
            {"width", size.Width},
            {"height", size.Height},
            {"aspect_ratio", Math.Round(size.Width / size.Height, 3)},
            {"iso_639_1", If(kind = "poster", "en", Nothing)}}
    End Function

    Private Function PersonAnswer(person As JObject, part As String) As JObject
        Select Case part
            Case ""
                ' The catalogue entry is sent as it stands, with whatever members the catalogue
                ' gives it, rather than in TMDb's fixed person shape.
                Return person
            Case "/credits"
                Dim id = person.Value(Of Integer)("id")
                Return New JObject From {
                    {"id", id},
                    {"cast", New JArray(From f In films, c In f("cast") Where c.Value(Of Integer)("id") = id Select New JObject From {
                        {"id", f("id")},
                        {"title", f("title")},
                        {"original_title", f("title")},
                        {"character", c("character")},
                        {"poster_path", f("poster_path")},
                        {"release_date", f("release_date")},
                        {"adult", f("adult")}})},
                    {"crew", New JArray(From f In films, c In f("crew") Where c.Value(Of Integer)("id") = id Select New JObject From {
                        {"id", f("id")},
                        {"title", f("title")},
                        {"original_title", f("title")},
                        {"department", c("department")},
                        {"job", c("job")},
                        {"poster_path", f("poster_path")},
                        {"release_date", f("release_date")},
                        {"adult", f("adult")}})}}
            Case Else
                Return Nothing
        End Select
    End Function
#End Region

#Region "cf2.imgobject.com"
    Private Function ImageAnswer(urlPath As String) As Reply
        Dim m = Regex.Match(urlPath, "^/t/p/(w\d+|h\d+|original)(/.+)$")
        If Not m.Success OrElse Not imageKinds.ContainsKey(m.Groups(2).Value) Then Return PlainText(404, "Not found")
        Dim imagePath = m.Groups(2).Value
        Dim size = ImageSize(imageKinds(imagePath), m.Groups(1).Value)

        ' The colour comes from the path, so every image has its own.
        Dim hash = Security.Cryptography.MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(imagePath))
        Dim colour = Color.FromArgb(hash(0), hash(1), hash(2))
        Dim ink = If(colour.GetBrightness() < 0.5, Brushes.White, Brushes.Black)

        SyncLock drawingLock
            Using picture As New Bitmap(size.Width, size.Height), g = Graphics.FromImage(picture), font As New Font(FontFamily.GenericSansSerif, Math.Max(4, size.Width \ 12), GraphicsUnit.Pixel), jpeg As New MemoryStream()
                g.Clear(colour)
                g.DrawString(imageCaptions(imagePath), font, ink, New RectangleF(size.Width \ 20, size.Height \ 20, size.Width * 0.9F, size.Height * 0.9F))
                picture.Save(jpeg, Imaging.ImageFormat.Jpeg)
                Return New Reply(200, "image/jpeg", jpeg.ToArray())
            End Using
        End SyncLock
    End Function

    ' Width and height of an image of this kind at a size name: wN is N wide, hN is N high.
    Private Function ImageSize(kind As String, sizeName As String) As Size
        Dim heightPerWidth = If(kind = "backdrop", 9 / 16, 3 / 2)
        If sizeName = "original" Then sizeName = If(kind = "poster", "w1000", If(kind = "backdrop", "w1920", "w600"))
        Dim n = Integer.Parse(sizeName.Substring(1))
        If sizeName.StartsWith("h") Then Return New Size(CInt(n / heightPerWidth), n)
        Return New Size(n, CInt(n * heightPerWidth))
    End Function
#End Region

#Region "xml.weather.yahoo.com"
    Private Function WeatherAnswer(urlPath As String, query As Collections.Specialized.NameValueCollection) As Reply
        If urlPath <> "/forecastrss" Then Return PlainText(404, "Not found")
        Dim yweather As XNamespace = "http://xml.weather.yahoo.com/ns/rss/1.0"
        Dim fahrenheit = String.Equals(query("u"), "f", StringComparison.OrdinalIgnoreCase)
        Dim place = places.FirstOrDefault(Function(p) String.Equals(p.Value(Of String)("code"), query("p"), StringComparison.OrdinalIgnoreCase))

        Dim channel As XElement
        If place Is Nothing Then
            channel = New XElement("channel",
                New XElement("title", "Yahoo! Weather - Error"),
                New XElement("description", "Yahoo! Weather Error"),
                New XElement("item",
                    New XElement("title", "City not found"),
                    New XElement("description", "Invalid Input /forecastrss?p=" & query("p"))))
        Else
            Dim city = place.Value(Of String)("city")
            ' The channel holds only location, units and forecast elements, and the units element
            ' only a temperature attribute. Yahoo's feed also had elements such as
            ' yweather:condition, yweather:wind and yweather:atmosphere.
            channel = New XElement("channel",
                New XElement("title", "Yahoo! Weather - " & city),
                New XElement("link", "http://xml.weather.yahoo.com/forecastrss?p=" & place.Value(Of String)("code")),
                New XElement("description", "Yahoo! Weather for " & city),
                New XElement("language", "en-us"),
                New XElement(yweather + "location",
                    New XAttribute("city", city),
                    New XAttribute("region", place.Value(Of String)("region")),
                    New XAttribute("country", place.Value(Of String)("country"))),
                New XElement(yweather + "units", New XAttribute("temperature", If(fahrenheit, "F", "C"))),
                New XElement("item",
                    New XElement("title", "Conditions for " & city),
                    place("days").Select(Function(d, i) New XElement(yweather + "forecast",
                        New XAttribute("day", Date.Today.AddDays(i).ToString("ddd", Invariant)),
                        New XAttribute("date", Date.Today.AddDays(i).ToString("d MMM yyyy", Invariant)),
                        New XAttribute("low", Temperature(d.Value(Of Integer)("low"), fahrenheit)),
                        New XAttribute("high", Temperature(d.Value(Of Integer)("high"), fahrenheit)),
                        New XAttribute("text", d.Value(Of String)("text")),
                        New XAttribute("code", d.Value(Of Integer)("code"))))))
        End If
        Dim rss As New XElement("rss", New XAttribute("version", "2.0"), New XAttribute(XNamespace.Xmlns + "yweather", yweather), channel)
        Return New Reply(200, "text/xml; charset=utf-8", Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf & rss.ToString()))
    End Function

    ' The catalogue keeps °C; u=f asks for °F.
    Private Function Temperature(celsius As Integer, fahrenheit As Boolean) As Integer
        Return If(fahrenheit, CInt(Math.Round(celsius * 9 / 5 + 32)), celsius)
    End Function
#End Region

End Module
