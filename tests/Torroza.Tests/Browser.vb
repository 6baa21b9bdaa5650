Imports System.Net.Http

'a signed-in (or anonymous) visitor of the started site: GETs pages and posts Web Forms back with their
'hidden fields and the current values of their inputs, as a browser does
Public Class Browser
    Public Shared ReadOnly Site As String = If(Environment.GetEnvironmentVariable("TORROZA_URL"), "http://127.0.0.1:8080")
    Private ReadOnly Cookies As New CookieContainer
    Private ReadOnly Client As HttpClient
    Public Property Url As String
    Public Property Html As String = ""
    Public Property Status As HttpStatusCode
    Public Property ContentType As String

    Public Sub New()
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = Cookies, .AllowAutoRedirect = False}) With {.Timeout = TimeSpan.FromMinutes(3)}
        'Default.aspx sends every host but localhost on to Hardware.aspx
        Client.DefaultRequestHeaders.Host = "localhost:" & New Uri(Site).Port
    End Sub

    Public Shared Function SignedIn(ByVal user As String, ByVal password As String) As Browser
        Dim b As New Browser
        b.Open("/Account/Login.aspx")
        b.Post(New Dictionary(Of String, String) From {{"ctl00$MainContent$LoginUser$UserName", user}, {"ctl00$MainContent$LoginUser$Password", password}, {"ctl00$MainContent$LoginUser$LoginButton", "Log In"}})
        Assert.True(b.Url.Contains("Default.aspx"), "sign-in of " & user & " failed")
        Return b
    End Function

    Public Function Open(ByVal path As String) As String
        Return Send(New HttpRequestMessage(HttpMethod.Get, Absolute(path)))
    End Function

    'posts the current page's form with the given fields set, following redirects
    Public Function Post(ByVal fields As Dictionary(Of String, String), Optional ByVal eventTarget As String = "") As String
        Dim form As Dictionary(Of String, String) = FormValues()
        form("__EVENTTARGET") = eventTarget
        For Each f In fields
            form(f.Key) = f.Value
        Next
        Dim action As String = WebUtility.HtmlDecode(Regex.Match(Html, "<form[^>]*action=""([^""]*)""").Groups(1).Value)
        Dim request As New HttpRequestMessage(HttpMethod.Post, New Uri(New Uri(Url), action))
        request.Content = New FormUrlEncodedContent(form)
        Return Send(request)
    End Function

    Private Function Absolute(ByVal path As String) As Uri
        Return If(path.StartsWith("http"), New Uri(path), New Uri(New Uri(Site), path))
    End Function

    Private Function Send(ByVal request As HttpRequestMessage) As String
        Dim response As HttpResponseMessage = Client.SendAsync(request).Result
        Url = request.RequestUri.ToString
        Status = response.StatusCode
        ContentType = If(response.Content.Headers.ContentType Is Nothing, "", response.Content.Headers.ContentType.MediaType)
        Html = response.Content.ReadAsStringAsync().Result
        If CInt(Status) = 302 Then Return Open(New Uri(request.RequestUri, response.Headers.Location).ToString)
        Return Html
    End Function

    'the values a browser would post: inputs (not buttons, checked boxes only), selected options, textareas
    Private Function FormValues() As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input\b[^>]*>", RegexOptions.IgnoreCase)
            Dim name As String = Attribute(m.Value, "name")
            Dim type As String = Attribute(m.Value, "type").ToLower
            If name = "" OrElse type = "submit" OrElse type = "button" OrElse type = "image" Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not m.Value.Contains("checked") Then Continue For
            values(name) = Attribute(m.Value, "value")
        Next
        For Each m As Match In Regex.Matches(Html, "<select\b[^>]*>(.*?)</select>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim options As MatchCollection = Regex.Matches(m.Groups(1).Value, "<option\b[^>]*>")
            If options.Count = 0 Then Continue For
            Dim chosen As String = options(0).Value
            For Each o As Match In options
                If o.Value.Contains("selected") Then chosen = o.Value
            Next
            values(Attribute(m.Value, "name")) = Attribute(chosen, "value")
        Next
        For Each m As Match In Regex.Matches(Html, "<textarea\b[^>]*>(.*?)</textarea>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            values(Attribute(m.Value, "name")) = WebUtility.HtmlDecode(m.Groups(1).Value).TrimStart(ChrW(13), ChrW(10))
        Next
        Return values
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Return WebUtility.HtmlDecode(Regex.Match(tag, "\b" & name & "=""([^""]*)""", RegexOptions.IgnoreCase).Groups(1).Value)
    End Function

    'the posted name of the page's field whose id ends with the given one (Mono names naming containers ctl01, ctl02 ...)
    Public Function Field(ByVal id As String) As String
        Return Regex.Match(Html, "name=""((?:[^""]*\$)?" & Regex.Escape(id) & ")""").Groups(1).Value
    End Function

    'posts the form with the fields named by their ids
    Public Function Submit(ByVal ParamArray idsAndValues() As String) As String
        Dim fields As New Dictionary(Of String, String)
        For i As Integer = 0 To idsAndValues.Length - 2 Step 2
            fields(Field(idsAndValues(i))) = idsAndValues(i + 1)
        Next
        Return Post(fields)
    End Function

    'the HTML inside an element, by its id
    Public Function Inner(ByVal id As String) As String
        Return Regex.Match(Html, "<(\w+)[^>]*id=""" & id & """[^>]*>(.*?)</\1>", RegexOptions.Singleline).Groups(2).Value
    End Function

    'the text of an element by its id, tags removed
    Public Function Text(ByVal id As String) As String
        Return WebUtility.HtmlDecode(Regex.Replace(Inner(id), "<[^>]+>", "")).Trim
    End Function
End Class
