Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''__BuildControlPasswordResetDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PasswordResetDiv = ctrl
        ctrl.ID = "PasswordResetDiv"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 22px;")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div style=""float: left; width: 140px;"">"))

        Dim Label5 As Global.System.Web.UI.WebControls.Label

        Label5 = Me.__BuildControlLabel5()
        parser.AddParsedSubObject(Label5)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox

        PasswordResetEnabled = Me.__BuildControlPasswordResetEnabled()
        parser.AddParsedSubObject(PasswordResetEnabled)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Enable Password Resets option for these account(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __BuildControlPasswordResetDiv = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label()

        Me.Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label1"
        ctrl.Text = "Account Heartbeat"
        __BuildControlLabel1 = ctrl
    End Function

    '''<summary>
    '''__BuildControlHeartbeatEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHeartbeatEnabled() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox()

        Me.HeartbeatEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HeartbeatEnabled"
        ctrl.AutoPostBack = true
        ctrl.Checked = true
        __BuildControlHeartbeatEnabled = ctrl
    End Function

    '''<summary>
    '''__BuildControlAccountHeartbeatDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAccountHeartbeatDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.AccountHeartbeatDiv = ctrl
        ctrl.ID = "AccountHeartbeatDiv"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 22px;")
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div style=""float: left; width: 140px;"">"))

        Dim Label1 As Global.System.Web.UI.WebControls.Label

        Label1 = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(Label1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim HeartbeatEnabled As Global.System.Web.UI.WebControls.CheckBox

        HeartbeatEnabled = Me.__BuildControlHeartbeatEnabled()
        parser.AddParsedSubObject(HeartbeatEnabled)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Enable Account Heartbeat option for these account(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __BuildControlAccountHeartbeatDiv = ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView()

        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadPageView1"
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5699, 552, true))

        Dim AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        AccountTypeDiv = Me.__BuildControlAccountTypeDiv()
        parser.AddParsedSubObject(AccountTypeDiv)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ExpiryDateDiv = Me.__BuildControlExpiryDateDiv()
        parser.AddParsedSubObject(ExpiryDateDiv)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        Dim PasswordResetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        PasswordResetDiv = Me.__BuildControlPasswordResetDiv()
        parser.AddParsedSubObject(PasswordResetDiv)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim AccountHeartbeatDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        AccountHeartbeatDiv = Me.__BuildControlAccountHeartbeatDiv()
        parser.AddParsedSubObject(AccountHeartbeatDiv)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __BuildControlRadPageView1 = ctrl
    End Function

    '''<summary>
    '''__BuildControlChangeCheckBox1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChangeCheckBox1() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox()

        Me.ChangeCheckBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ChangeCheckBox1"
        ctrl.AutoPostBack = true
        __BuildControlChangeCheckBox1 = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel4() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label()

        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label4"
        ctrl.Text = "Password Reset Script"
        __BuildControlLabel4 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "-- Make No Changes to Selected Password Reset Scripts --"
        ctrl.Font.Italic = true
        ctrl.Value = ""
        __BuildControl__control51 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "-- Not Required --"
        ctrl.Font.Italic = true
        ctrl.Value = "0"
        __BuildControl__control52 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control51

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control52

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlScripts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScripts() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()

        Me.Scripts = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Scripts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CausesValidation = false
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = true
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = false
        ctrl.MarkFirstMatch = false
        ctrl.DataTextField = "Description"
        Me.__BuildControl__control50(ctrl.Items)
        __BuildControlScripts = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel15() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label()

        Me.Label15= ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label15"
        ctrl.Text = "Privileged Account"
        __BuildControlLabel15 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "-- Make No Changes to Selected Privileged Account Credentials --"
        ctrl.Font.Italic = true
        ctrl.Value = ""
        __BuildControl__control54 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control54

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlPrivilegedAccounts control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPrivilegedAccounts() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()

        Me.PrivilegedAccounts = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PrivilegedAccounts"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(415.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.NoWrap = true
        Me.__BuildControl__control53(ctrl.Items)
        __BuildControlPrivilegedAccounts = ctrl
    End Function

    '''<summary>
    '''__BuildControlChangeCheckBox2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChangeCheckBox2() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox()

        Me.ChangeCheckBox2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ChangeCheckBox2"
        ctrl.AutoPostBack = true
        __BuildControlChangeCheckBox2 = ctrl
    End Function

    '''<summary>
    '''__BuildControlEnablePasswordResetSchedule control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEnablePasswordResetSchedule() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox
        ctrl = New System.Web.UI.WebControls.CheckBox()

        Me.EnablePasswordResetSchedule = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "EnablePasswordResetSchedule"
        ctrl.AutoPostBack = false
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        __BuildControlEnablePasswordResetSchedule = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "00"
        ctrl.Value = "00"
        __BuildControl__control56 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "01"
        ctrl.Value = "01"
        __BuildControl__control57 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "02"
        ctrl.Value = "02"
        __BuildControl__control58 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "03"
        ctrl.Value = "03"
        __BuildControl__control59 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "04"
        ctrl.Value = "04"
        __BuildControl__control60 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "05"
        ctrl.Value = "05"
        __BuildControl__control61 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "06"
        ctrl.Value = "06"
        __BuildControl__control62 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "07"
        ctrl.Value = "07"
        __BuildControl__control63 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "08"
        ctrl.Value = "08"
        __BuildControl__control64 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "09"
        ctrl.Value = "09"
        __BuildControl__control65 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "10"
        ctrl.Value = "10"
        __BuildControl__control66 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "11"
        ctrl.Value = "11"
        __BuildControl__control67 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "12"
        ctrl.Value = "12"
        __BuildControl__control68 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "13"
        ctrl.Value = "13"
        __BuildControl__control69 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "14"
        ctrl.Value = "14"
        __BuildControl__control70 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "15"
        ctrl.Value = "15"
        __BuildControl__control71 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "16"
        ctrl.Value = "16"
        __BuildControl__control72 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "17"
        ctrl.Value = "17"
        __BuildControl__control73 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "18"
        ctrl.Value = "18"
        __BuildControl__control74 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "19"
        ctrl.Value = "19"
        __BuildControl__control75 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "20"
        ctrl.Value = "20"
        __BuildControl__control76 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "21"
        ctrl.Value = "21"
        __BuildControl__control77 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "22"
        ctrl.Value = "22"
        __BuildControl__control78 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "23"
        ctrl.Value = "23"
        __BuildControl__control79 = ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control55(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control56

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control57

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control58

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control59

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control60

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control62

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control63

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control64

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control65

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control66

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control67

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control68

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control69

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control70

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control71

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control73

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control74

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control75

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control76

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control77

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control78

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control79

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlAG_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAG_HourRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox
        ctrl = New Telerik.Web.UI.RadComboBox()

        Me.AG_HourRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "AG_HourRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control55(ctrl.Items)
        __BuildControlAG_HourRadComboBox = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "00"
        ctrl.Value = "00"
        __BuildControl__control81 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "01"
        ctrl.Value = "01"
        __BuildControl__control82 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "02"
        ctrl.Value = "02"
        __BuildControl__control83 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "03"
        ctrl.Value = "03"
        __BuildControl__control84 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "04"
        ctrl.Value = "04"
        __BuildControl__control85 = ctrl
    End Function

End Class
End Namespace
