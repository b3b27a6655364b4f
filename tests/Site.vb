' The tests share the site's database.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Speaks HTTP to the site as test.sh starts it, signed in as a stand-in account, and makes rows in its database.</summary>
Public Module Site
    Public Const BaseUrl As String = "http://127.0.0.1:8080"
    Public Const EditPath As String = "/admin/securityadmins/edit.aspx"

    ''' <summary>
    ''' Climbs four folders from the test binaries to src/App_Data/Security.db so that tests write
    ''' rows straight into the site's database.
    ''' </summary>
    Private ReadOnly DatabasePath As String = Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "src", "App_Data", "Security.db")

    Public Function NewClient(Optional account As String = "alice") As HttpClient
        ' Auto-redirect is off so that tests see the 302 and Location header sent by Save and
        ' Cancel.
        Dim client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False}) With {.BaseAddress = New Uri(BaseUrl)}
        If account IsNot Nothing Then
            ' Credentials are built as account:account-password, e.g. "alice:alice-password".
            ' Passing Nothing sends no header.
            Dim credentials = Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(account & ":" & account & "-password"))
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", credentials)
        End If
        Return client
    End Function

    ''' <summary>A name that no other test run uses.</summary>
    Public Function NewName(prefix As String) As String
        ' Eight hex digits of a new GUID, e.g. "user-3f9a0c12", keep each test's rows apart in the
        ' shared database.
        Return prefix & "-" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Runs SQL on the site's database with @p0, @p1, ... taken from values.</summary>
    Public Sub Execute(sql As String, ParamArray values As Object())
        Using connection As New SqliteConnection("Data Source=" & DatabasePath)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                For i = 0 To values.Length - 1
                    ' Nothing becomes DBNull so that it is stored as SQL NULL. Parameters are
                    ' named by position, starting at @p0.
                    command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub AddAdministrator(userID As String, firstName As String, surname As String, roles As String)
        ' INSERT OR REPLACE lets fixed IDs such as "alice" be added by several tests without a
        ' duplicate-key failure.
        Execute("INSERT OR REPLACE INTO SecurityAdmins (UserID, FirstName, Surname, Roles) VALUES (@p0, @p1, @p2, @p3)", userID, firstName, surname, roles)
    End Sub

    Public Function EditUrl(userID As String) As String
        ' The ID is escaped so that spaces or & in it survive the query string.
        Return EditPath & "?UserID=" & Uri.EscapeDataString(userID)
    End Function

    Public Function GetPage(client As HttpClient, url As String) As String
        Dim response = client.GetAsync(url).Result
        ' This asserts 200, so a redirect or 401 fails the test here instead of returning that
        ' response's body.
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>The values of the tree's ticked check boxes.</summary>
    Public Function Ticked(html As String) As String()
        ' Matches only boxes rendered as checked, in the exact attribute order the stub writes.
        ' Values are decoded and sorted ordinally so that tests can compare them with fixed
        ' arrays.
        Return Regex.Matches(html, "<input type=""checkbox"" name=""RadTreeView1"" value=""([^""]*)"" checked=""checked"" />").
            Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).OrderBy(Function(v) v, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>Posts the page's own form back, with the given tree values ticked and the given event target.</summary>
    Public Function PostBack(client As HttpClient, url As String, html As String, eventTarget As String, ParamArray roles As String()) As HttpResponseMessage
        Dim fields As New List(Of KeyValuePair(Of String, String))
        ' The view state and event validation are copied, decoded, from the page just fetched, so
        ' the post goes back as that page's own form.
        For Each name In {"__VIEWSTATE", "__EVENTVALIDATION"}
            Dim value = Regex.Match(html, "name=""" & name & """ id=""" & name & """ value=""([^""]*)""").Groups(1).Value
            fields.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(value)))
        Next
        ' The event target names the control whose click runs, e.g. "SaveButton". An empty target
        ' runs no button handler.
        fields.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", eventTarget))
        fields.Add(New KeyValuePair(Of String, String)("__EVENTARGUMENT", ""))
        ' Each ticked value repeats the RadTreeView1 field. The tree reads these back as its
        ' ticked values and clears every node not named.
        For Each role In roles
            fields.Add(New KeyValuePair(Of String, String)("RadTreeView1", role))
        Next
        Return client.PostAsync(url, New FormUrlEncodedContent(fields)).Result
    End Function
End Module
