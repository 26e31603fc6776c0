Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''MobileAccessEnabledDIV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileAccessDisabledDIV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''Image3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileHomePageAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileHomePage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileMaxRecordsAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileMaxRecords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobilePinNumberAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileAccessPin control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''GenerateMobilePinButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''MobileAccessPinCodeLength control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''Div1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''BEAutoLogoutAfterClose control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''BEAutoLogoutIdle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''Image5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''BrowserSystemSettingsApplied control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''URL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''AddButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAuthenticationOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.AuthenticationOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthenticationOptionsPage"
        Dim alertImage As Global.System.Web.UI.WebControls.Image
        Dim emailTempPinCodeDiv, googleAuthenticatorDiv, separatePasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim optionComboBox As Global.Telerik.Web.UI.RadComboBox
        Dim scramblePadDiv, oneTimePasswordDiv, radiusDiv, securIDDiv, authAnvilDiv, duoSecurityDiv, safeNetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17522, 1393, True))
        alertImage = Me.__BuildControlAuthenticationOptionAlert()
        __parser.AddParsedSubObject(alertImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                                "))
        optionComboBox = Me.__BuildControlAuthenticationOption()
        __parser.AddParsedSubObject(optionComboBox)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18915, 1125, True))
        scramblePadDiv = Me.__BuildControlScramblePadSettings()
        __parser.AddParsedSubObject(scramblePadDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        oneTimePasswordDiv = Me.__BuildControlOneTimePasswordSettings()
        __parser.AddParsedSubObject(oneTimePasswordDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                 "))
        radiusDiv = Me.__BuildControlRADIUSSettings()
        __parser.AddParsedSubObject(radiusDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        securIDDiv = Me.__BuildControlSecurIDSettings()
        __parser.AddParsedSubObject(securIDDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        authAnvilDiv = Me.__BuildControlAuthAnvilSettings()
        __parser.AddParsedSubObject(authAnvilDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        duoSecurityDiv = Me.__BuildControlDuoSecuritySettings()
        __parser.AddParsedSubObject(duoSecurityDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        safeNetDiv = Me.__BuildControlSafeNetSettings()
        __parser.AddParsedSubObject(safeNetDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        emailTempPinCodeDiv = Me.__BuildControlEmailTempPinCodeSettings()
        __parser.AddParsedSubObject(emailTempPinCodeDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        googleAuthenticatorDiv = Me.__BuildControlGoogleAuthenticatorSettings()
        __parser.AddParsedSubObject(googleAuthenticatorDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                "))
        separatePasswordDiv = Me.__BuildControlSeparatePasswordSettings()
        __parser.AddParsedSubObject(separatePasswordDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileAccessEnabledDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MobileAccessEnabledDIV = __ctrl
        __ctrl.ID = "MobileAccessEnabledDIV"
        __ctrl.Visible = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                Please select select appropriate options below for accessing Passwordstate via a mobile device.<br /><br />" & vbCrLf & "                                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileAccessDisabledDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MobileAccessDisabledDIV = __ctrl
        __ctrl.ID = "MobileAccessDisabledDIV"
        __ctrl.Visible = False
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        infoImage = Me.__BuildControlImage3()
        __parser.AddParsedSubObject(infoImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;Please note your Passwordstate Security Administrator(s) have disabled mobile access for all users.<br /><br /><br />" & vbCrLf & "                                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileHomePageAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.MobileHomePageAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileHomePageAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control230() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "L"
        __ctrl.Selected = True
        __ctrl.Text = "Password List Search"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control231() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "P"
        __ctrl.Text = "Password Search"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control229(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listSearchItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control230()
        __ctrl.Add(listSearchItem)
        Dim passwordSearchItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control231()
        __ctrl.Add(passwordSearchItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileHomePage() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.MobileHomePage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileHomePage"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control229(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileMaxRecordsAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.MobileMaxRecordsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileMaxRecordsAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileMaxRecords() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileMaxRecords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileMaxRecords"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobilePinNumberAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.MobilePinNumberAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobilePinNumberAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "This setting is disabled as a different Authentication Method is selected for the Mobile Client."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileAccessPin() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileAccessPin = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessPin"
        __ctrl.Visible = True
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(90.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlGenerateMobilePinButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenerateMobilePinButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateMobilePinButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.OnClientClick = ""
        __ctrl.ToolTip = "Click to generate a new Mobile Pin Number - this will be saved as soon as you generate the pin."
        __ctrl.TabIndex = CShort(101)
        __ctrl.CausesValidation = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileAccessPinCodeLength() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.MobileAccessPinCodeLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessPinCodeLength"
        __ctrl.Text = "(Minimum length is : )"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileAccessPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.MobileAccessPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileAccessPage"
        Dim enabledDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim pinCodeLengthLabel As Global.System.Web.UI.WebControls.Label
        Dim disabledDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim homePageAlertImage As Global.System.Web.UI.WebControls.Image
        Dim homePageList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim maxRecordsAlertImage As Global.System.Web.UI.WebControls.Image
        Dim maxRecordsTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim pinNumberAlertImage As Global.System.Web.UI.WebControls.Image
        Dim pinTextBox As Global.System.Web.UI.WebControls.TextBox
        Dim generatePinButton As Global.System.Web.UI.WebControls.ImageButton
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                "))
        enabledDiv = Me.__BuildControlMobileAccessEnabledDIV()
        __parser.AddParsedSubObject(enabledDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                "))
        disabledDiv = Me.__BuildControlMobileAccessDisabledDIV()
        __parser.AddParsedSubObject(disabledDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <strong>Set the Mobile default home page to:</strong>&nbsp;"))
        homePageAlertImage = Me.__BuildControlMobileHomePageAlert()
        __parser.AddParsedSubObject(homePageAlertImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                "))
        homePageList = Me.__BuildControlMobileHomePage()
        __parser.AddParsedSubObject(homePageList)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>When searching for Password Lists or Passwords, limit the number of records displayed to:</strong>&nbsp;"))
        maxRecordsAlertImage = Me.__BuildControlMobileMaxRecordsAlert()
        __parser.AddParsedSubObject(maxRecordsAlertImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                (as mobile devices typically operate on slower networks, limiting the number of records returned can help improve performance)" & vbCrLf & "                                "))
        maxRecordsTextBox = Me.__BuildControlMobileMaxRecords()
        __parser.AddParsedSubObject(maxRecordsTextBox)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>Mobile Pin Number:</strong>&nbsp;"))
        pinNumberAlertImage = Me.__BuildControlMobilePinNumberAlert()
        __parser.AddParsedSubObject(pinNumberAlertImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;<br />" & vbCrLf & "                                <div style=""padding-top: 5px;"">" & vbCrLf & "                                    "))
        pinTextBox = Me.__BuildControlMobileAccessPin()
        __parser.AddParsedSubObject(pinTextBox)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        generatePinButton = Me.__BuildControlGenerateMobilePinButton()
        __parser.AddParsedSubObject(generatePinButton)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "        "))
        pinCodeLengthLabel = Me.__BuildControlMobileAccessPinCodeLength()
        __parser.AddParsedSubObject(pinCodeLengthLabel)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                <br />" & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDiv1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"
        __ctrl.Visible = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                To configure your Passwordstate Browser Extension, please copy and paste the encrypted URL below into the Preferences screen for your extension.<br /><br />" & vbCrLf & "                                "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control233() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control234() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control233()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control234()
        __ctrl.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBEAutoLogoutAfterClose() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.BEAutoLogoutAfterClose = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BEAutoLogoutAfterClose"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control232(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBEAutoLogoutIdle() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.BEAutoLogoutIdle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BEAutoLogoutIdle"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBrowserSystemSettingsApplied() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.BrowserSystemSettingsApplied = __ctrl
        __ctrl.ID = "BrowserSystemSettingsApplied"
        __ctrl.Visible = False
        Dim infoImage As Global.System.Web.UI.WebControls.Image
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <br />" & vbCrLf & "                                            "))
        infoImage = Me.__BuildControlImage5()
        __parser.AddParsedSubObject(infoImage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" Some settings here have by configured by your Passwordstate Security Administrator(s)" & vbCrLf & "                                         "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.URL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URL"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 1000
        __ctrl.AutoPostBack = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAddButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.AddButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Add"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control239() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control239
        Return __ctrl
    End Function

    Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = DirectCast(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = DirectCast(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("SettingID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control238(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim settingIDLiteral As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control239()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(settingIDLiteral)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control240(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control237() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control238), Nothing)
        __ctrl.DataField = "SettingID"
        __ctrl.UniqueName = "SettingID"
        __ctrl.SortExpression = "SettingID"
        __ctrl.HeaderText = "SettingID"
        __ctrl.DataType = GetType(Short)
        __ctrl.Visible = False
        Me.__BuildControl__control240(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control246(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim deleteItem As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control247()
        __ctrl.Add(deleteItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.PostBack = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        Me.__BuildControl__control246(__ctrl.Items)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control244(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim actionsItem As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control245()
        __ctrl.Add(actionsItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadMenu
        Dim __ctrl As New Global.Telerik.Web.UI.RadMenu()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMenu1"
        __ctrl.Skin = "Metro"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        __ctrl.OnClientItemClicking = "onGridMenuClicked1"
        __ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        __ctrl.BackColor = Global.System.Drawing.Color.Transparent
        __ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        __ctrl.ClickToOpen = True
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Value", "RootMenu")
        Me.__BuildControl__control244(__ctrl.Items)
        AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control242(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim actionsMenu As Global.Telerik.Web.UI.RadMenu
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        actionsMenu = Me.__BuildControl__control243()
        __parser.AddParsedSubObject(actionsMenu)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                            "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control242), Nothing)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function
End Class
End Namespace
