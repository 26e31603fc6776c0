Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP

    Public Class admin_securityadmins_add_aspx
        Inherits Global.admin_securityadmins_add

        Private Shared isInitialized As Boolean
        Private Shared stringResourcePointer As Object
        Private Shared wrappedFileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/securityadmins/add.aspx"
            If Not isInitialized Then
                stringResourcePointer = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securityadmins/add.aspx"
                dependencies(1) = "~/admin/securityadmins/add.aspx.vb"
                wrappedFileDependencies = GetWrappedFileDependencies(dependencies)
                isInitialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLitHead() As Literal
            Dim ctrl As New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock2))
            Return ctrl
        End Function

        Private Sub RenderRadCodeBlock2(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(writer, 0, 1138, True)
            writer.Write(SearchResultsListBox.ClientID)
            writer.Write(""");" & vbCrLf & "            listBox2 = $find(""")
            writer.Write(NewMembersListBox.ClientID)
            Me.WriteUTF8ResourceString(writer, 1138, 3622, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<style type=""text/css"">" & vbCrLf & ".loadingImage" & vbCrLf & "{" & vbCrLf & "    float: left;" & vbCrLf & "    padding-top: 5px;" & vbCrLf & "    padding-left: 5px;" & vbCrLf & "}" & vbCrLf & ".style1" & vbCrLf & "    {" & vbCrLf & "        height: 25px;" & vbCrLf & "        width: 25px;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf))
            parser.AddParsedSubObject(BuildStylesheetLink())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
            parser.AddParsedSubObject(BuildTitle())
            parser.AddParsedSubObject(BuildLitHead())
            parser.AddParsedSubObject(BuildRadCodeBlock2())
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchButtonMainPanelUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MainPanel"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildSearchButtonUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildSearchButtonMainPanelUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildSearchButtonAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SearchButton"
            BuildSearchButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAddUserButtonSearchResultsUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SearchResultsListBox"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAddUserButtonNewMembersUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "NewMembersListBox"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAddUserButtonSelfUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AddUserButton"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAddUserButtonUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildAddUserButtonSearchResultsUpdate())
            updatedControls.Add(BuildAddUserButtonNewMembersUpdate())
            updatedControls.Add(BuildAddUserButtonSelfUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildAddUserButtonAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "AddUserButton"
            BuildAddUserButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchResultsAddUserButtonUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "AddUserButton"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildSearchResultsUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildSearchResultsAddUserButtonUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildSearchResultsAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SearchResultsListBox"
            BuildSearchResultsUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRemoveUserButtonMainPanelUpdate() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MainPanel"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildRemoveUserButtonUpdatedControls(ByVal updatedControls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildRemoveUserButtonMainPanelUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRemoveUserButtonAjaxSetting() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RemoveUserButton"
            BuildRemoveUserButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
            settings.Add(BuildSearchButtonAjaxSetting())
            settings.Add(BuildAddUserButtonAjaxSetting())
            settings.Add(BuildSearchResultsAjaxSetting())
            settings.Add(BuildRemoveUserButtonAjaxSetting())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            BuildAjaxSettings(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-security-admins-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                To add new Security Administrators, simply search and select the required Users or Security Groups, and set appropriate Roles as required.<br /><br />" & vbCrLf & "                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLabel9() As Label
            Dim ctrl As New Label()
            Label9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label9"
            ctrl.Text = "Search :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchTextBox() As TextBox
            Dim ctrl As New TextBox()
            SearchTextBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchTextBox"
            ctrl.Width = New Unit(218.0, UnitType.Pixel)
            ctrl.MaxLength = 50
            ctrl.Text = "*"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchButton() As ImageButton
            Dim ctrl As New ImageButton()
            SearchButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButton"
            ctrl.ImageUrl = "/images/search.gif"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "showLoadingPanel(this);"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserSearchItem() As ListItem
            Dim item As New ListItem()
            item.Selected = True
            item.Value = "User"
            item.Text = "User"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSecurityGroupSearchItem() As ListItem
            Dim item As New ListItem()
            item.Value = "Security Group"
            item.Text = "Security Group"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildSearchForItems(ByVal items As ListItemCollection)
            items.Add(BuildUserSearchItem())
            items.Add(BuildSecurityGroupSearchItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildSearchForRadioButton() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            SearchForRadioButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchForRadioButton"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = True
            BuildSearchForItems(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildVertSpacingImage1() As Image
            Dim ctrl As New Image()
            VertSpacingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "VertSpacingImage1"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(0.0, UnitType.Pixel)
            ctrl.Height = New Unit(16.0, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildViewDetailsButton() As ImageButton
            Dim ctrl As New ImageButton()
            ViewDetailsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewDetailsButton"
            ctrl.ImageUrl = "~/images/grey-view-members-16.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.AlternateText = "Click to view membership of the selected Security Group"
            ctrl.Width = New Unit(16.0, UnitType.Pixel)
            ctrl.Height = New Unit(16.0, UnitType.Pixel)
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "viewSecurityGroupMembership();"
            ctrl.Enabled = False
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 195px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchResultsListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            SearchResultsListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchResultsListBox"
            ctrl.Height = New Unit(369.0, UnitType.Pixel)
            ctrl.Width = New Unit(300.0, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            ctrl.Width = New Unit(200.0, UnitType.Pixel)
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                 "))
            parser.AddParsedSubObject(BuildSearchResultsListBox())
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAddUserButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            AddUserButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AddUserButton"
            ctrl.Skin = "Metro"
            ctrl.Text = ">>"
            ctrl.Enabled = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRemoveUserButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            RemoveUserButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoveUserButton"
            ctrl.Skin = "Metro"
            ctrl.Text = "<<"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNewMembersListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            NewMembersListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NewMembersListBox"
            ctrl.Height = New Unit(369.0, UnitType.Pixel)
            ctrl.Width = New Unit(300.0, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxPanel2() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel2"
            ctrl.Width = New Unit(200.0, UnitType.Pixel)
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                        "))
            parser.AddParsedSubObject(BuildNewMembersListBox())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildADDomainsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Active Directory Domains"
            item.Value = "Role_ADDomains"
            item.ImageUrl = "~/images/black-active-directory-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Active Directory Domains"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAuditingRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Auditing"
            item.Value = "Role_Auditing"
            item.ImageUrl = "~/images/black-auditing-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Auditing & Auditing Graphs"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildBadPasswordsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Bad Passwords"
            item.Value = "Role_BadPasswords"
            item.ImageUrl = "~/images/black-bad-passwords-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Bad Passwords"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildEmailTemplatesRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Email Templates"
            item.Value = "Role_EmailTemplates"
            item.ImageUrl = "~/images/black-email-templates-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Email Notification Groups & Email Templates"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildEmergencyAccessRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Emergency Access"
            item.Value = "Role_EmergencyAccess"
            item.ImageUrl = "~/images/black-emergency-access-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Emergency Access"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildExportPasswordsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Export All Passwords"
            item.Value = "Role_ExportPasswords"
            item.ImageUrl = "~/images/black-export-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Export All Passwords"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLicensingRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Licensing"
            item.Value = "Role_Licensing"
            item.ImageUrl = "~/images/black-licensing-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to License Information"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordGeneratorRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Generator"
            item.Value = "Role_PasswordGenerator"
            item.ImageUrl = "~/images/black-password-generators-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Password Generator Policies"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordListsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Lists"
            item.Value = "Role_PasswordLists"
            item.ImageUrl = "~/images/black-password-lists-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Images and Account Types, Password Folders, Password Lists and Password List Templates"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordStrengthPolicyRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Strength Policy"
            item.Value = "Role_PasswordStrengthPolicy"
            item.ImageUrl = "~/images/black-strength-policies-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Password Strength Policies"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildReportingRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Reporting"
            item.Value = "Role_Reporting"
            item.ImageUrl = "~/images/black-reporting-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Reporting"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSecurityAdministratorsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Security Administrators"
            item.Value = "Role_SecurityAdministrators"
            item.ImageUrl = "~/images/black-security-admins-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Security Administrators"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSecurityGroupsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Security Groups"
            item.Value = "Role_SecurityGroups"
            item.ImageUrl = "~/images/black-security-groups-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Security Groups"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSystemSettingsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "System Settings"
            item.Value = "Role_SystemSettings"
            item.ImageUrl = "~/images/black-system-settings-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to Authorized Web Servers, Backups and Upgrades, Browser Extension Settings, Encryption Keys, Error Console, Password Resets, Host Types & Operating Systems, Menu Access, Privileged Account Credentials and System Settings"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserAccountsRoleItem() As Telerik.Web.UI.RadListBoxItem
            Dim item As New Telerik.Web.UI.RadListBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "User Accounts"
            item.Value = "Role_UserAccounts"
            item.ImageUrl = "~/images/black-user-accounts-16.png"
            item.Checked = True
            item.ToolTip = "Provides access to User Accounts & User Account Policies"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildRoleItems(ByVal items As Telerik.Web.UI.RadListBoxItemCollection)
            items.Add(BuildADDomainsRoleItem())
            items.Add(BuildAuditingRoleItem())
            items.Add(BuildBadPasswordsRoleItem())
            items.Add(BuildEmailTemplatesRoleItem())
            items.Add(BuildEmergencyAccessRoleItem())
            items.Add(BuildExportPasswordsRoleItem())
            items.Add(BuildLicensingRoleItem())
            items.Add(BuildPasswordGeneratorRoleItem())
            items.Add(BuildPasswordListsRoleItem())
            items.Add(BuildPasswordStrengthPolicyRoleItem())
            items.Add(BuildReportingRoleItem())
            items.Add(BuildSecurityAdministratorsRoleItem())
            items.Add(BuildSecurityGroupsRoleItem())
            items.Add(BuildSystemSettingsRoleItem())
            items.Add(BuildUserAccountsRoleItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRolesListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            RolesListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RolesListBox"
            ctrl.CheckBoxes = True
            ctrl.Width = New Unit(220.0, UnitType.Pixel)
            ctrl.Height = New Unit(365.0, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0, UnitType.Pixel)
            ctrl.OnClientMouseOver = "RoleMouseOver"
            ctrl.OnClientMouseOut = "RoleMouseOut"
            BuildRoleItems(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxPanel3() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel3"
            ctrl.Width = New Unit(220.0, UnitType.Pixel)
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                "))
            parser.AddParsedSubObject(BuildRolesListBox())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStatusLabel() As Label
            Dim ctrl As New Label()
            StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Status: "
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLoadingImage1() As Image
            Dim ctrl As New Image()
            loadingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage1"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            RadAjaxLoadingPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel1"
            ctrl.Width = New Unit(220.0, UnitType.Pixel)
            ctrl.Height = New Unit(300.0, UnitType.Pixel)
            Dim image As Image = BuildLoadingImage1()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(image)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLoadingImage2() As Image
            Dim ctrl As New Image()
            loadingImage2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage2"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            RadAjaxLoadingPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel2"
            ctrl.Width = New Unit(220.0, UnitType.Pixel)
            ctrl.Height = New Unit(300.0, UnitType.Pixel)
            Dim image As Image = BuildLoadingImage2()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(image)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            parser.AddParsedSubObject(BuildImage2())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Add New Security Administrator</div> " & vbCrLf & "    <div class=""line"" style=""width: 300px;""></div>  " & vbCrLf & vbCrLf & "       <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; height: 100%;"">" & vbCrLf & "             <tr>" & vbCrLf & "                <td>" & vbCrLf & "                "))
            parser.AddParsedSubObject(BuildRadCodeBlock1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4760, 349, True))
            parser.AddParsedSubObject(BuildLabel9())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                        <td>"))
            parser.AddParsedSubObject(BuildSearchTextBox())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td>&nbsp;"))
            parser.AddParsedSubObject(BuildSearchButton())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                        <td style=""width: 75px;"" valign=""middle"">Search For :</td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildSearchForRadioButton())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5109, 369, True))
            parser.AddParsedSubObject(BuildVertSpacingImage1())
            parser.AddParsedSubObject(BuildViewDetailsButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildRadAjaxPanel1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5478, 768, True))
            parser.AddParsedSubObject(BuildAddUserButton())
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                        "))
            parser.AddParsedSubObject(BuildRemoveUserButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                     </div>" & vbCrLf & "                                </td>" & vbCrLf & "                                <td>&nbsp;</td>" & vbCrLf & "                                <td style=""width: 300px; vertical-align: top;"">" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(BuildRadAjaxPanel2())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6246, 343, True))
            parser.AddParsedSubObject(BuildRadAjaxPanel3())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6589, 291, True))
            parser.AddParsedSubObject(BuildStatusLabel())
            parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & "                   <td><div style=""text-align: right"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildSaveButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildCancelButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                       </td>" & vbCrLf & "                   </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td></tr>" & vbCrLf & "        </table>" & vbCrLf & "          "))
            parser.AddParsedSubObject(BuildRadAjaxLoadingPanel1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "          "))
            parser.AddParsedSubObject(BuildRadAjaxLoadingPanel2())
            parser.AddParsedSubObject(New LiteralControl("      " & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "      "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(BuildRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(BuildRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            parser.AddParsedSubObject(BuildMainPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(ByVal page As admin_securityadmins_add_aspx)
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(BuildHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(BuildForm1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(stringResourcePointer, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(wrappedFileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1537550374
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
