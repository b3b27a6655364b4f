<%@ Page Language="VB" AutoEventWireup="false" CodeFile="edit.aspx.vb" Inherits="admin_securityadmins_edit" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-8000.min.js"></script>
    <title></title><asp:Literal ID="litHead" runat="server" /><telerik:radcodeblock runat="server" ID="RadCodeBlock2">
   <script type="text/javascript">
      
   </script>
   </telerik:radcodeblock></head>
<body>
    <form id="form1" runat="server">
         <telerik:radscriptmanager runat="server" ID="RadScriptManager1" AsyncPostBackTimeout="3600" />
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:radajaxpanel runat="server" ID="MainPanel" Width="100%" Height="100%" cssclass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:image runat="server" id="Image2" imageurl="~/images/black-security-admins-16.png" ImageAlign="Baseline" /> Edit Security Administrator - <asp:label runat="server" id="OwnRecordLabel" cssclass="requiredField" visible="False" text="Please Note: You are not allowed to make changes to your own account, or a security group you are a member of - you will need to ask another Security Administrator to do this for you.<br /><br />" /></div>
                                    
                    <table style="width: 500px; vertical-align: top; border-spacing: 5px;">
                        <tr>
                            <td style="width: 150px; vertical-align: top">
                                <asp:Label ID="Label5" runat="server" Text="User or Security Group :"></asp:Label></td>
                            <td style="height: 25px;"><asp:Label ID="UserSGLabel" runat="server" Text="" Font-Bold="true"></asp:Label></td>
                        </tr>
                        <tr>
                            <td style="width: 150px; vertical-align: top"><asp:Label ID="Label2" runat="server" Text="Roles :"></asp:Label></td>
                            <td>
                                <div style="width: 320px; height: 364px; padding-top: 5px; overflow-y: auto; border: 1px; border-style:solid; border-color: lightgray;">
                                <telerik:radajaxpanel runat="server" ID="RadAjaxPanel3" style="padding-top: 5px;"> 
                                
                                    <telerik:RadTreeView ID="RadTreeView1" Runat="server" Skin="Metro" Font-Names="'Segoe UI',Tahoma,arial,sans-serif" Font-Size="13px" causesvalidation="false" CheckChildNodes="true" CheckBoxes="true" MultipleSelect="False">
                                        <Nodes>
                                            <telerik:RadTreeNode Text="Passwordstate Administration" Value="1" Expanded="True" ImageUrl="~/images/black-system-settings-16.png">
                                                <Nodes>
                                                    <telerik:RadTreeNode Text="Account Discovery" Value="PS Account Discovery" ImageUrl="~/images/black-discover-hosts-16.png" />
                                                    <telerik:RadTreeNode Text="Active Directory Domains" Value="PS Active Directory Domains" ImageUrl="~/images/black-active-directory-16.png" />
                                                    <telerik:RadTreeNode Text="Auditing" Value="PS Auditing" ImageUrl="~/images/black-auditing-16.png" />
                                                    <telerik:RadTreeNode Text="Auditing Graphs" Value="PS Auditing Graphs" ImageUrl="~/images/black-reporting-16.png" />
                                                    <telerik:RadTreeNode Text="Authorized Web Servers" Value="PS Authorized Web Servers" ImageUrl="~/images/black-web-servers-16.png" />
                                                    <telerik:RadTreeNode Text="Backups and Upgrades" Value="PS Backups and Upgrades" ImageUrl="~/images/black-backups-16.png" />
                                                    <telerik:RadTreeNode Text="Bad Passwords" Value="PS Bad Passwords" ImageUrl="~/images/black-bad-passwords-16.png" />
                                                    <telerik:RadTreeNode Text="Browser Extension Settings" Value="PS Browser Extension Settings" ImageUrl="~/images/black-internet-16.png" />
                                                    <telerik:RadTreeNode Text="Email Notification Groups" Value="PS Email Notification Groups" ImageUrl="~/images/black-notification-groups-16.png" />
                                                    <telerik:RadTreeNode Text="Email Templates" Value="PS Email Templates" ImageUrl="~/images/black-email-templates-16.png" />
                                                    <telerik:RadTreeNode Text="Emergency Access" Value="PS Emergency Access" ImageUrl="~/images/black-emergency-access-16.png" />
                                                    <telerik:RadTreeNode Text="Encryption Keys" Value="PS Encryption Keys" ImageUrl="~/images/black-credentials-16.png" />
                                                    <telerik:RadTreeNode Text="Error Console" Value="PS Error Console" ImageUrl="~/images/black-warning-16.png" />
                                                    <telerik:RadTreeNode Text="Export All Passwords" Value="PS Export All Passwords" ImageUrl="~/images/black-export-16.png" />
                                                    <telerik:RadTreeNode Text="Feature Access" Value="PS Menu Access" ImageUrl="~/images/black-feature-access-16.png" />
                                                    <telerik:RadTreeNode Text="Host Types & Operating Systems" Value="PS Host Types & Operating Systems" ImageUrl="~/images/black-hosts-os-16.png" />
                                                    <telerik:RadTreeNode Text="Images and Account Types" Value="PS Images and Account Types" ImageUrl="~/images/black-custom-images-16.png" />
                                                    <telerik:RadTreeNode Text="License Information" Value="PS License Information" ImageUrl="~/images/black-licensing-16.png" />
                                                    <telerik:RadTreeNode Text="Password Folders" Value="PS Password Folders" ImageUrl="~/images/black-password-folders-16.png"/>
                                                    <telerik:RadTreeNode Text="Password Generator Policies" Value="PS Password Generator Policies" ImageUrl="~/images/black-password-generators-16.png"/>
                                                    <telerik:RadTreeNode Text="Password Lists" Value="PS Password Lists" ImageUrl="~/images/black-password-lists-16.png"/>
                                                    <telerik:RadTreeNode Text="Password List Templates" Value="PS Password List Templates" ImageUrl="~/images/black-password-list-templates-16.png" />
                                                    <telerik:RadTreeNode Text="Password Strength Policies" Value="PS Password Strength Policies" ImageUrl="~/images/black-strength-policies-16.png" />
                                                    <telerik:RadTreeNode Text="Privileged Account Credentials" Value="PS Privileged Account Credentials" ImageUrl="~/images/black-privileged-accounts-16.png" />
                                                    <telerik:RadTreeNode Text="PowerShell Scripts" Value="PS PowerShell Scripts" ImageUrl="~/images/black-powershell-16.png" />
                                                    <telerik:RadTreeNode Text="Reporting" Value="PS Reporting" ImageUrl="~/images/black-reporting-16.png" />
                                                    <telerik:RadTreeNode Text="Security Administrators" Value="PS Security Administrators" ImageUrl="~/images/black-security-admins-16.png" />
                                                    <telerik:RadTreeNode Text="Security Groups" Value="PS Security Groups" ImageUrl="~/images/black-security-groups-16.png" />
                                                    <telerik:RadTreeNode Text="System Settings" Value="PS System Settings" ImageUrl="~/images/black-system-settings-16.png" />
                                                    <telerik:RadTreeNode Text="User Accounts" Value="PS User Accounts" ImageUrl="~/images/black-user-accounts-16.png" />
                                                    <telerik:RadTreeNode Text="User Account Policies" Value="PS User Account Policies" ImageUrl="~/images/black-user-account-policies-16.png" />
                                            </Nodes>
                                            </telerik:RadTreeNode>
                                            <telerik:RadTreeNode Text="Remote Site Administration" Value="2" Expanded="True" ImageUrl="~/images/black-system-settings-16.png">
                                                <Nodes>
                                                    <telerik:RadTreeNode Text="Site Locations" Value="RS Site Locations" ImageUrl="~/images/black-building-16.png"/>
                                                </Nodes>
                                            </telerik:RadTreeNode>
                                            <telerik:RadTreeNode Text="Password Reset Portal Administration" Value="3" Expanded="True" ImageUrl="~/images/black-system-settings-16.png">
                                                <Nodes>
                                                    <telerik:RadTreeNode Text="Active Directory Domains" Value="PR Active Directory Domains" ImageUrl="~/images/black-active-directory-16.png" />
                                                    <telerik:RadTreeNode Text="Auditing" Value="PR Auditing" ImageUrl="~/images/black-auditing-16.png" />
                                                    <telerik:RadTreeNode Text="Auditing Graphs" Value="PR Auditing Graphs" ImageUrl="~/images/black-reporting-16.png" />
                                                    <telerik:RadTreeNode Text="Privileged Account Credentials" Value="PR Privileged Account Credentials" ImageUrl="~/images/black-privileged-accounts-16.png" />
                                                    <telerik:RadTreeNode Text="Reporting" Value="PR Reporting" ImageUrl="~/images/black-reporting-16.png" />
                                                    <telerik:RadTreeNode Text="Security Groups" Value="PR Security Groups" ImageUrl="~/images/black-security-groups-16.png" />
                                                    <telerik:RadTreeNode Text="System Settings" Value="PR System Settings" ImageUrl="~/images/black-system-settings-16.png" />
                                                    <telerik:RadTreeNode Text="User Account Management" Value="PR User Account Management" ImageUrl="~/images/black-user-accounts-16.png" />
                                                    <telerik:RadTreeNode Text="Verification Policies" Value="PR Verification Policies" ImageUrl="~/images/black-user-account-policies-16.png" />
                                                </Nodes>
                                            </telerik:RadTreeNode>
                                        </Nodes>
                                        <CollapseAnimation Type="OutQuint" Duration="100" />
                                        <ExpandAnimation Duration="100" />
                                    </telerik:RadTreeView>
                                            </telerik:radajaxpanel></div>
                                    <asp:LinkButton ID="SaveButton" CssClass="stLink2" runat="server">Save</asp:LinkButton>
                    <asp:LinkButton ID="CancelButton" CssClass="stLink2" runat="server" causesvalidation="false">Cancel</asp:LinkButton>
                </td></tr>
                </table>
                </td>
            </tr>
        </table>
        </div>
            </div>
        </telerik:radajaxpanel>
        </div>
         <!-- Beginning Hidden Fields -->
        <asp:textbox runat="server" id="UserID" visible="False" />
        <asp:TextBox runat="server" ID="FirstName" visible="false" />
        <asp:TextBox runat="server" ID="Surname" visible="false" />
    <!-- End Hidden Fields -->
    </form>
</body>
</html>
