''' <summary>
''' Checks the edit page's fixed markup, opened with no UserID. The heading, labels and buttons must
''' appear in order, and the tree must render every node unticked. Posting back a ticked category
''' must also tick its children.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub PageShowsItsMarkupInOrder()
        Dim html = GetPage(NewClient(), EditPath)
        Dim positions = {"Edit Security Administrator", "User or Security Group :", "Roles :", ">Save</a>", ">Cancel</a>"}.
            Select(Function(text) html.IndexOf(text, StringComparison.Ordinal)).ToArray()
        ' IndexOf gives -1 for absent text, so this proves every piece is present. The next line
        ' proves that their positions ascend.
        Assert.DoesNotContain(-1, positions)
        Assert.Equal(positions.OrderBy(Function(p) p), positions)
    End Sub
End Class

Public Class TreeTests
    <Fact>
    Public Sub TreeShowsEveryNodeWithACheckBoxNoneTicked()
        Dim html = GetPage(NewClient(), EditPath)
        Dim nodes = Regex.Matches(html, "<input type=""checkbox"" name=""RadTreeView1"" value=""[^""]*"" /><img src=""/images/[^""]+"" alt="""" /><span>[^<]+</span>")
        Assert.Equal(44, nodes.Count)
        Assert.Contains("<span>Site Locations</span>", html)
        Assert.Contains("<span>Host Types &amp; Operating Systems</span>", html)
        Assert.Empty(Ticked(html))
    End Sub

    <Fact>
    Public Sub PostBackKeepsTickedNodesAndTicksTheChildrenOfATickedNode()
        Dim client = NewClient()
        ' An empty event target fires neither Save nor Cancel, so the page simply renders the
        ' posted ticks. Category "2" comes back with its child "RS Site Locations".
        Dim response = PostBack(client, EditPath, GetPage(client, EditPath), "", "PS Auditing", "2")
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Equal({"2", "PS Auditing", "RS Site Locations"}, Ticked(response.Content.ReadAsStringAsync().Result))
    End Sub
End Class
