Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''AuthenticationOptionAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''ScramblePadPin control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''GeneratePinButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''ScramblePadMinPinLength control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''ScramblePadSettings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''TOTPTimeStep control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''TOTPClockDrift control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''HOTPUserCounter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    '''<summary>
    '''HOTPOTPDigits control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBackgroundPalettePreview() As RadColorPicker
        Dim picker As New RadColorPicker()
        BackgroundPalettePreview = picker
        picker.ApplyStyleSheetSkin(Me)
        picker.ID = "BackgroundPalettePreview"
        picker.EnableCustomColor = True
        picker.Skin = "Metro"
        picker.Preset = CType(7, ColorPreset)
        picker.Width = New Unit(200, UnitType.Pixel)
        Return picker
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBackgroundColorPalettePanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        BackgroundColorPalettePanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "BackgroundColorPalettePanel"
        Dim palette As RadComboBox
        Dim preview As RadColorPicker
        Dim parser As IParserAccessor = CType(panel, IParserAccessor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        palette = __BuildControlBackgroundColorPalette()
        parser.AddParsedSubObject(palette)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            <br /><br />" & vbCrLf & "                                                            <strong>Page Background Color:</strong>" & vbCrLf & "                                                            "))
        preview = __BuildControlBackgroundPalettePreview()
        parser.AddParsedSubObject(preview)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlColorThemePage() As RadPageView
        Dim page As New RadPageView()
        ColorThemePage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "ColorThemePage"
        Dim chooseTheme As RadioButtonList
        Dim alert1 As Global.System.Web.UI.WebControls.Image
        Dim basePanel As RadAjaxPanel
        Dim alert2 As Global.System.Web.UI.WebControls.Image
        Dim backgroundPanel As RadAjaxPanel
        Dim parser As IParserAccessor = CType(page, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4174, 284, True))
        chooseTheme = __BuildControlChooseColorTheme()
        parser.AddParsedSubObject(chooseTheme)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4458, 547, True))
        alert1 = __BuildControlColorThemeAlert1()
        parser.AddParsedSubObject(alert1)
        parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & "                                                    <strong>Color Palette</strong>" & vbCrLf & "                                                    "))
        basePanel = __BuildControlBaseColorPalettePanel()
        parser.AddParsedSubObject(basePanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5005, 660, True))
        alert2 = __BuildControlColorThemeAlert2()
        parser.AddParsedSubObject(alert2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5665, 405, True))
        backgroundPanel = __BuildControlBackgroundColorPalettePanel()
        parser.AddParsedSubObject(backgroundPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6070, 918, True))
        Return page
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionAlert() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        AuthenticationOptionAlert = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "AuthenticationOptionAlert"
        img.ImageUrl = "~/images/red-info-16.png"
        img.ImageAlign = ImageAlign.AbsBottom
        img.Visible = False
        img.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return img
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use the System Wide Authentication Settings"
        item.Value = "-1"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Passthrough AD Authentication"
        item.Value = "0"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD Authentication"
        item.Value = "1"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and Google Authenticator"
        item.Value = "2"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and RSA SecurID Authentication"
        item.Value = "3"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and ScramblePad Authentication"
        item.Value = "4"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and Email Temporary Pin Code"
        item.Value = "9"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and AuthAnvil Authentication"
        item.Value = "11"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and Duo Push Authentication"
        item.Value = "13"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and SafeNet Authentication"
        item.Value = "15"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and One-Time Password"
        item.Value = "17"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and RADIUS Authentication"
        item.Value = "20"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "5"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "6"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "7"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "10"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "12"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Push Authentication"
        item.Value = "14"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "16"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "18"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        item.Value = "8"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "19"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "21"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control198(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item As RadComboBoxItem = __BuildControl__control199()
        __ctrl.Add(item)
        item = __BuildControl__control200()
        __ctrl.Add(item)
        item = __BuildControl__control201()
        __ctrl.Add(item)
        item = __BuildControl__control202()
        __ctrl.Add(item)
        item = __BuildControl__control203()
        __ctrl.Add(item)
        item = __BuildControl__control204()
        __ctrl.Add(item)
        item = __BuildControl__control205()
        __ctrl.Add(item)
        item = __BuildControl__control206()
        __ctrl.Add(item)
        item = __BuildControl__control207()
        __ctrl.Add(item)
        item = __BuildControl__control208()
        __ctrl.Add(item)
        item = __BuildControl__control209()
        __ctrl.Add(item)
        item = __BuildControl__control210()
        __ctrl.Add(item)
        item = __BuildControl__control211()
        __ctrl.Add(item)
        item = __BuildControl__control212()
        __ctrl.Add(item)
        item = __BuildControl__control213()
        __ctrl.Add(item)
        item = __BuildControl__control214()
        __ctrl.Add(item)
        item = __BuildControl__control215()
        __ctrl.Add(item)
        item = __BuildControl__control216()
        __ctrl.Add(item)
        item = __BuildControl__control217()
        __ctrl.Add(item)
        item = __BuildControl__control218()
        __ctrl.Add(item)
        item = __BuildControl__control219()
        __ctrl.Add(item)
        item = __BuildControl__control220()
        __ctrl.Add(item)
        item = __BuildControl__control221()
        __ctrl.Add(item)
        item = __BuildControl__control222()
        __ctrl.Add(item)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As RadComboBox
        Dim combo As New RadComboBox()
        AuthenticationOption = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AuthenticationOption"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.Width = New Unit(335, UnitType.Pixel)
        combo.MaxHeight = New Unit(300, UnitType.Pixel)
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control198(combo.Items)
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadPin() As TextBox
        Dim box As New TextBox()
        ScramblePadPin = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ScramblePadPin"
        box.Visible = True
        box.Width = New Unit(90, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePinButton() As ImageButton
        Dim button As New ImageButton()
        GeneratePinButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GeneratePinButton"
        button.ImageUrl = "~/images/generatepassword.png"
        button.ImageAlign = ImageAlign.AbsMiddle
        button.OnClientClick = ""
        button.ToolTip = "Click to generate a new ScramblePad Pin Number."
        button.TabIndex = CShort(101)
        button.CausesValidation = False
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As Label
        Dim lbl As New Label()
        ScramblePadMinPinLength = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "ScramblePadMinPinLength"
        lbl.Text = "(Minimum length is : )"
        CType(lbl, IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Return lbl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadSettings() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ScramblePadSettings = div
        div.ID = "ScramblePadSettings"
        CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim pin As TextBox
        Dim generateButton As ImageButton
        Dim minLength As Label
        Dim parser As IParserAccessor = CType(div, IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6988, 624, True))
        pin = __BuildControlScramblePadPin()
        parser.AddParsedSubObject(pin)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
        generateButton = __BuildControlGeneratePinButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                    "))
        minLength = __BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(minLength)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                "))
        Return div
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Time-Based"
        item.Value = "0"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Counter-Based"
        item.Value = "1"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator compatible"
        item.Value = "2"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control223(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item As RadComboBoxItem = __BuildControl__control224()
        __ctrl.Add(item)
        item = __BuildControl__control225()
        __ctrl.Add(item)
        item = __BuildControl__control226()
        __ctrl.Add(item)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPType() As RadComboBox
        Dim combo As New RadComboBox()
        OTPType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "OTPType"
        combo.Skin = "Metro"
        combo.CausesValidation = False
        combo.AutoPostBack = True
        combo.Width = New Unit(155, UnitType.Pixel)
        combo.DropDownWidth = New Unit(220, UnitType.Pixel)
        __BuildControl__control223(combo.Items)
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPTimeStep() As TextBox
        Dim box As New TextBox()
        TOTPTimeStep = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TOTPTimeStep"
        box.MaxLength = 100
        box.Width = New Unit(151, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPClockDrift() As TextBox
        Dim box As New TextBox()
        TOTPClockDrift = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TOTPClockDrift"
        box.MaxLength = 100
        box.Width = New Unit(151, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPUserCounter() As TextBox
        Dim box As New TextBox()
        HOTPUserCounter = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HOTPUserCounter"
        box.MaxLength = 100
        box.Width = New Unit(151, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPOTPDigits() As TextBox
        Dim box As New TextBox()
        HOTPOTPDigits = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HOTPOTPDigits"
        box.MaxLength = 100
        box.Width = New Unit(151, UnitType.Pixel)
        box.Text = ""
        Return box
    End Function
End Class
End Namespace
