Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control332() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Emergency Access"

        __ctrl.ImageUrl = "~/images/black-emergency-access-16.png"

        __ctrl.Value = "EA"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control333() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Export All Passwords"

        __ctrl.ImageUrl = "~/images/black-export-16.png"

        __ctrl.Value = "EP"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control334() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Licensing"

        __ctrl.ImageUrl = "~/images/black-licensing-16.png"

        __ctrl.Value = "L"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control335() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Generator"

        __ctrl.ImageUrl = "~/images/black-password-generators-16.png"

        __ctrl.Value = "PG"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control336() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Lists"

        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"

        __ctrl.Value = "PL"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control337() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Strength Policy"

        __ctrl.ImageUrl = "~/images/black-strength-policies-16.png"

        __ctrl.Value = "PS"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reporting"

        __ctrl.ImageUrl = "~/images/black-reporting-16.png"

        __ctrl.Value = "R"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Security Administrators"

        __ctrl.ImageUrl = "~/images/black-security-admins-16.png"

        __ctrl.Value = "SA"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control340() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Security Groups"

        __ctrl.ImageUrl = "~/images/black-security-groups-16.png"

        __ctrl.Value = "SG"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "System Settings"

        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"

        __ctrl.Value = "SS"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "User Accounts"

        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"

        __ctrl.Value = "UA"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control324(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control325

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control326

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control327

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control328

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control329

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control330

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control331

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control332

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control333

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl10 = Me.__BuildControl__control334

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control335

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control336

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl13 = Me.__BuildControl__control337

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl14 = Me.__BuildControl__control338

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl15 = Me.__BuildControl__control339

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl16 = Me.__BuildControl__control340

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl17 = Me.__BuildControl__control341

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl18 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl18)
    End Sub

    '''<summary>
    '''__BuildControlExportPasswordsAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ExportPasswordsAlert = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ExportPasswordsAlert"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        Me.__BuildControl__control324(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlEmailServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.EmailServer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "EmailServer"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPortNumber control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PortNumber = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PortNumber"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMB_SMTPAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.MB_SMTPAddress = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MB_SMTPAddress"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Selected = True

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control343(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control345

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlUseMailboxtoSend control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUseMailboxtoSend() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.UseMailboxtoSend = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UseMailboxtoSend"

        __ctrl.Attributes.Add("onclick", "showHideAccountSettings();")

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control343(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Selected = True

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control346(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlMailTLS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMailTLS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.MailTLS = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MailTLS"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control346(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image9 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image9"

        __ctrl.ImageUrl = "~/images/red-info-16.png"

        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlUserName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.UserName = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "UserName"

        __ctrl.MaxLength = 50

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPassword control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.Password = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Password"

        __ctrl.MaxLength = 50

        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password

        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled

        __ctrl.Attributes.Add("autocomplete", "off")

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDomainName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDomainName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.DomainName = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DomainName"

        __ctrl.MaxLength = 50

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMailboxSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlMailboxSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.MailboxSettings = __ctrl

        __ctrl.ID = "MailboxSettings"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                         <br />" & vbCrLf & "                         "))

        Dim Image9 As Global.System.Web.UI.WebControls.Image

        Image9 = Me.__BuildControlImage9

        __parser.AddParsedSubObject(Image9)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54207, 615, True))

        Dim UserName As Global.System.Web.UI.WebControls.TextBox

        UserName = Me.__BuildControlUserName

        __parser.AddParsedSubObject(UserName)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54822, 386, True))

        Dim Password As Global.System.Web.UI.WebControls.TextBox

        Password = Me.__BuildControlPassword

        __parser.AddParsedSubObject(Password)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55208, 351, True))

        Dim DomainName As Global.System.Web.UI.WebControls.TextBox

        DomainName = Me.__BuildControlDomainName

        __parser.AddParsedSubObject(DomainName)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTestButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTestButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.TestButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TestButton"

        __ctrl.CssClass = "stLink2"

        __ctrl.OnClientClick = "TestEmailSettings('Start');"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Test Email"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlEmailOptionsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.EmailOptionsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "EmailOptionsPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55559, 316, True))

        Dim FailedLoginAttemptsAlert As Global.System.Web.UI.WebControls.RadioButtonList

        FailedLoginAttemptsAlert = Me.__BuildControlFailedLoginAttemptsAlert

        __parser.AddParsedSubObject(FailedLoginAttemptsAlert)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55875, 439, True))

        Dim FailedLoginThresholdCount As Global.System.Web.UI.WebControls.TextBox

        FailedLoginThresholdCount = Me.__BuildControlFailedLoginThresholdCount

        __parser.AddParsedSubObject(FailedLoginThresholdCount)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Failed Login Attempts, in the past" & vbCrLf & "                     "))

        Dim FailedLoginThresholdTime As Global.System.Web.UI.WebControls.TextBox

        FailedLoginThresholdTime = Me.__BuildControlFailedLoginThresholdTime

        __parser.AddParsedSubObject(FailedLoginThresholdTime)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56314, 420, True))

        Dim ExcessiveEvents As Global.System.Web.UI.WebControls.TextBox

        ExcessiveEvents = Me.__BuildControlExcessiveEvents

        __parser.AddParsedSubObject(ExcessiveEvents)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     "))

        Dim ExcessiveMinutes As Global.System.Web.UI.WebControls.TextBox

        ExcessiveMinutes = Me.__BuildControlExcessiveMinutes

        __parser.AddParsedSubObject(ExcessiveMinutes)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56734, 432, True))

        Dim SendAccessRequestsToSecurityAdmins As Global.Telerik.Web.UI.RadComboBox

        SendAccessRequestsToSecurityAdmins = Me.__BuildControlSendAccessRequestsToSecurityAdmins

        __parser.AddParsedSubObject(SendAccessRequestsToSecurityAdmins)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57166, 355, True))

        Dim SendAccessRequestsTo As Global.Telerik.Web.UI.RadComboBox

        SendAccessRequestsTo = Me.__BuildControlSendAccessRequestsTo

        __parser.AddParsedSubObject(SendAccessRequestsTo)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf & "                     "))

        Dim ExportPasswordsAlert As Global.Telerik.Web.UI.RadComboBox

        ExportPasswordsAlert = Me.__BuildControlExportPasswordsAlert

        __parser.AddParsedSubObject(ExportPasswordsAlert)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57521, 572, True))

        Dim EmailServer As Global.System.Web.UI.WebControls.TextBox

        EmailServer = Me.__BuildControlEmailServer

        __parser.AddParsedSubObject(EmailServer)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58093, 375, True))

        Dim PortNumber As Global.System.Web.UI.WebControls.TextBox

        PortNumber = Me.__BuildControlPortNumber

        __parser.AddParsedSubObject(PortNumber)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58468, 374, True))

        Dim MB_SMTPAddress As Global.System.Web.UI.WebControls.TextBox

        MB_SMTPAddress = Me.__BuildControlMB_SMTPAddress

        __parser.AddParsedSubObject(MB_SMTPAddress)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58842, 370, True))

        Dim UseMailboxtoSend As Global.System.Web.UI.WebControls.RadioButtonList

        UseMailboxtoSend = Me.__BuildControlUseMailboxtoSend

        __parser.AddParsedSubObject(UseMailboxtoSend)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59212, 367, True))

        Dim MailTLS As Global.System.Web.UI.WebControls.RadioButtonList

        MailTLS = Me.__BuildControlMailTLS

        __parser.AddParsedSubObject(MailTLS)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                             </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                     </table>" & vbCrLf & vbCrLf & "                     "))

        Dim MailboxSettings As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        MailboxSettings = Me.__BuildControlMailboxSettings

        __parser.AddParsedSubObject(MailboxSettings)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf & "                        "))

        Dim TestButton As Global.System.Web.UI.WebControls.LinkButton

        TestButton = Me.__BuildControlTestButton

        __parser.AddParsedSubObject(TestButton)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    </div>" & vbCrLf & "                "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control349(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control351

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlShowManageFolderPermissions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowManageFolderPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowManageFolderPermissions = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ShowManageFolderPermissions"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __ctrl.AutoPostBack = True

        Me.__BuildControl__control349(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control354() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control352(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlAllowPermissionProp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowPermissionProp() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AllowPermissionProp = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AllowPermissionProp"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control352(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCreateFoldersInPasswordsHomeButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCreateFoldersInPasswordsHomeButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.CreateFoldersInPasswordsHomeButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "CreateFoldersInPasswordsHomeButton"

        __ctrl.CssClass = "stLink2"

        __ctrl.Text = "Set Permissions"

        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFolderOptionsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.FolderOptionsPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "FolderOptionsPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59579, 434, True))

        Dim ShowManageFolderPermissions As Global.System.Web.UI.WebControls.RadioButtonList

        ShowManageFolderPermissions = Me.__BuildControlShowManageFolderPermissions

        __parser.AddParsedSubObject(ShowManageFolderPermissions)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & "                                      " & vbCrLf & "                        <strong>Enable the 'Propagate Permissions Downwards' feature for top level Folders:</strong><br />" & vbCrLf & "                        "))

        Dim AllowPermissionProp As Global.System.Web.UI.WebControls.RadioButtonList

        AllowPermissionProp = Me.__BuildControlAllowPermissionProp

        __parser.AddParsedSubObject(AllowPermissionProp)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60013, 295, True))

        Dim CreateFoldersInPasswordsHomeButton As Global.System.Web.UI.WebControls.LinkButton

        CreateFoldersInPasswordsHomeButton = Me.__BuildControlCreateFoldersInPasswordsHomeButton

        __parser.AddParsedSubObject(CreateFoldersInPasswordsHomeButton)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlHACheckForImages control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHACheckForImages() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HACheckForImages = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HACheckForImages"

        __ctrl.MaxLength = 4

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "All Security Administrators"

        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"

        __ctrl.Value = "1"
        Return __ctrl
    End Function

End Class
End Namespace
