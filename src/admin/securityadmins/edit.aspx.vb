Partial Public Class admin_securityadmins_edit
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image2 As Image
    Protected WithEvents OwnRecordLabel As Label
    Protected WithEvents Label5 As Label
    Protected WithEvents UserSGLabel As Label
    Protected WithEvents Label2 As Label
    Protected WithEvents RadAjaxPanel3 As RadAjaxPanel
    Protected WithEvents RadTreeView1 As RadTreeView
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents UserID As TextBox
    Protected WithEvents FirstName As TextBox
    Protected WithEvents Surname As TextBox

    ''' <summary>
    ''' Each caller gets its own open connection from the "Security" connection string and disposes
    ''' of it in a Using block. Page_Load keeps one connection open across both of its queries.
    ''' </summary>
    Private Shared Function OpenConnection() As SqliteConnection
        Dim connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("Security").ConnectionString)
        connection.Open()
        Return connection
    End Function

    ''' <summary>Opens the security administrator named by ?UserID= with their roles ticked, and applies the own-record rule.</summary>
    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the first GET fills the form. On a postback, the tree keeps the ticks that were
        ' posted. Reloading the stored roles here would overwrite them before SaveButton_Click
        ' reads CheckedNodes.
        If IsPostBack Then Return
        Using connection = OpenConnection()
            Using command As New SqliteCommand("SELECT UserID, FirstName, Surname, Roles FROM SecurityAdmins WHERE UserID = @UserID", connection)
                ' The query-string value goes in as a parameter. If it matches no row, the text
                ' boxes stay empty and nothing is ticked.
                command.Parameters.AddWithValue("@UserID", Request.QueryString("UserID"))
                Using reader = command.ExecuteReader()
                    If reader.Read() Then
                        UserID.Text = reader("UserID").ToString()
                        FirstName.Text = reader("FirstName").ToString()
                        Surname.Text = reader("Surname").ToString()
                        ' Roles are stored comma-joined. For example, "PS Auditing,PR Reporting"
                        ' ticks the two nodes with those values, and a name that matches no node
                        ' is skipped because FindNodeByValue returns Nothing.
                        For Each role In reader("Roles").ToString().Split(","c)
                            Dim node = RadTreeView1.FindNodeByValue(role)
                            If node IsNot Nothing Then node.Checked = True
                        Next
                    End If
                End Using
            End Using
            ' A record with no first name shows only its ID, e.g. "group-1a2b". A person shows as
            ' "Ann Lee (user-1a2b)".
            UserSGLabel.Text = If(FirstName.Text = "", UserID.Text, FirstName.Text & " " & Surname.Text & " (" & UserID.Text & ")")

            ' You may not change your own account, nor a security group you are a member of.
            Dim account As String = Request.ServerVariables("REMOTE_USER")
            ' The record's own UserID is passed as @SecurityGroup, so this counts memberships of
            ' the signed-in account in the group being opened.
            Using command As New SqliteCommand("SELECT COUNT(*) FROM SecurityGroupMembers WHERE SecurityGroup = @SecurityGroup AND UserID = @UserID", connection)
                command.Parameters.AddWithValue("@SecurityGroup", UserID.Text)
                command.Parameters.AddWithValue("@UserID", account)
                ' OrElse skips the count query when the record is the account itself, compared
                ' case-insensitively. Either case shows the note and hides Save.
                If String.Equals(UserID.Text, account, StringComparison.OrdinalIgnoreCase) OrElse CInt(command.ExecuteScalar()) > 0 Then
                    OwnRecordLabel.Visible = True
                    SaveButton.Visible = False
                End If
            End Using
        End Using
    End Sub

    ''' <summary>Stores the ticked role nodes (not the categories that hold them) as the record's roles.</summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Only leaves are kept, so a ticked category whose children are ticked with it stores just
        ' those children. For example, posting category "2" with "PR Reporting" stores "PR
        ' Reporting" and "RS Site Locations".
        Dim roles = RadTreeView1.CheckedNodes.Where(Function(node) node.Nodes.Count = 0).Select(Function(node) node.Value)
        Using connection = OpenConnection()
            Using command As New SqliteCommand("UPDATE SecurityAdmins SET Roles = @Roles WHERE UserID = @UserID", connection)
                ' With nothing ticked, this stores an empty string rather than NULL. An ID with no
                ' row updates nothing.
                command.Parameters.AddWithValue("@Roles", String.Join(",", roles))
                command.Parameters.AddWithValue("@UserID", UserID.Text)
                command.ExecuteNonQuery()
            End Using
        End Using
        ' Response.Redirect ends the response with a 302 to the list page, resolved against this
        ' page's folder.
        Response.Redirect("default.aspx")
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' Cancel writes nothing, so any ticks posted with it are dropped.
        Response.Redirect("default.aspx")
    End Sub
End Class
