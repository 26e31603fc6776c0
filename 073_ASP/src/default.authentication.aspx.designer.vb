Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Control __BuildControl__control177.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and Duo Push Authentication"

        __ctrl.Value = "13"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control178.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and SafeNet Authentication"

        __ctrl.Value = "15"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control179.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and One-Time Password"

        __ctrl.Value = "17"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control180.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and RADIUS Authentication"

        __ctrl.Value = "20"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control181.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Google Authenticator"

        __ctrl.Value = "5"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control182.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "RSA SecurID Authentication"

        __ctrl.Value = "6"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control183.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ScramblePad Authentication"

        __ctrl.Value = "7"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control184.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Email Temporary Pin Code"

        __ctrl.Value = "10"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control185.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "AuthAnvil Authentication"

        __ctrl.Value = "12"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control186.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Duo Push Authentication"

        __ctrl.Value = "14"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control187.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "SafeNet Authentication"

        __ctrl.Value = "16"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control188.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "One-Time Password"

        __ctrl.Value = "18"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control189.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Separate Password"

        __ctrl.Value = "8"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control190.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "SAML2 Authentication"

        __ctrl.Value = "19"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control191.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "RADIUS Authentication"

        __ctrl.Value = "21"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control169.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control169(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control170

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control171

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control172

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control173

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control174

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control175

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control176

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control177

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl9 = Me.__BuildControl__control178

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl10 = Me.__BuildControl__control179

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl11 = Me.__BuildControl__control180

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl12 = Me.__BuildControl__control181

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl13 = Me.__BuildControl__control182

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl14 = Me.__BuildControl__control183

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl15 = Me.__BuildControl__control184

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl16 = Me.__BuildControl__control185

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl17 = Me.__BuildControl__control186

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl18 = Me.__BuildControl__control187

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl19 = Me.__BuildControl__control188

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl20 = Me.__BuildControl__control189

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl21 = Me.__BuildControl__control190

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl22 = Me.__BuildControl__control191

        __ctrl.Add(__ctrl22)
    End Sub

    '''<summary>
    '''Control __BuildControlAuthenticationOption.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AuthenticationOption = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AuthenticationOption"

        __ctrl.Skin = "Metro"

        __ctrl.CausesValidation = False

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")

        Me.__BuildControl__control169(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control193.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control193() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Selected = True

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control194.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control194() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control192.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control193

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control194

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''Control __BuildControlAutoPopManualUserID.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAutoPopManualUserID() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.AutoPopManualUserID = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AutoPopManualUserID"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control192(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control196.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control196() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control197.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control195.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control196

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control197

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''Control __BuildControlShowDomainsLoginScreens.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowDomainsLoginScreens() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ShowDomainsLoginScreens = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ShowDomainsLoginScreens"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control195(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control199.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control199() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control200.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control200() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control198.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control198(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control199

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control200

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''Control __BuildControlTwoStepADAuthentication.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTwoStepADAuthentication() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.TwoStepADAuthentication = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TwoStepADAuthentication"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control198(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control202.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control202() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control203.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control203() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control201.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control201(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control202

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control203

        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''Control __BuildControlDisableFormsPasswordResets.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDisableFormsPasswordResets() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.DisableFormsPasswordResets = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DisableFormsPasswordResets"

        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        Me.__BuildControl__control201(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlBruteForceAttempts.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBruteForceAttempts() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.BruteForceAttempts = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BruteForceAttempts"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlTOTPMaxClockDrift.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTOTPMaxClockDrift() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.TOTPMaxClockDrift = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TOTPMaxClockDrift"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlTOTPDefaultTimeStep.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTOTPDefaultTimeStep() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.TOTPDefaultTimeStep = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TOTPDefaultTimeStep"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlHOTPLookAheadWindowSize.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HOTPLookAheadWindowSize = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HOTPLookAheadWindowSize"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlHOTPDefaultOTPDigits.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.HOTPDefaultOTPDigits = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "HOTPDefaultOTPDigits"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSAMLCertificate.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SAMLCertificate = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SAMLCertificate"

        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine

        __ctrl.Rows = 7

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSAMLIDPTargetURL.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SAMLIDPTargetURL = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SAMLIDPTargetURL"

        __ctrl.MaxLength = 1000

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSAMLIDPIssuerURL.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SAMLIDPIssuerURL = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SAMLIDPIssuerURL"

        __ctrl.MaxLength = 1000

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSServerIP.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSServerIP() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSServerIP = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSServerIP"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSServerPort.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSServerPort() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSServerPort = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSServerPort"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSSecret.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSSecret() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSSecret = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSSecret"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSRetries.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSRetries() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSRetries = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSRetries"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSSendTimeout.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSSendTimeout() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSSendTimeout = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSSendTimeout"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSReceiveTimeout.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSReceiveTimeout() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSReceiveTimeout = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSReceiveTimeout"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRADIUSTTL.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRADIUSTTL() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.RADIUSTTL = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RADIUSTTL"

        __ctrl.MaxLength = 100

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Text = ""

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control205.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control205() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "True"

        __ctrl.Selected = True

        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control206.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control206() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "False"

        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control204.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control204(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control205

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control206

        __ctrl.Add(__ctrl2)
    End Sub

End Class
End Namespace
