Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control631(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control632()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control633()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        OverrideNewPrivatePasswordListSettings = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "OverrideNewPrivatePasswordListSettings"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control631(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control636() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control634(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control635()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control636()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoSelectLinkTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AutoSelectLinkTemplate = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AutoSelectLinkTemplate"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control634(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control639() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control637(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control638()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control639()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowUnlinkingTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AllowUnlinkingTemplate = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowUnlinkingTemplate"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control637(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control640(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control641()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control642()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddPrivatePasswordList() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AddPrivatePasswordList = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AddPrivatePasswordList"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(list, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control640(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrivatePasswordListTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        PrivatePasswordListTitle = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PrivatePasswordListTitle"
        textBox.MaxLength = 50
        Dim width As New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control643(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control644()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control645()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddSharedPasswordList() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AddSharedPasswordList = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AddSharedPasswordList"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(list, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control643(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSharedPasswordListTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SharedPasswordListTitle = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SharedPasswordListTitle"
        textBox.MaxLength = 50
        Dim width As New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control646(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control647()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control648()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAccountTypeLabel() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        ShowAccountTypeLabel = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowAccountTypeLabel"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control646(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "A"
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control649(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control650()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control651()
        items.Add(secondItem)
        Dim thirdItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control652()
        items.Add(thirdItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewPasswordListPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        NewPasswordListPermissions = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "NewPasswordListPermissions"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control649(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control653(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control654()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control655()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNestedPasswordLists() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        NestedPasswordLists = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "NestedPasswordLists"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control653(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control657() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control656(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control657()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control658()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowMultiplePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AllowMultiplePermissions = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowMultiplePermissions"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control656(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control659(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control660()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control661()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowViewPasswordListPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        AllowViewPasswordListPermissions = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AllowViewPasswordListPermissions"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control659(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control662(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim firstItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control663()
        items.Add(firstItem)
        Dim secondItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control664()
        items.Add(secondItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAPIToggleAdmins() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        ShowAPIToggleAdmins = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowAPIToggleAdmins"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control662(list.Items)
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCreateSharedPasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        CreateSharedPasswordListsInPasswordsHomeButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CreateSharedPasswordListsInPasswordsHomeButton"
        button.CssClass = "stLink2"
        button.Text = "Set Permissions"
        button.CausesValidation = False
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCreatePrivatePasswordListsInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        CreatePrivatePasswordListsInPasswordsHomeButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CreatePrivatePasswordListsInPasswordsHomeButton"
        button.CssClass = "stLink2"
        button.Text = "Set Permissions"
        button.CausesValidation = False
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Provide Admin Access"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.IsSeparator = True
        CType(item, Global.System.Web.UI.WebControls.WebControl).CssClass = "BaseColor"
        CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Domains"
        item.ImageUrl = "~/images/black-active-directory-16.png"
        item.Value = "AD"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Auditing"
        item.ImageUrl = "~/images/black-auditing-16.png"
        item.Value = "A"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Bad Passwords"
        item.ImageUrl = "~/images/black-bad-passwords-16.png"
        item.Value = "BP"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Email Templates"
        item.ImageUrl = "~/images/black-email-templates-16.png"
        item.Value = "ET"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Emergency Access"
        item.ImageUrl = "~/images/black-emergency-access-16.png"
        item.Value = "EA"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Export All Passwords"
        item.ImageUrl = "~/images/black-export-16.png"
        item.Value = "EP"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Licensing"
        item.ImageUrl = "~/images/black-licensing-16.png"
        item.Value = "L"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Password Generator"
        item.ImageUrl = "~/images/black-password-generators-16.png"
        item.Value = "PG"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Policy"
        item.ImageUrl = "~/images/black-strength-policies-16.png"
        item.Value = "PS"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Reporting"
        item.ImageUrl = "~/images/black-reporting-16.png"
        item.Value = "R"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control680() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        item.Text = "Security Administrators"
        item.ImageUrl = "~/images/black-security-admins-16.png"
        item.Value = "SA"
        Return item
    End Function

End Class
End Namespace
