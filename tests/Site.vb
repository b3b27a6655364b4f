''' <summary>Speaks HTTP to the site as test.sh starts it.</summary>
Public Module Site
    Public ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Public Const EditPath As String = "/admin/securityadmins/edit.aspx"

    Public Function NewClient() As HttpClient
        Return New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False}) With {.BaseAddress = New Uri(BaseUrl)}
    End Function

    Public Function GetPage(client As HttpClient, url As String) As String
        Dim response = client.GetAsync(url).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>The values of the tree's ticked check boxes.</summary>
    Public Function Ticked(html As String) As String()
        Return Regex.Matches(html, "<input type=""checkbox"" name=""RadTreeView1"" value=""([^""]*)"" checked=""checked"" />").
            Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).OrderBy(Function(v) v, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>Posts the page's own form back, with the given tree values ticked and the given event target.</summary>
    Public Function PostBack(client As HttpClient, url As String, html As String, eventTarget As String, ParamArray roles As String()) As HttpResponseMessage
        Dim fields As New List(Of KeyValuePair(Of String, String))
        For Each name In {"__VIEWSTATE", "__EVENTVALIDATION"}
            Dim value = Regex.Match(html, "name=""" & name & """ id=""" & name & """ value=""([^""]*)""").Groups(1).Value
            fields.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(value)))
        Next
        fields.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", eventTarget))
        fields.Add(New KeyValuePair(Of String, String)("__EVENTARGUMENT", ""))
        For Each role In roles
            fields.Add(New KeyValuePair(Of String, String)("RadTreeView1", role))
        Next
        Return client.PostAsync(url, New FormUrlEncodedContent(fields)).Result
    End Function
End Module
