Imports Telerik.Web.UI

Namespace ASP
    Public Class admin_securityadmins_edit_aspx
        Inherits Global.admin_securityadmins_edit

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/securityadmins/edit.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/admin/securityadmins/edit.aspx", "~/admin/securityadmins/edit.aspx.vb"})
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
            Dim ctrl As Global.System.Web.UI.WebControls.Literal = New Global.System.Web.UI.WebControls.Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim ctrl As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "   <script type=""text/javascript"">" & vbCrLf & "      " & vbCrLf & "   </script>" & vbCrLf & "   "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As Global.System.Web.UI.WebControls.Literal
            Dim codeBlock As RadCodeBlock
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8000.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            codeBlock = Me.__BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As RadScriptManager = New RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-security-admins-16.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlOwnRecordLabel() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.OwnRecordLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "OwnRecordLabel"
            ctrl.CssClass = "requiredField"
            ctrl.Visible = False
            ctrl.Text = "Please Note: You are not allowed to make changes to your own account, or a security group you are a member of - you will need to ask another Security Administrator to do this for you.<br /><br />"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "User or Security Group :"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserSGLabel() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.UserSGLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserSGLabel"
            ctrl.Text = ""
            ctrl.Font.Bold = True
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
            Dim ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
            Me.Label2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.Text = "Roles :"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Account Discovery"
            ctrl.Value = "PS Account Discovery"
            ctrl.ImageUrl = "~/images/black-discover-hosts-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Active Directory Domains"
            ctrl.Value = "PS Active Directory Domains"
            ctrl.ImageUrl = "~/images/black-active-directory-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Auditing"
            ctrl.Value = "PS Auditing"
            ctrl.ImageUrl = "~/images/black-auditing-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Auditing Graphs"
            ctrl.Value = "PS Auditing Graphs"
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Authorized Web Servers"
            ctrl.Value = "PS Authorized Web Servers"
            ctrl.ImageUrl = "~/images/black-web-servers-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Backups and Upgrades"
            ctrl.Value = "PS Backups and Upgrades"
            ctrl.ImageUrl = "~/images/black-backups-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Bad Passwords"
            ctrl.Value = "PS Bad Passwords"
            ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Browser Extension Settings"
            ctrl.Value = "PS Browser Extension Settings"
            ctrl.ImageUrl = "~/images/black-internet-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Email Notification Groups"
            ctrl.Value = "PS Email Notification Groups"
            ctrl.ImageUrl = "~/images/black-notification-groups-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Email Templates"
            ctrl.Value = "PS Email Templates"
            ctrl.ImageUrl = "~/images/black-email-templates-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Emergency Access"
            ctrl.Value = "PS Emergency Access"
            ctrl.ImageUrl = "~/images/black-emergency-access-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Encryption Keys"
            ctrl.Value = "PS Encryption Keys"
            ctrl.ImageUrl = "~/images/black-credentials-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Error Console"
            ctrl.Value = "PS Error Console"
            ctrl.ImageUrl = "~/images/black-warning-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Export All Passwords"
            ctrl.Value = "PS Export All Passwords"
            ctrl.ImageUrl = "~/images/black-export-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Feature Access"
            ctrl.Value = "PS Menu Access"
            ctrl.ImageUrl = "~/images/black-feature-access-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Host Types & Operating Systems"
            ctrl.Value = "PS Host Types & Operating Systems"
            ctrl.ImageUrl = "~/images/black-hosts-os-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Images and Account Types"
            ctrl.Value = "PS Images and Account Types"
            ctrl.ImageUrl = "~/images/black-custom-images-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "License Information"
            ctrl.Value = "PS License Information"
            ctrl.ImageUrl = "~/images/black-licensing-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password Folders"
            ctrl.Value = "PS Password Folders"
            ctrl.ImageUrl = "~/images/black-password-folders-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password Generator Policies"
            ctrl.Value = "PS Password Generator Policies"
            ctrl.ImageUrl = "~/images/black-password-generators-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password Lists"
            ctrl.Value = "PS Password Lists"
            ctrl.ImageUrl = "~/images/black-password-lists-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password List Templates"
            ctrl.Value = "PS Password List Templates"
            ctrl.ImageUrl = "~/images/black-password-list-templates-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password Strength Policies"
            ctrl.Value = "PS Password Strength Policies"
            ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Privileged Account Credentials"
            ctrl.Value = "PS Privileged Account Credentials"
            ctrl.ImageUrl = "~/images/black-privileged-accounts-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "PowerShell Scripts"
            ctrl.Value = "PS PowerShell Scripts"
            ctrl.ImageUrl = "~/images/black-powershell-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Reporting"
            ctrl.Value = "PS Reporting"
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Security Administrators"
            ctrl.Value = "PS Security Administrators"
            ctrl.ImageUrl = "~/images/black-security-admins-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Security Groups"
            ctrl.Value = "PS Security Groups"
            ctrl.ImageUrl = "~/images/black-security-groups-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "System Settings"
            ctrl.Value = "PS System Settings"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Accounts"
            ctrl.Value = "PS User Accounts"
            ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Account Policies"
            ctrl.Value = "PS User Account Policies"
            ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As RadTreeNodeCollection)
            Dim node As RadTreeNode
            node = Me.__BuildControl__control7()
            __ctrl.Add(node)
            node = Me.__BuildControl__control8()
            __ctrl.Add(node)
            node = Me.__BuildControl__control9()
            __ctrl.Add(node)
            node = Me.__BuildControl__control10()
            __ctrl.Add(node)
            node = Me.__BuildControl__control11()
            __ctrl.Add(node)
            node = Me.__BuildControl__control12()
            __ctrl.Add(node)
            node = Me.__BuildControl__control13()
            __ctrl.Add(node)
            node = Me.__BuildControl__control14()
            __ctrl.Add(node)
            node = Me.__BuildControl__control15()
            __ctrl.Add(node)
            node = Me.__BuildControl__control16()
            __ctrl.Add(node)
            node = Me.__BuildControl__control17()
            __ctrl.Add(node)
            node = Me.__BuildControl__control18()
            __ctrl.Add(node)
            node = Me.__BuildControl__control19()
            __ctrl.Add(node)
            node = Me.__BuildControl__control20()
            __ctrl.Add(node)
            node = Me.__BuildControl__control21()
            __ctrl.Add(node)
            node = Me.__BuildControl__control22()
            __ctrl.Add(node)
            node = Me.__BuildControl__control23()
            __ctrl.Add(node)
            node = Me.__BuildControl__control24()
            __ctrl.Add(node)
            node = Me.__BuildControl__control25()
            __ctrl.Add(node)
            node = Me.__BuildControl__control26()
            __ctrl.Add(node)
            node = Me.__BuildControl__control27()
            __ctrl.Add(node)
            node = Me.__BuildControl__control28()
            __ctrl.Add(node)
            node = Me.__BuildControl__control29()
            __ctrl.Add(node)
            node = Me.__BuildControl__control30()
            __ctrl.Add(node)
            node = Me.__BuildControl__control31()
            __ctrl.Add(node)
            node = Me.__BuildControl__control32()
            __ctrl.Add(node)
            node = Me.__BuildControl__control33()
            __ctrl.Add(node)
            node = Me.__BuildControl__control34()
            __ctrl.Add(node)
            node = Me.__BuildControl__control35()
            __ctrl.Add(node)
            node = Me.__BuildControl__control36()
            __ctrl.Add(node)
            node = Me.__BuildControl__control37()
            __ctrl.Add(node)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Passwordstate Administration"
            ctrl.Value = "1"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ctrl.Expanded = True
            Me.__BuildControl__control6(ctrl.Nodes)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Site Locations"
            ctrl.Value = "RS Site Locations"
            ctrl.ImageUrl = "~/images/black-building-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As RadTreeNodeCollection)
            Dim node As RadTreeNode = Me.__BuildControl__control40()
            __ctrl.Add(node)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Remote Site Administration"
            ctrl.Value = "2"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ctrl.Expanded = True
            Me.__BuildControl__control39(ctrl.Nodes)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Active Directory Domains"
            ctrl.Value = "PR Active Directory Domains"
            ctrl.ImageUrl = "~/images/black-active-directory-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Auditing"
            ctrl.Value = "PR Auditing"
            ctrl.ImageUrl = "~/images/black-auditing-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Auditing Graphs"
            ctrl.Value = "PR Auditing Graphs"
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Privileged Account Credentials"
            ctrl.Value = "PR Privileged Account Credentials"
            ctrl.ImageUrl = "~/images/black-privileged-accounts-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Reporting"
            ctrl.Value = "PR Reporting"
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Security Groups"
            ctrl.Value = "PR Security Groups"
            ctrl.ImageUrl = "~/images/black-security-groups-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "System Settings"
            ctrl.Value = "PR System Settings"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Account Management"
            ctrl.Value = "PR User Account Management"
            ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Verification Policies"
            ctrl.Value = "PR Verification Policies"
            ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As RadTreeNodeCollection)
            Dim node As RadTreeNode
            node = Me.__BuildControl__control43()
            __ctrl.Add(node)
            node = Me.__BuildControl__control44()
            __ctrl.Add(node)
            node = Me.__BuildControl__control45()
            __ctrl.Add(node)
            node = Me.__BuildControl__control46()
            __ctrl.Add(node)
            node = Me.__BuildControl__control47()
            __ctrl.Add(node)
            node = Me.__BuildControl__control48()
            __ctrl.Add(node)
            node = Me.__BuildControl__control49()
            __ctrl.Add(node)
            node = Me.__BuildControl__control50()
            __ctrl.Add(node)
            node = Me.__BuildControl__control51()
            __ctrl.Add(node)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As RadTreeNode
            Dim ctrl As RadTreeNode = New RadTreeNode()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Password Reset Portal Administration"
            ctrl.Value = "3"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ctrl.Expanded = True
            Me.__BuildControl__control42(ctrl.Nodes)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As RadTreeNodeCollection)
            Dim node As RadTreeNode
            node = Me.__BuildControl__control5()
            __ctrl.Add(node)
            node = Me.__BuildControl__control38()
            __ctrl.Add(node)
            node = Me.__BuildControl__control41()
            __ctrl.Add(node)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As AnimationSettings)
            __ctrl.Type = AnimationType.OutQuint
            __ctrl.Duration = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control53(ByVal __ctrl As AnimationSettings)
            __ctrl.Duration = 100
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTreeView1() As RadTreeView
            Dim ctrl As RadTreeView = New RadTreeView()
            Me.RadTreeView1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTreeView1"
            ctrl.Skin = "Metro"
            ctrl.CausesValidation = False
            ctrl.CheckChildNodes = True
            ctrl.CheckBoxes = True
            ctrl.MultipleSelect = False
            ctrl.Font.Names = New String() {"'Segoe UI'", "Tahoma", "arial", "sans-serif"}
            ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(13.0R, Global.System.Web.UI.WebControls.UnitType.Pixel))
            Me.__BuildControl__control4(ctrl.Nodes)
            Me.__BuildControl__control52(ctrl.CollapseAnimation)
            Me.__BuildControl__control53(ctrl.ExpandAnimation)
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel3() As RadAjaxPanel
            Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.RadAjaxPanel3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel3"
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Dim treeView As RadTreeView
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                " & vbCrLf & "                                    "))
            treeView = Me.__BuildControlRadTreeView1()
            parser.AddParsedSubObject(treeView)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Save"))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Cancel"))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Global.System.Web.UI.WebControls.Image
            Dim ownRecord As Global.System.Web.UI.WebControls.Label
            Dim userLabel As Global.System.Web.UI.WebControls.Label
            Dim userSGValue As Global.System.Web.UI.WebControls.Label
            Dim rolesLabel As Global.System.Web.UI.WebControls.Label
            Dim rolesPanel As RadAjaxPanel
            Dim save As Global.System.Web.UI.WebControls.LinkButton
            Dim cancel As Global.System.Web.UI.WebControls.LinkButton
            Dim parser As Global.System.Web.UI.IParserAccessor
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 329, True))
            ownRecord = Me.__BuildControlOwnRecordLabel()
            parser.AddParsedSubObject(ownRecord)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(329, 258, True))
            userLabel = Me.__BuildControlLabel5()
            parser.AddParsedSubObject(userLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            userSGValue = Me.__BuildControlUserSGLabel()
            parser.AddParsedSubObject(userSGValue)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 150px; vertical-align: top"">"))
            rolesLabel = Me.__BuildControlLabel2()
            parser.AddParsedSubObject(rolesLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            <td>" & vbCrLf & "                                <div style=""width: 320px; height: 364px; padding-top: 5px; overflow-y: auto; border: 1px; border-style:solid; border-color: lightgray;"">" & vbCrLf & "                                "))
            rolesPanel = Me.__BuildControlRadAjaxPanel3()
            parser.AddParsedSubObject(rolesPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(587, 375, True))
            save = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(save)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
            cancel = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserID() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.UserID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserID"
            ctrl.Visible = False
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstName() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.FirstName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FirstName"
            ctrl.Visible = False
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurname() As Global.System.Web.UI.WebControls.TextBox
            Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
            Me.Surname = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Surname"
            ctrl.Visible = False
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim panel As RadAjaxPanel
            Dim userIDBox As Global.System.Web.UI.WebControls.TextBox
            Dim firstNameBox As Global.System.Web.UI.WebControls.TextBox
            Dim surnameBox As Global.System.Web.UI.WebControls.TextBox
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
            userIDBox = Me.__BuildControlUserID()
            parser.AddParsedSubObject(userIDBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            firstNameBox = Me.__BuildControlFirstName()
            parser.AddParsedSubObject(firstNameBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            surnameBox = Me.__BuildControlSurname()
            parser.AddParsedSubObject(surnameBox)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    "))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_securityadmins_edit_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As Global.System.Web.UI.HtmlControls.HtmlHead
            Dim form As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 551145403
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
