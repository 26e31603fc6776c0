Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExcessiveEvents() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ExcessiveEvents = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcessiveEvents"
        ctrl.MaxLength = 4
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExcessiveMinutes() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ExcessiveMinutes = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcessiveMinutes"
        ctrl.MaxLength = 4
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do Not Send To Any"
        ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        ctrl.Attributes("style") = "height: 10px !important;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        ctrl.Value = "AD"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.Value = "A"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
        ctrl.Value = "BP"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.Value = "ET"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Emergency Access"
        ctrl.ImageUrl = "~/images/black-emergency-access-16.png"
        ctrl.Value = "EA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Export All Passwords"
        ctrl.ImageUrl = "~/images/black-export-16.png"
        ctrl.Value = "EP"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Licensing"
        ctrl.ImageUrl = "~/images/black-licensing-16.png"
        ctrl.Value = "L"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Generator"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.Value = "PG"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        ctrl.Value = "PL"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength Policy"
        ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        ctrl.Value = "PS"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reporting"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.Value = "R"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Administrators"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.Value = "SA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Groups"
        ctrl.ImageUrl = "~/images/black-security-groups-16.png"
        ctrl.Value = "SG"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "System Settings"
        ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ctrl.Value = "SS"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Accounts"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.Value = "UA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control287(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl__control288 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control288 = Me.__BuildControl__control288()
        __ctrl.Add(__ctrl__control288)
        Dim __ctrl__control289 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control289 = Me.__BuildControl__control289()
        __ctrl.Add(__ctrl__control289)
        Dim __ctrl__control290 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control290 = Me.__BuildControl__control290()
        __ctrl.Add(__ctrl__control290)
        Dim __ctrl__control291 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control291 = Me.__BuildControl__control291()
        __ctrl.Add(__ctrl__control291)
        Dim __ctrl__control292 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control292 = Me.__BuildControl__control292()
        __ctrl.Add(__ctrl__control292)
        Dim __ctrl__control293 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control293 = Me.__BuildControl__control293()
        __ctrl.Add(__ctrl__control293)
        Dim __ctrl__control294 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control294 = Me.__BuildControl__control294()
        __ctrl.Add(__ctrl__control294)
        Dim __ctrl__control295 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control295 = Me.__BuildControl__control295()
        __ctrl.Add(__ctrl__control295)
        Dim __ctrl__control296 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control296 = Me.__BuildControl__control296()
        __ctrl.Add(__ctrl__control296)
        Dim __ctrl__control297 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control297 = Me.__BuildControl__control297()
        __ctrl.Add(__ctrl__control297)
        Dim __ctrl__control298 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control298 = Me.__BuildControl__control298()
        __ctrl.Add(__ctrl__control298)
        Dim __ctrl__control299 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control299 = Me.__BuildControl__control299()
        __ctrl.Add(__ctrl__control299)
        Dim __ctrl__control300 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control300 = Me.__BuildControl__control300()
        __ctrl.Add(__ctrl__control300)
        Dim __ctrl__control301 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control301 = Me.__BuildControl__control301()
        __ctrl.Add(__ctrl__control301)
        Dim __ctrl__control302 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control302 = Me.__BuildControl__control302()
        __ctrl.Add(__ctrl__control302)
        Dim __ctrl__control303 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control303 = Me.__BuildControl__control303()
        __ctrl.Add(__ctrl__control303)
        Dim __ctrl__control304 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control304 = Me.__BuildControl__control304()
        __ctrl.Add(__ctrl__control304)
        Dim __ctrl__control305 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control305 = Me.__BuildControl__control305()
        __ctrl.Add(__ctrl__control305)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.SendAccessRequestsToSecurityAdmins = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAccessRequestsToSecurityAdmins"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("style") = "padding-top: 10px;"
        Me.__BuildControl__control287(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control307() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control308() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        ctrl.Attributes("style") = "height: 10px !important;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        ctrl.Value = "AD"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.Value = "A"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
        ctrl.Value = "BP"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.Value = "ET"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Emergency Access"
        ctrl.ImageUrl = "~/images/black-emergency-access-16.png"
        ctrl.Value = "EA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Export All Passwords"
        ctrl.ImageUrl = "~/images/black-export-16.png"
        ctrl.Value = "EP"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Licensing"
        ctrl.ImageUrl = "~/images/black-licensing-16.png"
        ctrl.Value = "L"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Generator"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.Value = "PG"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        ctrl.Value = "PL"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control318() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength Policy"
        ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        ctrl.Value = "PS"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reporting"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.Value = "R"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Administrators"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.Value = "SA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Groups"
        ctrl.ImageUrl = "~/images/black-security-groups-16.png"
        ctrl.Value = "SG"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "System Settings"
        ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ctrl.Value = "SS"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Accounts"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.Value = "UA"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control306(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl__control307 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control307 = Me.__BuildControl__control307()
        __ctrl.Add(__ctrl__control307)
        Dim __ctrl__control308 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control308 = Me.__BuildControl__control308()
        __ctrl.Add(__ctrl__control308)
        Dim __ctrl__control309 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control309 = Me.__BuildControl__control309()
        __ctrl.Add(__ctrl__control309)
        Dim __ctrl__control310 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control310 = Me.__BuildControl__control310()
        __ctrl.Add(__ctrl__control310)
        Dim __ctrl__control311 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control311 = Me.__BuildControl__control311()
        __ctrl.Add(__ctrl__control311)
        Dim __ctrl__control312 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control312 = Me.__BuildControl__control312()
        __ctrl.Add(__ctrl__control312)
        Dim __ctrl__control313 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control313 = Me.__BuildControl__control313()
        __ctrl.Add(__ctrl__control313)
        Dim __ctrl__control314 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control314 = Me.__BuildControl__control314()
        __ctrl.Add(__ctrl__control314)
        Dim __ctrl__control315 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control315 = Me.__BuildControl__control315()
        __ctrl.Add(__ctrl__control315)
        Dim __ctrl__control316 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control316 = Me.__BuildControl__control316()
        __ctrl.Add(__ctrl__control316)
        Dim __ctrl__control317 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control317 = Me.__BuildControl__control317()
        __ctrl.Add(__ctrl__control317)
        Dim __ctrl__control318 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control318 = Me.__BuildControl__control318()
        __ctrl.Add(__ctrl__control318)
        Dim __ctrl__control319 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control319 = Me.__BuildControl__control319()
        __ctrl.Add(__ctrl__control319)
        Dim __ctrl__control320 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control320 = Me.__BuildControl__control320()
        __ctrl.Add(__ctrl__control320)
        Dim __ctrl__control321 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control321 = Me.__BuildControl__control321()
        __ctrl.Add(__ctrl__control321)
        Dim __ctrl__control322 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control322 = Me.__BuildControl__control322()
        __ctrl.Add(__ctrl__control322)
        Dim __ctrl__control323 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl__control323 = Me.__BuildControl__control323()
        __ctrl.Add(__ctrl__control323)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.SendAccessRequestsTo = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAccessRequestsTo"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("style") = "padding-top: 10px;"
        Me.__BuildControl__control306(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do Not Send Alerts"
        ctrl.ImageUrl = "~/images/black-thumbs-down-16.png"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        ctrl.Attributes("style") = "height: 10px !important;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        ctrl.Value = "AD"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.Value = "A"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
        ctrl.Value = "BP"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.Value = "ET"
        Return ctrl
    End Function
End Class
End Namespace
