' Drives the page over HTTP as a browser does: it names itself a browser (so the page sends its client script),
' keeps the session cookie and, on each postback, sends the form's fields back (__VIEWSTATE and __EVENTVALIDATION
' among them) with what the user changed.
Public Class Browser

    Public Const Prefix As String = "ctl00$CPH_HelpDesk$"
    Private Shared ReadOnly SiteUrl As String = Environment.GetEnvironmentVariable("SITE_URL")
    Private ReadOnly Client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    Private Page As String

    Public Sub New()
        Client.DefaultRequestHeaders.UserAgent.ParseAdd("Mozilla/5.0")
        Page = Client.GetStringAsync(SiteUrl).Result
    End Sub

    ' Posts the form back with the fields named (without Prefix) set to new values; Nothing leaves a field out.
    Public Sub PostBack(ByVal changes As IDictionary(Of String, String), Optional ByVal target As String = "", Optional ByVal argument As String = "")
        Dim fields As Dictionary(Of String, String) = FormFields(False)
        fields("__EVENTTARGET") = target
        fields("__EVENTARGUMENT") = argument
        For Each change As KeyValuePair(Of String, String) In changes
            fields(Prefix & change.Key) = change.Value
        Next
        Dim response As HttpResponseMessage = Client.PostAsync(SiteUrl, New FormUrlEncodedContent(fields.Where(Function(f) f.Value IsNot Nothing))).Result
        Page = response.EnsureSuccessStatusCode().Content.ReadAsStringAsync().Result
    End Sub

    ' The value the page now shows in the field named (without Prefix), disabled or not.
    Public Function Field(ByVal name As String) As String
        Return FormFields(True)(Prefix & name)
    End Function

    ' The first group of each match of the pattern in the page, HTML-decoded.
    Public Function Matches(ByVal pattern As String) As String()
        Return Regex.Matches(Page, pattern, RegexOptions.Singleline).Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

    ' The messages that the page shows as alerts when it comes back.
    Public Function Alerts() As String()
        Return Regex.Matches(Page, "alert\(""(.*?)""\);").Select(Function(m) Regex.Unescape(m.Groups(1).Value)).ToArray()
    End Function

    ' The fields a browser sends: no buttons and no unchecked radios; disabled boxes only when asked for.
    Private Function FormFields(ByVal withDisabled As Boolean) As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Page, "<input\b([^>]*)>")
            Dim tag As String = input.Groups(1).Value
            If tag.Contains("type=""submit""") OrElse (tag.Contains("type=""radio""") AndAlso Not tag.Contains("checked")) OrElse (tag.Contains("disabled=") AndAlso Not withDisabled) Then Continue For
            fields(Regex.Match(tag, "name=""([^""]*)""").Groups(1).Value) = Regex.Match(tag, "value=""([^""]*)""").Groups(1).Value
        Next
        For Each box As Match In Regex.Matches(Page, "<textarea\b[^>]*name=""([^""]*)""[^>]*>(?:\r?\n)?(.*?)</textarea>", RegexOptions.Singleline)
            fields(box.Groups(1).Value) = box.Groups(2).Value
        Next
        For Each list As Match In Regex.Matches(Page, "<select\b[^>]*name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim chosen As Match = Regex.Match(list.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            fields(list.Groups(1).Value) = If(chosen.Success, chosen, Regex.Match(list.Groups(2).Value, "<option value=""([^""]*)""")).Groups(1).Value
        Next
        Return fields.ToDictionary(Function(f) WebUtility.HtmlDecode(f.Key), Function(f) WebUtility.HtmlDecode(f.Value))
    End Function

End Class
