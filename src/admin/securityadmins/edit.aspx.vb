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
End Class
