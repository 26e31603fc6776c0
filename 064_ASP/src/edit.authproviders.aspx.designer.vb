Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDUserID() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.SecurIDUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurIDUserID"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.SecurIDSettings = ctrl
        ctrl.ID = "SecurIDSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9425, 409, True))
        Dim userIdBox As TextBox = Me.__BuildControlSecurIDUserID()
        parser.AddParsedSubObject(userIdBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsername() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.AuthAnvilUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsername"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0, UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AuthAnvilSettings = ctrl
        ctrl.ID = "AuthAnvilSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9834, 422, True))
        Dim userNameBox As TextBox = Me.__BuildControlAuthAnvilUsername()
        parser.AddParsedSubObject(userNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoUsername() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.DuoUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoUsername"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecuritySettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.DuoSecuritySettings = ctrl
        ctrl.ID = "DuoSecuritySettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10256, 415, True))
        Dim userNameBox As TextBox = Me.__BuildControlDuoUsername()
        parser.AddParsedSubObject(userNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUserName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.SafeNetUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUserName"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.SafeNetSettings = ctrl
        ctrl.ID = "SafeNetSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10671, 409, True))
        Dim userNameBox As TextBox = Me.__BuildControlSafeNetUserName()
        parser.AddParsedSubObject(userNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeEmailAddress() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.TempPinCodeEmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeEmailAddress"
        ctrl.Visible = True
        ctrl.Width = New Unit(280.0, UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailTempPinCodeSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.EmailTempPinCodeSettings = ctrl
        ctrl.ID = "EmailTempPinCodeSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11080, 478, True))
        Dim emailBox As TextBox = Me.__BuildControlTempPinCodeEmailAddress()
        parser.AddParsedSubObject(emailBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecretKeyLabel() As Label
        Dim ctrl As Label = New Label()
        Me.SecretKeyLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecretKeyLabel"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecretKey() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.SecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecretKey"
        ctrl.Enabled = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailGoogleKeyButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.EmailGoogleKeyButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailGoogleKeyButton"
        ctrl.Text = "Email"
        ctrl.ToolTip = "Click to email the user their Secret Key & Barcode"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateGoogleKeyButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.GenerateGoogleKeyButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateGoogleKeyButton"
        ctrl.Text = "New"
        ctrl.ToolTip = "Click to generate a new Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearGoogleKeyButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
        Me.ClearGoogleKeyButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearGoogleKeyButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear the Secret Key and Barcode"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control230(ByVal __ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadBarcode1() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As Global.Telerik.Web.UI.RadBarcode = New Global.Telerik.Web.UI.RadBarcode()
        Me.RadBarcode1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadBarcode1"
        ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        ctrl.Width = New Unit(220.0, UnitType.Pixel)
        ctrl.Height = New Unit(220.0, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
        Me.__BuildControl__control230(ctrl.QRCodeSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGoogleAuthenticatorSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GoogleAuthenticatorSettings = ctrl
        ctrl.ID = "GoogleAuthenticatorSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim keyLabel As Label
        Dim keyBox As TextBox
        Dim emailButton, generateButton, clearButton As Global.Telerik.Web.UI.RadButton
        Dim barcode As Global.Telerik.Web.UI.RadBarcode
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11558, 939, True))
        keyLabel = Me.__BuildControlSecretKeyLabel()
        parser.AddParsedSubObject(keyLabel)
        keyBox = Me.__BuildControlSecretKey()
        parser.AddParsedSubObject(keyBox)
        parser.AddParsedSubObject(New LiteralControl(" &nbsp;" & vbCrLf & "                                            "))
        emailButton = Me.__BuildControlEmailGoogleKeyButton()
        parser.AddParsedSubObject(emailButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        generateButton = Me.__BuildControlGenerateGoogleKeyButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        clearButton = Me.__BuildControlClearGoogleKeyButton()
        parser.AddParsedSubObject(clearButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12497, 299, True))
        barcode = Me.__BuildControlRadBarcode1()
        parser.AddParsedSubObject(barcode)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12796, 299, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePassword() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.SeparatePassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SeparatePassword"
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.Enabled = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateSeparatePasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.GenerateSeparatePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a separate Password for the user to use."
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailSeparatePasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        Me.EmailSeparatePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailSeparatePasswordButton"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Email the user their Authentication Password"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AuthPassword2 = ctrl
        ctrl.ID = "AuthPassword2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim passwordBox As TextBox
        Dim generateButton, emailButton As ImageButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <strong>Password:</strong> "))
        passwordBox = Me.__BuildControlSeparatePassword()
        parser.AddParsedSubObject(passwordBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        generateButton = Me.__BuildControlGenerateSeparatePasswordButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        emailButton = Me.__BuildControlEmailSeparatePasswordButton()
        parser.AddParsedSubObject(emailButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePasswordSettings() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.SeparatePasswordSettings = ctrl
        ctrl.ID = "SeparatePasswordSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13095, 408, True))
        Dim passwordDiv As HtmlGenericControl = Me.__BuildControlAuthPassword2()
        parser.AddParsedSubObject(passwordDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.AuthenticationOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionsPage"
        Dim optionAlert As Image
        Dim emailPinDiv, googleDiv, separatePasswordDiv As HtmlGenericControl
        Dim optionCombo As Global.Telerik.Web.UI.RadComboBox
        Dim scramblePadDiv, oneTimePasswordDiv, radiusDiv, securIdDiv, authAnvilDiv, duoDiv, safeNetDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13503, 1272, True))
        optionAlert = Me.__BuildControlAuthenticationOptionAlert()
        parser.AddParsedSubObject(optionAlert)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                    "))
        optionCombo = Me.__BuildControlAuthenticationOption()
        parser.AddParsedSubObject(optionCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14775, 962, True))
        scramblePadDiv = Me.__BuildControlScramblePadSettings()
        parser.AddParsedSubObject(scramblePadDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        oneTimePasswordDiv = Me.__BuildControlOneTimePasswordSettings()
        parser.AddParsedSubObject(oneTimePasswordDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                     "))
        radiusDiv = Me.__BuildControlRADIUSSettings()
        parser.AddParsedSubObject(radiusDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                     "))
        securIdDiv = Me.__BuildControlSecurIDSettings()
        parser.AddParsedSubObject(securIdDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        authAnvilDiv = Me.__BuildControlAuthAnvilSettings()
        parser.AddParsedSubObject(authAnvilDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        duoDiv = Me.__BuildControlDuoSecuritySettings()
        parser.AddParsedSubObject(duoDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        safeNetDiv = Me.__BuildControlSafeNetSettings()
        parser.AddParsedSubObject(safeNetDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        emailPinDiv = Me.__BuildControlEmailTempPinCodeSettings()
        parser.AddParsedSubObject(emailPinDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        googleDiv = Me.__BuildControlGoogleAuthenticatorSettings()
        parser.AddParsedSubObject(googleDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    "))
        separatePasswordDiv = Me.__BuildControlSeparatePasswordSettings()
        parser.AddParsedSubObject(separatePasswordDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessEnabledDIV() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.MobileAccessEnabledDIV = ctrl
        ctrl.ID = "MobileAccessEnabledDIV"
        ctrl.Visible = True
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        Please select select the user's options below for accessing Passwordstate via a mobile device.<br /><br />" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As Image = New Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessDisabledDIV() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.MobileAccessDisabledDIV = ctrl
        ctrl.ID = "MobileAccessDisabledDIV"
        ctrl.Visible = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Dim infoImage As Image = Me.__BuildControlImage3()
        parser.AddParsedSubObject(infoImage)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Please note your Passwordstate Security Administrator(s) have disabled mobile access for all users.<br /><br /><br />" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileHomePageAlert() As Image
        Dim ctrl As Image = New Image()
        Me.MobileHomePageAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePageAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "L"
        item.Selected = True
        item.Text = "Password List Search"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "P"
        item.Text = "Password Search"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control231(ByVal __ctrl As ListItemCollection)
        Dim listSearchItem As ListItem = Me.__BuildControl__control232()
        __ctrl.Add(listSearchItem)
        Dim passwordSearchItem As ListItem = Me.__BuildControl__control233()
        __ctrl.Add(passwordSearchItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileHomePage() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        Me.MobileHomePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePage"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control231(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileMaxRecordsAlert() As Image
        Dim ctrl As Image = New Image()
        Me.MobileMaxRecordsAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecordsAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileMaxRecords() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.MobileMaxRecords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(170.0, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobilePinNumberAlert() As Image
        Dim ctrl As Image = New Image()
        Me.MobilePinNumberAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobilePinNumberAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "This setting is disabled as a different Authentication Method is selected for the Mobile Client."
        Return ctrl
    End Function
End Class
End Namespace
