Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default
    
    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and RADIUS Authentication"
        __ctrl.Value = "20"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control152() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Google Authenticator"
        __ctrl.Value = "5"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "RSA SecurID Authentication"
        __ctrl.Value = "6"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "ScramblePad Authentication"
        __ctrl.Value = "7"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Email Temporary Pin Code"
        __ctrl.Value = "10"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "AuthAnvil Authentication"
        __ctrl.Value = "12"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Duo Push Authentication"
        __ctrl.Value = "14"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "SafeNet Authentication"
        __ctrl.Value = "16"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "One-Time Password"
        __ctrl.Value = "18"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Separate Password"
        __ctrl.Value = "8"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "SAML2 Authentication"
        __ctrl.Value = "19"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "RADIUS Authentication"
        __ctrl.Value = "21"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control140(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control141
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control142
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control143
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control144
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control145
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control146
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control147
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control148
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control149
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control150
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control151
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control152
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control153
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control154
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control155
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control156
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control157
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control158
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control159
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control160
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control161
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control162
        __ctrl.Add(__ctrl22)
    End Sub
    
    '''<summary>
    '''__BuildControlDeniedIPAuthOption control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDeniedIPAuthOption() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.DeniedIPAuthOption = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DeniedIPAuthOption"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = false
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(330)
        __ctrl.MaxHeight = System.Web.UI.WebControls.Unit.Pixel(300)
        Me.__BuildControl__control140(__ctrl.Items)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlRemoteInactivityTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRemoteInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.RemoteInactivityTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RemoteInactivityTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(230)
        __ctrl.Text = "0"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlAPIAllowedIPRanges control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAPIAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.APIAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "APIAllowedIPRanges"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(950)
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlEmergencyAllowedIPRanges control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmergencyAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.EmergencyAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EmergencyAllowedIPRanges"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(950)
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlAllowedIPPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowedIPPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.AllowedIPPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AllowedIPPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24878, 1287, true))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlAllowedIPRanges
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26165, 498, true))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlDeniedIPAuthOption
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <br /><br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <strong>Inactivity "& _ 
                    "Time Out for sessions outside the Allowed IP Ranges above (mins)</strong>:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            <br />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                           "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.TextBox
        __ctrl3 = Me.__BuildControlRemoteInactivityTimeout
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26663, 882, true))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlAPIAllowedIPRanges
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27545, 724, true))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.TextBox
        __ctrl5 = Me.__BuildControlEmergencyAllowedIPRanges
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </tr>"& _ 
                    Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            </table>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </fieldset>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlLabel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label2"
        __ctrl.Text = "API Key"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlAPIKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "APIKey"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(300)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlGenerateNewKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenerateNewKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.GenerateNewKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Generate New Key"))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control163(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''__BuildControlPreventAPIKeyQS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPreventAPIKeyQS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.PreventAPIKeyQS = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PreventAPIKeyQS"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control163(__ctrl.Items)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control166(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control168
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''__BuildControlAllowPreventAuditing control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowPreventAuditing() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AllowPreventAuditing = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AllowPreventAuditing"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control166(__ctrl.Items)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlAPIPermissionsButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAPIPermissionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.APIPermissionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "APIPermissionsButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Set Permissions"
        __ctrl.CausesValidation = false
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel1() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label1"
        __ctrl.Text = "API Key"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlHostsAPIKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHostsAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.HostsAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HostsAPIKey"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(300)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlGenerateNewHostsKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenerateNewHostsKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.GenerateNewHostsKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewHostsKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Generate New Key"))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlLabel3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label3"
        __ctrl.Text = "API Key"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlPasswordGeneratorAPIKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordGeneratorAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PasswordGeneratorAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordGeneratorAPIKey"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(300)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlGenerateNewPGKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenerateNewPGKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.GenerateNewPGKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewPGKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Generate New Key"))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlAPIKeyPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "APIKeyPage"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28269, 651, true))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlLabel2
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td valign="& _ 
                    """top"" style=""height: 35px;"">"))
        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlAPIKey
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl3 = Me.__BuildControlGenerateNewKeyButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28920, 878, true))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlPreventAPIKeyQS
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 <br />"& _ 
                    Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                   <strong>Allow the use of the 'PreventAuditing' parameter when retrieving passwords via the API:</strong>&nbsp;<br />"& _ 
                    Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        Dim __ctrl5 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl5 = Me.__BuildControlAllowPreventAuditing
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29798, 407, true))
        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlAPIPermissionsButton
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30205, 607, true))
        Dim __ctrl7 As Global.System.Web.UI.WebControls.Label
        __ctrl7 = Me.__BuildControlLabel1
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td valign="& _ 
                    """top"" style=""height: 35px;"">"))
        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControlHostsAPIKey
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))
        Dim __ctrl9 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl9 = Me.__BuildControlGenerateNewHostsKeyButton
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30812, 1023, true))
        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControlLabel3
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                </td>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                <td valign="& _ 
                    """top"" style=""height: 35px;"">"))
        Dim __ctrl11 As Global.System.Web.UI.WebControls.TextBox
        __ctrl11 = Me.__BuildControlPasswordGeneratorAPIKey
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))
        Dim __ctrl12 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl12 = Me.__BuildControlGenerateNewPGKeyButton
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31835, 519, true))
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control170() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Passthrough AD Authentication"
        __ctrl.Value = "0"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD Authentication"
        __ctrl.Value = "1"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and Google Authenticator"
        __ctrl.Value = "2"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and RSA SecurID Authentication"
        __ctrl.Value = "3"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        __ctrl.Value = "9"
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        __ctrl.Value = "11"
        Return __ctrl
    End Function
    
End Class
End Namespace
