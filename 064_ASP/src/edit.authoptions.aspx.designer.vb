Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Google Authenticator"
        tmp.Value = "5"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "RSA SecurID Authentication"
        tmp.Value = "6"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "ScramblePad Authentication"
        tmp.Value = "7"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Email Temporary Pin Code"
        tmp.Value = "10"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "AuthAnvil Authentication"
        tmp.Value = "12"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Duo Push Authentication"
        tmp.Value = "14"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control220 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "SafeNet Authentication"
        tmp.Value = "16"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control221 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "One-Time Password"
        tmp.Value = "18"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Separate Password"
        tmp.Value = "8"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control223 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "SAML2 Authentication"
        tmp.Value = "19"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "RADIUS Authentication"
        tmp.Value = "21"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control200 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control201
        __ctrl.Add(ctrl)
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = Me.__BuildControl__control202
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = Me.__BuildControl__control203
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl3 = Me.__BuildControl__control204
        __ctrl.Add(ctrl3)
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl4 = Me.__BuildControl__control205
        __ctrl.Add(ctrl4)
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl5 = Me.__BuildControl__control206
        __ctrl.Add(ctrl5)
        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl6 = Me.__BuildControl__control207
        __ctrl.Add(ctrl6)
        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl7 = Me.__BuildControl__control208
        __ctrl.Add(ctrl7)
        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl8 = Me.__BuildControl__control209
        __ctrl.Add(ctrl8)
        Dim ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl9 = Me.__BuildControl__control210
        __ctrl.Add(ctrl9)
        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl10 = Me.__BuildControl__control211
        __ctrl.Add(ctrl10)
        Dim ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl11 = Me.__BuildControl__control212
        __ctrl.Add(ctrl11)
        Dim ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl12 = Me.__BuildControl__control213
        __ctrl.Add(ctrl12)
        Dim ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl13 = Me.__BuildControl__control214
        __ctrl.Add(ctrl13)
        Dim ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl14 = Me.__BuildControl__control215
        __ctrl.Add(ctrl14)
        Dim ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl15 = Me.__BuildControl__control216
        __ctrl.Add(ctrl15)
        Dim ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl16 = Me.__BuildControl__control217
        __ctrl.Add(ctrl16)
        Dim ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl17 = Me.__BuildControl__control218
        __ctrl.Add(ctrl17)
        Dim ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl18 = Me.__BuildControl__control219
        __ctrl.Add(ctrl18)
        Dim ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl19 = Me.__BuildControl__control220
        __ctrl.Add(ctrl19)
        Dim ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl20 = Me.__BuildControl__control221
        __ctrl.Add(ctrl20)
        Dim ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl21 = Me.__BuildControl__control222
        __ctrl.Add(ctrl21)
        Dim ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl22 = Me.__BuildControl__control223
        __ctrl.Add(ctrl22)
        Dim ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl23 = Me.__BuildControl__control224
        __ctrl.Add(ctrl23)
    End Sub

    '''<summary>
    '''__BuildControlAuthenticationOption builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        Dim tmp As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox

        'Set the "instance" variable.
        Me.AuthenticationOption = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "AuthenticationOption"
        tmp.Skin = "Metro"
        tmp.CausesValidation = false
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")

        'Setup child properties.

        __BuildControl__control200(tmp.Items)

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlScramblePadPin builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScramblePadPin() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.ScramblePadPin = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "ScramblePadPin"
        tmp.Visible = true
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        tmp.Enabled = false

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlEmailScramblePadPinButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEmailScramblePadPinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.EmailScramblePadPinButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "EmailScramblePadPinButton"
        tmp.Text = "Email"
        tmp.ToolTip = "Email the user their Pin Number"
        tmp.CausesValidation = false
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGeneratePinButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGeneratePinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.GeneratePinButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "GeneratePinButton"
        tmp.Text = "New"
        tmp.ToolTip = "Click to generate a new ScramblePad Pin Number - this will be saved as soon as you" & _ 
            " generate the pin."
        tmp.CausesValidation = false
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlClearPinButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClearPinButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.ClearPinButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "ClearPinButton"
        tmp.Text = "Clear"
        tmp.ToolTip = "Click to clear the user's Pin Number"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlScramblePadMinPinLength builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScramblePadMinPinLength() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        Dim tmp As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label

        'Set the "instance" variable.
        Me.ScramblePadMinPinLength = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "ScramblePadMinPinLength"
        tmp.Text = "(Minimum length is : )"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 5px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlScramblePadSettings builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScramblePadSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim tmp As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        'Set the "instance" variable.
        Me.ScramblePadSettings = tmp

        'Setup properties.
        tmp.ID = "ScramblePadSettings"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")

        'Setup child properties.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(tmp,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4103, 431, true))

        Dim ctrl0 As Global.System.Web.UI.WebControls.TextBox
        ctrl0 = Me.__BuildControlScramblePadPin
        parser.AddParsedSubObject(ctrl0)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 "))

        Dim ctrl1 As Global.Telerik.Web.UI.RadButton
        ctrl1 = Me.__BuildControlEmailScramblePadPinButton
        parser.AddParsedSubObject(ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 "))

        Dim ctrl2 As Global.Telerik.Web.UI.RadButton
        ctrl2 = Me.__BuildControlGeneratePinButton
        parser.AddParsedSubObject(ctrl2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 "))

        Dim ctrl3 As Global.Telerik.Web.UI.RadButton
        ctrl3 = Me.__BuildControlClearPinButton
        parser.AddParsedSubObject(ctrl3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "    "))

        Dim ctrl4 As Global.System.Web.UI.WebControls.Label
        ctrl4 = Me.__BuildControlScramblePadMinPinLength
        parser.AddParsedSubObject(ctrl4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br />                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control226() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Time-Based"
        tmp.Value = "0"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control227 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Counter-Based"
        tmp.Value = "1"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        Dim tmp As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.Text = "Google Authenticator compatible"
        tmp.Value = "2"

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control225(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control226
        __ctrl.Add(ctrl)
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl1 = Me.__BuildControl__control227
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl2 = Me.__BuildControl__control228
        __ctrl.Add(ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlOTPType builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOTPType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        Dim tmp As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox

        'Set the "instance" variable.
        Me.OTPType = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "OTPType"
        tmp.Skin = "Metro"
        tmp.CausesValidation = false
        tmp.AutoPostBack = true
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(155, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        'Setup child properties.

        __BuildControl__control225(tmp.Items)

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlTOTPTimeStep builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTOTPTimeStep() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.TOTPTimeStep = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "TOTPTimeStep"
        tmp.MaxLength = 100
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(151, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Text = ""

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlTOTPClockDrift builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTOTPClockDrift() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.TOTPClockDrift = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "TOTPClockDrift"
        tmp.MaxLength = 100
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(151, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Text = ""

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHOTPUserCounter builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHOTPUserCounter() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.HOTPUserCounter = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "HOTPUserCounter"
        tmp.MaxLength = 100
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(151, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Text = ""

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlHOTPOTPDigits builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHOTPOTPDigits() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.HOTPOTPDigits = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "HOTPOTPDigits"
        tmp.MaxLength = 100
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(151, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Text = ""

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel19 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel19() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        Dim tmp As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label

        'Set the "instance" variable.
        Me.Label19 = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "Label19"
        tmp.Font.Bold = true
        tmp.Text = "Secret Key: "

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlOTPSecretKey builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOTPSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.OTPSecretKey = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "OTPSecretKey"
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlShowOTPSecretButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.ShowOTPSecretButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "ShowOTPSecretButton"
        tmp.Text = "Show"
        tmp.ToolTip = "Click to show your Secret Key"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlGenerateOTPSecretButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenerateOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.GenerateOTPSecretButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "GenerateOTPSecretButton"
        tmp.Text = "Generate"
        tmp.ToolTip = "Click to generate a new random Secret Key"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlClearOTPSecretButton builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClearOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As Global.Telerik.Web.UI.RadButton

        Dim tmp As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton

        'Set the "instance" variable.
        Me.ClearOTPSecretButton = tmp

        'Start build the object.
        tmp.SkinID = "Metro"
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "ClearOTPSecretButton"
        tmp.Text = "Clear"
        tmp.ToolTip = "Click to clear the user's Secret Key"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control229(ByVal __ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)
    End Sub

    '''<summary>
    '''__BuildControlOTPBarcode builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOTPBarcode() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As Global.Telerik.Web.UI.RadBarcode

        Dim tmp As Global.Telerik.Web.UI.RadBarcode = New Global.Telerik.Web.UI.RadBarcode

        'Set the "instance" variable.
        Me.OTPBarcode = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "OTPBarcode"
        tmp.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Height = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")

        'Setup child properties.

        __BuildControl__control229(tmp.QRCodeSettings)

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlOneTimePasswordSettings builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOneTimePasswordSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim tmp As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        'Set the "instance" variable.
        Me.OneTimePasswordSettings = tmp

        'Setup properties.
        tmp.ID = "OneTimePasswordSettings"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")

        'Setup child properties.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(tmp,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4534, 1133, true))

        Dim ctrl0 As Global.Telerik.Web.UI.RadComboBox
        ctrl0 = Me.__BuildControlOTPType
        parser.AddParsedSubObject(ctrl0)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5667, 579, true))

        Dim ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ctrl1 = Me.__BuildControlTOTPTimeStep
        parser.AddParsedSubObject(ctrl1)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6246, 614, true))

        Dim ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ctrl2 = Me.__BuildControlTOTPClockDrift
        parser.AddParsedSubObject(ctrl2)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6860, 633, true))

        Dim ctrl3 As Global.System.Web.UI.WebControls.TextBox
        ctrl3 = Me.__BuildControlHOTPUserCounter
        parser.AddParsedSubObject(ctrl3)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7493, 630, true))

        Dim ctrl4 As Global.System.Web.UI.WebControls.TextBox
        ctrl4 = Me.__BuildControlHOTPOTPDigits
        parser.AddParsedSubObject(ctrl4)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8123, 541, true))

        Dim ctrl5 As Global.System.Web.UI.WebControls.Label
        ctrl5 = Me.__BuildControlLabel19
        parser.AddParsedSubObject(ctrl5)

        Dim ctrl6 As Global.System.Web.UI.WebControls.TextBox
        ctrl6 = Me.__BuildControlOTPSecretKey
        parser.AddParsedSubObject(ctrl6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrl7 As Global.Telerik.Web.UI.RadButton
        ctrl7 = Me.__BuildControlShowOTPSecretButton
        parser.AddParsedSubObject(ctrl7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrl8 As Global.Telerik.Web.UI.RadButton
        ctrl8 = Me.__BuildControlGenerateOTPSecretButton
        parser.AddParsedSubObject(ctrl8)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrl9 As Global.Telerik.Web.UI.RadButton
        ctrl9 = Me.__BuildControlClearOTPSecretButton
        parser.AddParsedSubObject(ctrl9)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""vertical-align: top; padding-left: 40px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        Dim ctrl10 As Global.Telerik.Web.UI.RadBarcode
        ctrl10 = Me.__BuildControlOTPBarcode
        parser.AddParsedSubObject(ctrl10)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8664, 349, true))

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSUserName builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRADIUSUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        Dim tmp As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox

        'Set the "instance" variable.
        Me.RADIUSUserName = tmp

        'Start build the object.
        tmp.ApplyStyleSheetSkin(Me)

        'Setup properties.
        tmp.ID = "RADIUSUserName"
        tmp.Visible = true
        tmp.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tmp.Text = ""
        tmp.MaxLength = 100

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRADIUSSettings builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRADIUSSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim tmp As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        'Set the "instance" variable.
        Me.RADIUSSettings = tmp

        'Setup properties.
        tmp.ID = "RADIUSSettings"
        CType(tmp,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")

        'Setup child properties.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(tmp,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9013, 412, true))

        Dim ctrl0 As Global.System.Web.UI.WebControls.TextBox
        ctrl0 = Me.__BuildControlRADIUSUserName
        parser.AddParsedSubObject(ctrl0)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        'Return the object.
        ctrl = tmp
        Return ctrl
    End Function

End Class
End Namespace
