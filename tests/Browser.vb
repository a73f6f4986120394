' The tests use one site and one database, as one user would: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Uses the running site as a browser does: keeps cookies, follows redirects, and posts a page's
''' form with its fields (hidden, text, ticked checkboxes) and the button that was pressed.
''' </summary>
Public Class Browser
    Public Const Site As String = "http://127.0.0.1:8080"

    Private Shared ReadOnly Client As New HttpClient(New HttpClientHandler With {.UseCookies = False, .AllowAutoRedirect = False})
    ' name -> (path, value); a browser's document.cookie takes commas, which CookieContainer refuses
    Private ReadOnly Cookies As New Dictionary(Of String, KeyValuePair(Of String, String))

    Public Property Url As Uri
    Public Property Html As String = ""
    Public Property Body As Byte()
    Public Property ContentHeaders As Headers.HttpContentHeaders
    Public ReadOnly Property Redirects As New List(Of String)

    Public Sub SetCookie(name As String, value As String, Optional path As String = "/")
        Cookies(name) = New KeyValuePair(Of String, String)(path, value)
    End Sub

    Public Function CookieValue(name As String) As String
        Return If(Cookies.ContainsKey(name), Cookies(name).Value, Nothing)
    End Function

    Private Sub KeepCookies(response As HttpResponseMessage)
        Dim lines As IEnumerable(Of String) = Nothing
        If Not response.Headers.TryGetValues("Set-Cookie", lines) Then Return
        For Each line In lines
            Dim parts = line.Split(";"c).Select(Function(p) p.Trim()).ToArray()
            Dim name = parts(0).Substring(0, parts(0).IndexOf("="c))
            Dim path = parts.Where(Function(p) p.StartsWith("path=", StringComparison.OrdinalIgnoreCase)).Select(Function(p) p.Substring(5)).FirstOrDefault()
            Dim expires = parts.Where(Function(p) p.StartsWith("expires=", StringComparison.OrdinalIgnoreCase)).Select(Function(p) DateTime.Parse(p.Substring(8))).FirstOrDefault()
            If expires <> Nothing AndAlso expires < DateTime.Now Then
                Cookies.Remove(name)
            Else
                SetCookie(name, parts(0).Substring(name.Length + 1), If(path, "/"))
            End If
        Next
    End Sub

    Public Function Open(path As String) As Browser
        Redirects.Clear()
        Return Send(New Uri(New Uri(Site), path), Nothing)
    End Function

    Private Function Send(target As Uri, form As List(Of KeyValuePair(Of String, String))) As Browser
        Dim request As New HttpRequestMessage(If(form Is Nothing, HttpMethod.Get, HttpMethod.Post), target)
        If form IsNot Nothing Then request.Content = New FormUrlEncodedContent(form)
        Dim sent = Cookies.Where(Function(c) target.AbsolutePath.StartsWith(c.Value.Key)).Select(Function(c) c.Key & "=" & c.Value.Value)
        If sent.Any() Then request.Headers.Add("Cookie", String.Join("; ", sent))
        Dim response = Client.Send(request)
        KeepCookies(response)
        Url = target
        ContentHeaders = response.Content.Headers
        Body = response.Content.ReadAsByteArrayAsync().Result
        Html = Encoding.UTF8.GetString(Body)
        If CInt(response.StatusCode) = 302 Then
            Redirects.Add(response.Headers.Location.OriginalString)
            Return Send(New Uri(target, response.Headers.Location), Nothing)
        End If
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return Me
    End Function

    Private Shared Function Attr(tag As String, name As String) As String
        Dim m = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    Private Function Inputs() As IEnumerable(Of String)
        Return Regex.Matches(Html, "<input[^>]*>").Select(Function(m) m.Value)
    End Function

    ''' <summary>Value of the input named name, Nothing where the page has none.</summary>
    Public Function Field(name As String) As String
        Dim tag = Inputs().FirstOrDefault(Function(t) Attr(t, "name") = name)
        Return If(tag Is Nothing, Nothing, If(Attr(tag, "value"), ""))
    End Function

    Public Function Checked(name As String) As Boolean
        Return Inputs().Any(Function(t) Attr(t, "name") = name AndAlso t.Contains("checked=""checked"""))
    End Function

    ''' <summary>Text of the element with this id (a label's span).</summary>
    Public Function Text(id As String) As String
        Dim m = Regex.Match(Html, "id=""" & id & """[^>]*>([^<]*)<")
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    ''' <summary>
    ''' Posts the form with the submit button pressed; changes set fields first (a checkbox given
    ''' "" is unticked).
    ''' </summary>
    Public Function Post(button As String, Optional changes As Dictionary(Of String, String) = Nothing) As Browser
        Dim values As New List(Of KeyValuePair(Of String, String))
        For Each tag In Inputs()
            Dim name = Attr(tag, "name")
            If name Is Nothing OrElse tag.Contains("disabled=""disabled""") Then Continue For
            Dim type = If(Attr(tag, "type"), "text")
            Dim value = If(Attr(tag, "value"), If(type = "checkbox", "on", ""))
            If type = "submit" AndAlso name <> button Then Continue For
            If type = "checkbox" AndAlso Not tag.Contains("checked=""checked""") Then value = Nothing
            If changes IsNot Nothing AndAlso changes.ContainsKey(name) Then value = If(type = "checkbox" AndAlso changes(name) = "", Nothing, changes(name))
            If value IsNot Nothing Then values.Add(New KeyValuePair(Of String, String)(name, value))
        Next
        If changes IsNot Nothing Then
            For Each c In changes.Where(Function(kv) kv.Value <> "" AndAlso Not values.Any(Function(v) v.Key = kv.Key))
                values.Add(c)
            Next
        End If
        Dim action = Attr(Regex.Match(Html, "<form[^>]*>").Value, "action")
        Redirects.Clear()
        Return Send(New Uri(Url, action), values)
    End Function

    ''' <summary>Ticks or unticks an auto-postback checkbox, as the page's onclick does.</summary>
    Public Function Tick(name As String, ticked As Boolean) As Browser
        Return Post(Nothing, New Dictionary(Of String, String) From {{name, If(ticked, "on", "")}, {"__EVENTTARGET", name}})
    End Function

    ''' <summary>
    ''' What the page's script does after each response: while 処理 is set, it posts Button3.
    ''' </summary>
    Public Function RunSteps() As Browser
        While Field("処理") <> "" AndAlso Html.Contains("id=""Button3""")
            Post("Button3")
        End While
        Return Me
    End Function
End Class
