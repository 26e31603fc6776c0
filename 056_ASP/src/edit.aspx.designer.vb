Option Strict On
Option Explicit On

Namespace ASP
Public Class admin_securityadmins_edit_aspx
    Inherits Global.admin_securityadmins_edit

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/securityadmins/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/securityadmins/edit.aspx"
            dependencies(1) = "~/admin/securityadmins/edit.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim link As New Global.System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim literal As New Global.System.Web.UI.WebControls.Literal()
        litHead = literal
        literal.ID = "litHead"
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim parser As Global.System.Web.UI.IParserAccessor = codeBlock
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2432, True))
        Return codeBlock
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim head As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
        Dim title As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim literal As Global.System.Web.UI.WebControls.Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim parser As Global.System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        title = __BuildControl__control3()
        parser.AddParsedSubObject(title)
        literal = __BuildControllitHead()
        parser.AddParsedSubObject(literal)
        codeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        image.ImageUrl = "~/images/black-security-admins-16.png"
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOwnRecordLabel() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        OwnRecordLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "OwnRecordLabel"
        label.CssClass = "requiredField"
        label.Visible = False
        label.Text = "Please Note: You are not allowed to make changes to your own account, or a security group you are a member of - you will need to ask another Security Administrator to do this for you.<br /><br />"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Label5 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label5"
        label.Text = "User or Security Group :"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserSGLabel() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        UserSGLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "UserSGLabel"
        label.Text = ""
        label.Font.Bold = True
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim label As New Global.System.Web.UI.WebControls.Label()
        Label2 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label2"
        label.Text = "Roles :"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Domains"
        item.Value = "Role_ADDomains"
        item.ImageUrl = "~/images/black-active-directory-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Active Directory Domains"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Auditing"
        item.Value = "Role_Auditing"
        item.ImageUrl = "~/images/black-auditing-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Auditing & Auditing Graphs"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bad Passwords"
        item.Value = "Role_BadPasswords"
        item.ImageUrl = "~/images/black-bad-passwords-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Bad Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Templates"
        item.Value = "Role_EmailTemplates"
        item.ImageUrl = "~/images/black-email-templates-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Email Notification Groups & Email Templates"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Emergency Access"
        item.Value = "Role_EmergencyAccess"
        item.ImageUrl = "~/images/black-emergency-access-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Emergency Access"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Export All Passwords"
        item.Value = "Role_ExportPasswords"
        item.ImageUrl = "~/images/black-export-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Export All Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Licensing"
        item.Value = "Role_Licensing"
        item.ImageUrl = "~/images/black-licensing-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to License Information"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Generator"
        item.Value = "Role_PasswordGenerator"
        item.ImageUrl = "~/images/black-password-generators-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Password Generator Policies"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.Value = "Role_PasswordLists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Images and Account Types, Password Folders, Password Lists and Password List Templates"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Policy"
        item.Value = "Role_PasswordStrengthPolicy"
        item.ImageUrl = "~/images/black-strength-policies-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Password Strength Policies"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reporting"
        item.Value = "Role_Reporting"
        item.ImageUrl = "~/images/black-reporting-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Reporting"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Administrators"
        item.Value = "Role_SecurityAdministrators"
        item.ImageUrl = "~/images/black-security-admins-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Security Administrators"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Groups"
        item.Value = "Role_SecurityGroups"
        item.ImageUrl = "~/images/black-security-groups-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Security Groups"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "System Settings"
        item.Value = "Role_SystemSettings"
        item.ImageUrl = "~/images/black-system-settings-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Authorized Web Servers, Backups and Upgrades, Browser Extension Settings, Encryption Keys, Error Console, Password Resets, Host Types & Operating Systems, Menu Access, Privileged Account Credentials and System Settings"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadListBoxItem
        Dim item As New Global.Telerik.Web.UI.RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "User Accounts"
        item.Value = "Role_UserAccounts"
        item.ImageUrl = "~/images/black-user-accounts-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to User Accounts & User Account Policies"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.RadListBoxItemCollection)
        __ctrl.Add(__BuildControl__control5())
        __ctrl.Add(__BuildControl__control6())
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
        __ctrl.Add(__BuildControl__control9())
        __ctrl.Add(__BuildControl__control10())
        __ctrl.Add(__BuildControl__control11())
        __ctrl.Add(__BuildControl__control12())
        __ctrl.Add(__BuildControl__control13())
        __ctrl.Add(__BuildControl__control14())
        __ctrl.Add(__BuildControl__control15())
        __ctrl.Add(__BuildControl__control16())
        __ctrl.Add(__BuildControl__control17())
        __ctrl.Add(__BuildControl__control18())
        __ctrl.Add(__BuildControl__control19())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRolesListBox() As Global.Telerik.Web.UI.RadListBox
        Dim listBox As New Global.Telerik.Web.UI.RadListBox()
        RolesListBox = listBox
        listBox.ApplyStyleSheetSkin(Me)
        listBox.ID = "RolesListBox"
        listBox.CheckBoxes = True
        listBox.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        listBox.Skin = "Metro"
        listBox.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        listBox.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        listBox.OnClientMouseOver = "RoleMouseOver"
        listBox.OnClientMouseOut = "RoleMouseOut"
        __BuildControl__control4(listBox.Items)
        Return listBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Cancel"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2432, 329, True))
        parser.AddParsedSubObject(__BuildControlOwnRecordLabel())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2761, 258, True))
        parser.AddParsedSubObject(__BuildControlLabel5())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlUserSGLabel())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 150px; vertical-align: top"">"))
        parser.AddParsedSubObject(__BuildControlLabel2())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlRolesListBox())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3019, 331, True))
        parser.AddParsedSubObject(__BuildControlSaveButton())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlCancelButton())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserID() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        UserID = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "UserID"
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFirstName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        FirstName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FirstName"
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSurname() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Surname = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Surname"
        textBox.Visible = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim form As New Global.System.Web.UI.HtmlControls.HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As Global.System.Web.UI.IParserAccessor = form
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         "))
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlUserID())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlFirstName())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlSurname())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_securityadmins_edit_aspx)
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 646097450
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
