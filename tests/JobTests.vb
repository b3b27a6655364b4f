''' <summary>
''' Drives the edit page over HTTP to check opening a record, the own-record rule, and Save and
''' Cancel. Each test first writes its records under fresh names through Site's helpers. It then
''' fetches the page, or posts the fetched page's form back, and reads the name label and the ticked
''' boxes out of the returned HTML. The own-record tests sign in as different accounts to see
''' whether the Save button is rendered.
''' </summary>
Public Class OpenTests
    Private Shared Function NameLabel(html As String) As String
        ' Takes the text of the UserSGLabel span and decodes its entities. A missing or empty span
        ' gives "".
        Return WebUtility.HtmlDecode(Regex.Match(html, "<span id=""UserSGLabel""[^>]*>([^<]*)</span>").Groups(1).Value)
    End Function

    <Fact>
    Public Sub OpensAUserAndAGroupWithTheirRolesTicked()
        Dim user = NewName("user"), group = NewName("group")
        AddAdministrator(user, "Ann", "Lee", "PS Auditing,PR Reporting")
        ' Nothing is stored as NULL names, which the page labels with the bare ID.
        AddAdministrator(group, Nothing, Nothing, "RS Site Locations")
        Dim client = NewClient()

        Dim html = GetPage(client, EditUrl(user))
        Assert.Equal("Ann Lee (" & user & ")", NameLabel(html))
        ' Ticked sorts ordinally, so "PR Reporting" precedes "PS Auditing" whatever their stored
        ' order.
        Assert.Equal({"PR Reporting", "PS Auditing"}, Ticked(html))

        html = GetPage(client, EditUrl(group))
        Assert.Equal(group, NameLabel(html))
        Assert.Equal({"RS Site Locations"}, Ticked(html))
    End Sub

    <Fact>
    Public Sub AUserIDWithoutARecordOpensEmptyAndItsSaveStoresNothing()
        Dim missing = NewName("missing")
        Dim client = NewClient()
        Dim html = GetPage(client, EditUrl(missing))
        Assert.Equal("", NameLabel(html))
        Assert.Empty(Ticked(html))

        ' No row has this ID, so the save's UPDATE changes nothing and the reloaded page still
        ' shows no ticks.
        Assert.Equal(HttpStatusCode.Redirect, PostBack(client, EditUrl(missing), html, "SaveButton", "PS Auditing").StatusCode)
        Assert.Empty(Ticked(GetPage(client, EditUrl(missing))))
    End Sub
End Class

Public Class OwnRecordTests
    Private Shared Function CanSave(account As String, userID As String) As Boolean
        Dim html = GetPage(NewClient(account), EditUrl(userID))
        Dim saveShown = html.Contains("id=""SaveButton""")
        ' Exactly one of the Save button and the own-account note must appear on each page
        ' checked.
        Assert.NotEqual(saveShown, html.Contains("Please Note: You are not allowed to make changes to your own account"))
        Return saveShown
    End Function

    <Fact>
    Public Sub OwnAccountAndOwnGroupCannotBeSavedButAnotherAdministratorCan()
        Dim group = NewName("group"), other = NewName("other")
        AddAdministrator("alice", "Alice", "Smith", "")
        AddAdministrator(group, Nothing, Nothing, "")
        AddAdministrator(other, "Otto", "Berg", "")
        ' Making alice a member blocks her from saving the group, while bob, who is not a member,
        ' can.
        Execute("INSERT INTO SecurityGroupMembers (SecurityGroup, UserID) VALUES (@p0, @p1)", group, "alice")

        Assert.False(CanSave("alice", "alice"))
        Assert.False(CanSave("alice", group))
        Assert.True(CanSave("bob", group))
        Assert.True(CanSave("alice", other))
    End Sub

    <Fact>
    Public Sub ARequestWithoutAnAccountGetsNoPage()
        ' A client with no Authorization header is expected to get 401.
        Assert.Equal(HttpStatusCode.Unauthorized, NewClient(Nothing).GetAsync(EditPath).Result.StatusCode)
    End Sub
End Class

Public Class SaveAndCancelTests
    <Fact>
    Public Sub SaveStoresTheTickedRolesInPlaceOfTheOldOnesAndGoesBackToTheList()
        Dim user = NewName("user")
        AddAdministrator(user, "Ann", "Lee", "PS Auditing")
        Dim client = NewClient()
        ' Category "2" is posted with "PR Reporting". The stored "PS Auditing" is replaced by the
        ' leaves that end up ticked.
        Dim response = PostBack(client, EditUrl(user), GetPage(client, EditUrl(user)), "SaveButton", "2", "PR Reporting")
        Assert.Equal(HttpStatusCode.Redirect, response.StatusCode)
        Assert.Equal("/admin/securityadmins/default.aspx", response.Headers.Location.OriginalString)
        Assert.Equal({"PR Reporting", "RS Site Locations"}, Ticked(GetPage(client, EditUrl(user))))
    End Sub

    <Fact>
    Public Sub CancelGoesBackToTheListAndStoresNothing()
        Dim user = NewName("user")
        AddAdministrator(user, "Ann", "Lee", "PS Auditing")
        Dim client = NewClient()
        ' The "1" posted as ticked is ignored by Cancel, so the stored role stays.
        Dim response = PostBack(client, EditUrl(user), GetPage(client, EditUrl(user)), "CancelButton", "1")
        Assert.Equal(HttpStatusCode.Redirect, response.StatusCode)
        Assert.Equal("/admin/securityadmins/default.aspx", response.Headers.Location.OriginalString)
        Assert.Equal({"PS Auditing"}, Ticked(GetPage(client, EditUrl(user))))
    End Sub
End Class
