Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control681() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Security Groups"
        __ctrl.ImageUrl = "~/images/black-security-groups-16.png"
        __ctrl.Value = "SG"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control682() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "System Settings"
        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        __ctrl.Value = "SS"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control683() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Accounts"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.Value = "UA"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control665(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control666()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control667()
        __ctrl.Add(__item2)
        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control668()
        __ctrl.Add(__item3)
        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control669()
        __ctrl.Add(__item4)
        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control670()
        __ctrl.Add(__item5)
        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control671()
        __ctrl.Add(__item6)
        Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control672()
        __ctrl.Add(__item7)
        Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control673()
        __ctrl.Add(__item8)
        Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control674()
        __ctrl.Add(__item9)
        Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control675()
        __ctrl.Add(__item10)
        Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control676()
        __ctrl.Add(__item11)
        Dim __item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control677()
        __ctrl.Add(__item12)
        Dim __item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control678()
        __ctrl.Add(__item13)
        Dim __item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control679()
        __ctrl.Add(__item14)
        Dim __item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control680()
        __ctrl.Add(__item15)
        Dim __item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control681()
        __ctrl.Add(__item16)
        Dim __item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control682()
        __ctrl.Add(__item17)
        Dim __item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control683()
        __ctrl.Add(__item18)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAutoListAdminAccess() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.AutoListAdminAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoListAdminAccess"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control665(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control685() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "All Security Administrators"
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control686() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control687() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Active Directory Domains"
        __ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        __ctrl.Value = "AD"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control688() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Auditing"
        __ctrl.ImageUrl = "~/images/black-auditing-16.png"
        __ctrl.Value = "A"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control689() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Bad Passwords"
        __ctrl.ImageUrl = "~/images/black-bad-passwords-16.png"
        __ctrl.Value = "BP"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control690() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Templates"
        __ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        __ctrl.Value = "ET"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control691() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Emergency Access"
        __ctrl.ImageUrl = "~/images/black-emergency-access-16.png"
        __ctrl.Value = "EA"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control692() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Export All Passwords"
        __ctrl.ImageUrl = "~/images/black-export-16.png"
        __ctrl.Value = "EP"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control693() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Licensing"
        __ctrl.ImageUrl = "~/images/black-licensing-16.png"
        __ctrl.Value = "L"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control694() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Generator"
        __ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        __ctrl.Value = "PG"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control695() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Lists"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.Value = "PL"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control696() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Strength Policy"
        __ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        __ctrl.Value = "PS"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control697() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reporting"
        __ctrl.ImageUrl = "~/images/black-reporting-16.png"
        __ctrl.Value = "R"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control698() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Security Administrators"
        __ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        __ctrl.Value = "SA"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control699() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Security Groups"
        __ctrl.ImageUrl = "~/images/black-security-groups-16.png"
        __ctrl.Value = "SG"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control700() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "System Settings"
        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        __ctrl.Value = "SS"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control701() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Accounts"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.Value = "UA"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control684(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control685()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control686()
        __ctrl.Add(__item2)
        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control687()
        __ctrl.Add(__item3)
        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control688()
        __ctrl.Add(__item4)
        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control689()
        __ctrl.Add(__item5)
        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control690()
        __ctrl.Add(__item6)
        Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control691()
        __ctrl.Add(__item7)
        Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control692()
        __ctrl.Add(__item8)
        Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control693()
        __ctrl.Add(__item9)
        Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control694()
        __ctrl.Add(__item10)
        Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control695()
        __ctrl.Add(__item11)
        Dim __item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control696()
        __ctrl.Add(__item12)
        Dim __item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control697()
        __ctrl.Add(__item13)
        Dim __item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control698()
        __ctrl.Add(__item14)
        Dim __item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control699()
        __ctrl.Add(__item15)
        Dim __item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control700()
        __ctrl.Add(__item16)
        Dim __item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control701()
        __ctrl.Add(__item17)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDeletedPasswordListAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.DeletedPasswordListAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DeletedPasswordListAlert"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control684(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDragNDropButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.DragNDropButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DragNDropButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Drag-N-Drop Permissions"
        __ctrl.CausesValidation = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordListOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListOptionsPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66477, 354, True))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlExportPrivatePasswordLists()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        "))
        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlExportSharedPasswordLists()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCodePage()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & vbCrLf & "                        "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.CheckBoxList = Me.__BuildControlModifyPermission()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66831, 345, True))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAddCreatorToTemplatePermissions()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67176, 387, True))
        Dim __ctrl6 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlPreventSecAdminPLPermissions()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;" & vbCrLf & "                        "))
        Dim __ctrl7 As Global.System.Web.UI.WebControls.CheckBoxList = Me.__BuildControlCopyTemplateFields()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;" & vbCrLf & "                         "))
        Dim __ctrl8 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowImageChangeLinkingTemplate()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                           " & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;"))
        Dim __ctrl9 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage8()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim __ctrl10 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlCopyMoveForViewAccess()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67563, 332, True))
        Dim __ctrl11 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlCopyMoveViewAllLists()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;"))
        Dim __ctrl12 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage4()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim __ctrl13 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlRestrictUserSearchToCommonGroups()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(67895, 339, True))
        Dim __ctrl14 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlOverrideNewSharedPasswordListSettings()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68234, 307, True))
        Dim __ctrl15 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlOverrideNewPrivatePasswordListSettings()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68541, 264, True))
        Dim __ctrl16 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAutoSelectLinkTemplate()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68805, 266, True))
        Dim __ctrl17 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowUnlinkingTemplate()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69071, 431, True))
        Dim __ctrl18 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAddPrivatePasswordList()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69502, 323, True))
        Dim __ctrl19 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPrivatePasswordListTitle()
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69825, 581, True))
        Dim __ctrl20 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAddSharedPasswordList()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70406, 322, True))
        Dim __ctrl21 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSharedPasswordListTitle()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70728, 398, True))
        Dim __ctrl22 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowAccountTypeLabel()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        "))
        Dim __ctrl23 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlNewPasswordListPermissions()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71126, 365, True))
        Dim __ctrl24 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlNestedPasswordLists()
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        "))
        Dim __ctrl25 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowMultiplePermissions()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        "))
        Dim __ctrl26 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowViewPasswordListPermissions()
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /> " & vbCrLf & "                        " & vbCrLf & "                        <strong>Enable the 'Toggle Visibility of Web API IDs' menu for Password List Administrators only:</strong>" & vbCrLf & "                        "))
        Dim __ctrl27 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowAPIToggleAdmins()
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71491, 286, True))
        Dim __ctrl28 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCreateSharedPasswordListsInPasswordsHomeButton()
        __parser.AddParsedSubObject(__ctrl28)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71777, 317, True))
        Dim __ctrl29 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCreatePrivatePasswordListsInPasswordsHomeButton()
        __parser.AddParsedSubObject(__ctrl29)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72094, 316, True))
        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAutoListAdminAccess()
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         "))
        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlDeletedPasswordListAlert()
        __parser.AddParsedSubObject(__ctrl31)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72410, 315, True))
        Dim __ctrl32 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlDragNDropButton()
        __parser.AddParsedSubObject(__ctrl32)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image7"
        __ctrl.ImageUrl = "~/images/comment.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control703() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control704() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control702(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control703()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control704()
        __ctrl.Add(__item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SyncLinkedPasswordDeleteStatus = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyncLinkedPasswordDeleteStatus"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control702(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control706() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control707() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control705(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control706()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control707()
        __ctrl.Add(__item2)
    End Sub

End Class
End Namespace
