Option Strict On
Option Explicit On

Imports Telerik.Web.UI.Barcode
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.OTPSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPSecretKey"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.ShowOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowOTPSecretButton"
        ctrl.Text = "Show"
        ctrl.ToolTip = "Click to show your Secret Key"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.GenerateOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateOTPSecretButton"
        ctrl.Text = "Generate"
        ctrl.ToolTip = "Click to generate a new random Secret Key"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.ClearOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearOTPSecretButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear your Secret Key"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control227(ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPBarcode() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As Global.Telerik.Web.UI.RadBarcode
        ctrl = New Global.Telerik.Web.UI.RadBarcode
        Me.OTPBarcode = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPBarcode"
        ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("style") = "margin-top: -7px;"
        Me.__BuildControl__control227(ctrl.QRCodeSettings)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOneTimePasswordSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.OneTimePasswordSettings = ctrl
        ctrl.ID = "OneTimePasswordSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7612, 1123, True))
        Dim tmp As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlOTPType()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8735, 579, True))
        Dim tmp1 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTOTPTimeStep()
        parser.AddParsedSubObject(tmp1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9314, 614, True))
        Dim tmp2 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTOTPClockDrift()
        parser.AddParsedSubObject(tmp2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9928, 627, True))
        Dim tmp3 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHOTPUserCounter()
        parser.AddParsedSubObject(tmp3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10555, 624, True))
        Dim tmp4 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHOTPOTPDigits()
        parser.AddParsedSubObject(tmp4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11179, 541, True))
        Dim tmp5 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel9()
        parser.AddParsedSubObject(tmp5)
        Dim tmp6 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlOTPSecretKey()
        parser.AddParsedSubObject(tmp6)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" &nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp7 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlShowOTPSecretButton()
        parser.AddParsedSubObject(tmp7)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp8 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlGenerateOTPSecretButton()
        parser.AddParsedSubObject(tmp8)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp9 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlClearOTPSecretButton()
        parser.AddParsedSubObject(tmp9)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <td style="&Global.Microsoft.VisualBasic.ChrW(34)&"vertical-align: top; padding-left: 40px;"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp10 As Global.Telerik.Web.UI.RadBarcode = Me.__BuildControlOTPBarcode()
        parser.AddParsedSubObject(tmp10)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11720, 350, True))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RADIUSUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSUserName"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RADIUSSettings = ctrl
        ctrl.ID = "RADIUSSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12070, 496, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSUserName()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDUserID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SecurIDUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurIDUserID"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SecurIDSettings = ctrl
        ctrl.ID = "SecurIDSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12566, 487, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSecurIDUserID()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsername() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.AuthAnvilUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsername"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AuthAnvilSettings = ctrl
        ctrl.ID = "AuthAnvilSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13053, 500, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAuthAnvilUsername()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoUsername() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.DuoUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoUsername"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecuritySettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.DuoSecuritySettings = ctrl
        ctrl.ID = "DuoSecuritySettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13553, 499, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDuoUsername()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SafeNetUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUserName"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SafeNetSettings = ctrl
        ctrl.ID = "SafeNetSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14052, 493, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSafeNetUserName()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeEmailAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.TempPinCodeEmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeEmailAddress"
        ctrl.Visible = True
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailTempPinCodeSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.EmailTempPinCodeSettings = ctrl
        ctrl.ID = "EmailTempPinCodeSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14545, 557, True))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTempPinCodeEmailAddress()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecretKeyLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.SecretKeyLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecretKeyLabel"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecretKey"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.ShowButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowButton"
        ctrl.Text = "Show"
        ctrl.ToolTip = "Click to show your Secret Key & Barcode"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.GenerateButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateButton"
        ctrl.Text = "New"
        ctrl.ToolTip = "Click to generate a new Secret Key"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton
        ctrl = New Global.Telerik.Web.UI.RadButton
        Me.ClearButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear your Secret Key and Barcode"
        ctrl.Attributes("style") = "margin-top: -2px;"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control228(ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadBarcode1() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As Global.Telerik.Web.UI.RadBarcode
        ctrl = New Global.Telerik.Web.UI.RadBarcode
        Me.RadBarcode1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadBarcode1"
        ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("style") = "margin-top: -7px;"
        Me.__BuildControl__control228(ctrl.QRCodeSettings)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGoogleAuthenticatorSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GoogleAuthenticatorSettings = ctrl
        ctrl.ID = "GoogleAuthenticatorSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15102, 1209, True))
        Dim tmp As Global.System.Web.UI.WebControls.Label = Me.__BuildControlSecretKeyLabel()
        parser.AddParsedSubObject(tmp)
        Dim tmp1 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSecretKey()
        parser.AddParsedSubObject(tmp1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" &nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp2 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlShowButton()
        parser.AddParsedSubObject(tmp2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp3 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlGenerateButton()
        parser.AddParsedSubObject(tmp3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        Dim tmp4 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlClearButton()
        parser.AddParsedSubObject(tmp4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16311, 347, True))
        Dim tmp5 As Global.Telerik.Web.UI.RadBarcode = Me.__BuildControlRadBarcode1()
        parser.AddParsedSubObject(tmp5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16658, 384, True))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePassword() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SeparatePassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SeparatePassword"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.Attributes("autocomplete") = "off"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AuthPassword2 = ctrl
        ctrl.ID = "AuthPassword2"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    <strong>Password:</strong> "))
        Dim tmp As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSeparatePassword()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePasswordSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SeparatePasswordSettings = ctrl
        ctrl.ID = "SeparatePasswordSettings"
        ctrl.Attributes("style") = "display: block;"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17042, 480, True))
        Dim tmp As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlAuthPassword2()
        parser.AddParsedSubObject(tmp)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                     </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Return ctrl
    End Function

End Class
End Namespace
