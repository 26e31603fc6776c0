Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        ctrl.Value = "AD"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.Value = "A"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
        ctrl.Value = "BP"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.Value = "ET"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Emergency Access"
        ctrl.ImageUrl = "~/images/black-emergency-access-16.png"
        ctrl.Value = "EA"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Export All Passwords"
        ctrl.ImageUrl = "~/images/black-export-16.png"
        ctrl.Value = "EP"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control364() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Licensing"
        ctrl.ImageUrl = "~/images/black-licensing-16.png"
        ctrl.Value = "L"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Generator"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.Value = "PG"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control366() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        ctrl.Value = "PL"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control367() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength Policy"
        ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        ctrl.Value = "PS"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control368() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reporting"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.Value = "R"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Administrators"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.Value = "SA"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control370() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Groups"
        ctrl.ImageUrl = "~/images/black-security-groups-16.png"
        ctrl.Value = "SG"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control371() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "System Settings"
        ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ctrl.Value = "SS"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control372() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Accounts"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.Value = "UA"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control355(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Telerik.Web.UI.RadComboBoxItem
        item = Me.__BuildControl__control356()
        __ctrl.Add(item)
        item = Me.__BuildControl__control357()
        __ctrl.Add(item)
        item = Me.__BuildControl__control358()
        __ctrl.Add(item)
        item = Me.__BuildControl__control359()
        __ctrl.Add(item)
        item = Me.__BuildControl__control360()
        __ctrl.Add(item)
        item = Me.__BuildControl__control361()
        __ctrl.Add(item)
        item = Me.__BuildControl__control362()
        __ctrl.Add(item)
        item = Me.__BuildControl__control363()
        __ctrl.Add(item)
        item = Me.__BuildControl__control364()
        __ctrl.Add(item)
        item = Me.__BuildControl__control365()
        __ctrl.Add(item)
        item = Me.__BuildControl__control366()
        __ctrl.Add(item)
        item = Me.__BuildControl__control367()
        __ctrl.Add(item)
        item = Me.__BuildControl__control368()
        __ctrl.Add(item)
        item = Me.__BuildControl__control369()
        __ctrl.Add(item)
        item = Me.__BuildControl__control370()
        __ctrl.Add(item)
        item = Me.__BuildControl__control371()
        __ctrl.Add(item)
        item = Me.__BuildControl__control372()
        __ctrl.Add(item)
    End Sub
    
    '''<summary>
    '''SendHAAccessEmail control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSendHAAccessEmail() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.SendHAAccessEmail = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendHAAccessEmail"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(225, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control355(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''HighAvailabilityPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHighAvailabilityPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.HighAvailabilityPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HighAvailabilityPage"
        Dim parser As System.Web.UI.IParserAccessor
        parser = CType(ctrl,System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60308, 375, True))
        Dim CheckForImages As Global.System.Web.UI.WebControls.TextBox
        CheckForImages = Me.__BuildControlHACheckForImages()
        parser.AddParsedSubObject(CheckForImages)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60683, 287, True))
        Dim SendHAAccessEmail As Global.Telerik.Web.UI.RadComboBox
        SendHAAccessEmail = Me.__BuildControlSendHAAccessEmail()
        parser.AddParsedSubObject(SendHAAccessEmail)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control374() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Show All Hosts"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control375() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "Make The User Search"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control373(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control374()
        __ctrl.Add(item)
        item = Me.__BuildControl__control375()
        __ctrl.Add(item)
    End Sub
    
    '''<summary>
    '''ShowAllHostsHomeScreen control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowAllHostsHomeScreen() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowAllHostsHomeScreen = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAllHostsHomeScreen"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control373(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control377() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Show All Hosts"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control378() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "Make The User Search"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control376(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control377()
        __ctrl.Add(item)
        item = Me.__BuildControl__control378()
        __ctrl.Add(item)
    End Sub
    
    '''<summary>
    '''ShowAllHostsLauncherScreen control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowAllHostsLauncherScreen() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowAllHostsLauncherScreen = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAllHostsLauncherScreen"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control376(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''HostPermissionsButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHostPermissionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.HostPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostPermissionsButton"
        ctrl.CssClass = "stLink2"
        ctrl.Text = "Host Permissions"
        ctrl.CausesValidation = False
        Return ctrl
    End Function
    
    '''<summary>
    '''ManagedHostOfflineDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlManagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.ManagedHostOfflineDays = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ManagedHostOfflineDays"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control380() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "0"
        ctrl.Selected = True
        ctrl.Text = "Do Nothing"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control381() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Text = "Set the Host to Unmanaged"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control382() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "2"
        ctrl.Text = "Delete the Host"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control379(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control380()
        __ctrl.Add(item)
        item = Me.__BuildControl__control381()
        __ctrl.Add(item)
        item = Me.__BuildControl__control382()
        __ctrl.Add(item)
    End Sub
    
    '''<summary>
    '''ManagedHostOfflineProcess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlManagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ManagedHostOfflineProcess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ManagedHostOfflineProcess"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control379(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''UnmanagedHostOfflineDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUnmanagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.UnmanagedHostOfflineDays = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnmanagedHostOfflineDays"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control384() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "0"
        ctrl.Selected = True
        ctrl.Text = "Do Nothing"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control385() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Text = "Delete the Host"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control383(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item As System.Web.UI.WebControls.ListItem
        item = Me.__BuildControl__control384()
        __ctrl.Add(item)
        item = Me.__BuildControl__control385()
        __ctrl.Add(item)
    End Sub
    
    '''<summary>
    '''UnmanagedHostOfflineProcess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUnmanagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UnmanagedHostOfflineProcess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UnmanagedHostOfflineProcess"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.CausesValidation = False
        ctrl.AutoPostBack = True
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control383(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''PingPacketSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPingPacketSize() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.PingPacketSize = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PingPacketSize"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''HBPingRequests control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHBPingRequests() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HBPingRequests = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HBPingRequests"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''HBPingTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHBPingTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HBPingTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HBPingTimeout"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''HBOpenPortTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHBOpenPortTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HBOpenPortTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HBOpenPortTimeout"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = False
        Return ctrl
    End Function
    
    '''<summary>
    '''OpenTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlOpenTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.OpenTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OpenTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function
    
    '''<summary>
    '''OperationTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlOperationTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.OperationTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OperationTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function
    
End Class
End Namespace
