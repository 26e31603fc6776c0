Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Div() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        GenericField10Div = ctrl
        ctrl.ID = "GenericField10Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim labelCtrl As Label
        Dim requiredCtrl, textDiv, freeTextDiv, passwordDivCtrl, selectDiv, radioDiv, dateDiv As HtmlGenericControl
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39270, 272, True))
        labelCtrl = __BuildControlGenericField10Label()
        parser.AddParsedSubObject(labelCtrl)
        requiredCtrl = __BuildControlGenericField10_Required()
        parser.AddParsedSubObject(requiredCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            "))
        textDiv = __BuildControlGenericField10TextDiv()
        parser.AddParsedSubObject(textDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            "))
        freeTextDiv = __BuildControlGenericField10FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            "))
        passwordDivCtrl = __BuildControlGenericField10PasswordDiv()
        parser.AddParsedSubObject(passwordDivCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            "))
        selectDiv = __BuildControlGenericField10SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            "))
        radioDiv = __BuildControlGenericField10RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            "))
        dateDiv = __BuildControlGenericField10DateDiv()
        parser.AddParsedSubObject(dateDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel16() As Label
        Dim ctrl As Label = New Label()
        Label16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label16"
        ctrl.Text = "URL"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        URL_Required = ctrl
        ctrl.ID = "URL_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL() As TextBox
        Dim ctrl As TextBox = New TextBox()
        URL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.MaxLength = 1000
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        URLDiv = ctrl
        ctrl.ID = "URLDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim labelCtrl As Label
        Dim requiredCtrl As HtmlGenericControl
        Dim textCtrl As TextBox
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        labelCtrl = __BuildControlLabel16()
        parser.AddParsedSubObject(labelCtrl)
        requiredCtrl = __BuildControlURL_Required()
        parser.AddParsedSubObject(requiredCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">"))
        textCtrl = __BuildControlURL()
        parser.AddParsedSubObject(textCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel18() As Label
        Dim ctrl As Label = New Label()
        Label18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label18"
        ctrl.Text = "Expiry Date"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        ExpiryDate_Required = ctrl
        ctrl.ID = "ExpiryDate_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control184(ByVal dateInput As Global.Telerik.Web.UI.RadDateInput)
        dateInput.ID = "DateInput1"
        CType(dateInput, IAttributeAccessor).SetAttribute("onclick", "TogglePopup()")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRaddatepicker1() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker = New Global.Telerik.Web.UI.RadDatePicker()
        Raddatepicker1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Raddatepicker1"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Unit(440.0R, UnitType.Pixel)
        ctrl.Skin = "Metro"
        __BuildControl__control184(ctrl.DateInput)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ExpiryDateDiv = ctrl
        ctrl.ID = "ExpiryDateDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim labelCtrl As Label
        Dim requiredCtrl As HtmlGenericControl
        Dim pickerCtrl As Global.Telerik.Web.UI.RadDatePicker
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        labelCtrl = __BuildControlLabel18()
        parser.AddParsedSubObject(labelCtrl)
        requiredCtrl = __BuildControlExpiryDate_Required()
        parser.AddParsedSubObject(requiredCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 440px;"">"))
        pickerCtrl = __BuildControlRaddatepicker1()
        parser.AddParsedSubObject(pickerCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlline1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        line1 = ctrl
        ctrl.ID = "line1"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "line")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 610px; position: relative; margin-top: 5px; margin-bottom: 5px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim ctrl As Label = New Label()
        Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Password Generator"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        PasswordGeneratorComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        PasswordGeneratorDiv = ctrl
        ctrl.ID = "PasswordGeneratorDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 27px;")
        Dim labelCtrl As Label
        Dim comboCtrl As Global.Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        labelCtrl = __BuildControlLabel9()
        parser.AddParsedSubObject(labelCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    "))
        comboCtrl = __BuildControlPasswordGeneratorComboBox()
        parser.AddParsedSubObject(comboCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As Label
        Dim ctrl As Label = New Label()
        Label17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label17"
        ctrl.Text = "Password"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Password_Required = ctrl
        ctrl.ID = "Password_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.SingleLine
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeyup", "BeginPasswordCheckCompliance();")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        CopyClipboard = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 2px; margin-top: 3px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; margin-left: 5px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSpellButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        SpellButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpellButton"
        ctrl.ImageUrl = "~/images/spell.png"
        ctrl.ToolTip = "Click to spell out the password"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 2px; margin-left: 4px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckPasswordButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        CheckPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckPasswordButton"
        ctrl.ImageUrl = "~/images/black-confirm-16.png"
        ctrl.ToolTip = "Validate the password matches"
        ctrl.TabIndex = CShort(101)
        ctrl.CausesValidation = False
        ctrl.Visible = False
        ctrl.OnClientClick = "ShowADCheckImage();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        PasswordDiv = ctrl
        ctrl.ID = "PasswordDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim labelCtrl As Label
        Dim requiredCtrl As HtmlGenericControl
        Dim textCtrl As TextBox
        Dim clipboardCtrl As HtmlGenericControl
        Dim visibilityCtrl, generateCtrl, spellCtrl, checkCtrl As ImageButton
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" width=""665px"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        "))
        labelCtrl = __BuildControlLabel17()
        parser.AddParsedSubObject(labelCtrl)
        requiredCtrl = __BuildControlPassword_Required()
        parser.AddParsedSubObject(requiredCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 410px;"">" & vbCrLf & "                        "))
        textCtrl = __BuildControlPassword()
        parser.AddParsedSubObject(textCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>"))
        clipboardCtrl = __BuildControlCopyClipboard()
        parser.AddParsedSubObject(clipboardCtrl)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            <td>"))
        visibilityCtrl = __BuildControlVisibilityButton()
        parser.AddParsedSubObject(visibilityCtrl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>"))
        generateCtrl = __BuildControlGeneratePasswordButton()
        parser.AddParsedSubObject(generateCtrl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>"))
        spellCtrl = __BuildControlSpellButton()
        parser.AddParsedSubObject(spellCtrl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                            <td>"))
        checkCtrl = __BuildControlCheckPasswordButton()
        parser.AddParsedSubObject(checkCtrl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel20() As Label
        Dim ctrl As Label = New Label()
        Label20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label20"
        ctrl.Text = "Confirm Password"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        ConfirmPassword_Required = ctrl
        ctrl.ID = "ConfirmPassword_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ConfirmPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ConfirmPassword"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ConfirmPasswordDiv = ctrl
        ctrl.ID = "ConfirmPasswordDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim labelCtrl As Label
        Dim requiredCtrl As HtmlGenericControl
        Dim textCtrl As TextBox
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        labelCtrl = __BuildControlLabel20()
        parser.AddParsedSubObject(labelCtrl)
        requiredCtrl = __BuildControlConfirmPassword_Required()
        parser.AddParsedSubObject(requiredCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">"))
        textCtrl = __BuildControlConfirmPassword()
        parser.AddParsedSubObject(textCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As Label = New Label()
        Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Password Strength"
        ctrl.Height = New Unit(27.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordImage() As Image
        Dim ctrl As Image = New Image()
        BadPasswordImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordImage"
        ctrl.ImageUrl = "/images/spacer.gif"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        BadPasswordDiv = ctrl
        ctrl.ID = "BadPasswordDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; display: none; float: left;")
        Dim labelCtrl As Label
        Dim imageCtrl As Image
        Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px; height: 27px;"">"))
        labelCtrl = __BuildControlLabel2()
        parser.AddParsedSubObject(labelCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                "))
        imageCtrl = __BuildControlBadPasswordImage()
        parser.AddParsedSubObject(imageCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As Label = New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Password Strength"
        ctrl.Height = New Unit(27.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPasswordStrengthImage() As Image
        Dim ctrl As Image = New Image()
        MainPasswordStrengthImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPasswordStrengthImage"
        ctrl.ImageUrl = "~/images/pstrength0_l.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        Return ctrl
    End Function

End Class
End Namespace
