Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowSelfDestructPassword() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        ShowSelfDestructPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowSelfDestructPassword"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control705(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control709() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control710() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control708(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control709()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control710()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowRemoteSessionPassword() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        ShowRemoteSessionPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowRemoteSessionPassword"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control708(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control712() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "View Access"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control713() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "5"
        item.Text = "Modify Access"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control714() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "10"
        item.Text = "Administrator Access"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control711(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control712()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control713()
        items.Add(item2)
        Dim item3 As System.Web.UI.WebControls.ListItem = __BuildControl__control714()
        items.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnableCompareScreen() As System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As New System.Web.UI.WebControls.CheckBoxList()
        EnableCompareScreen = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableCompareScreen"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control711(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control716() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Show the value of the password fields"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control717() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "2"
        item.Text = "Mask the value of the password fields"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control718() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "3"
        item.Text = "Hide the password fields altogether"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control715(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control716()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control717()
        items.Add(item2)
        Dim item3 As System.Web.UI.WebControls.ListItem = __BuildControl__control718()
        items.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCompareScreenPasswordVisibility() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        CompareScreenPasswordVisibility = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CompareScreenPasswordVisibility"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control715(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control720() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control721() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control719(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control720()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control721()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventPersonalGenerator() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        PreventPersonalGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPersonalGenerator"
        ctrl.AutoPostBack = True
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control719(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        DefaultPasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DefaultPasswordGenerator"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control723() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control724() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control722(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control723()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control724()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventGeneratorChange() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        PreventGeneratorChange = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventGeneratorChange"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control722(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control726() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Allow Bad Passwords"
        item.Value = "5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control727() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Very Poor"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control728() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Weak"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control729() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Average"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control730() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Strong"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control731() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Excellent"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control725(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control726()
        items.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control727()
        items.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control728()
        items.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control729()
        items.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control730()
        items.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control731()
        items.Add(item6)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        BadPasswordStrengthIndicator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordStrengthIndicator"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(225.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control725(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "In Chrome and Firefox, a button will be presented to the user to manually clear the clipboard"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoClearClipboard() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        AutoClearClipboard = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoClearClipboard"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(150.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        PasswordMaskingLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordMaskingLength"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(150.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control733() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "UserName"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control734() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control735() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Notes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control732(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control733()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control734()
        items.Add(item2)
        Dim item3 As System.Web.UI.WebControls.ListItem = __BuildControl__control735()
        items.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As New System.Web.UI.WebControls.CheckBoxList()
        HideFieldsRequestAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideFieldsRequestAccess"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control732(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()
        Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "Guest permissions are applied to a Password List when access to individual password records is granted"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control737() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control738() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control736(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control737()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control738()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        GuestCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GuestCanCreatePasswords"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control736(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control740() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control741() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control739(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control740()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control741()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewCanCreatePasswords() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        ViewCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewCanCreatePasswords"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control739(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control743() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "T"
        item.Selected = True
        item.Text = "Set Time"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control744() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "C"
        item.Text = "Password Complexity"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control745() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "L"
        item.Text = "Password Length"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control742(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control743()
        items.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control744()
        items.Add(item2)
        Dim item3 As System.Web.UI.WebControls.ListItem = __BuildControl__control745()
        items.Add(item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New System.Web.UI.WebControls.RadioButtonList()
        HidePasswordsRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswordsRadioButton"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        __BuildControl__control742(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        AutoHidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoHidePasswords"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(150.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        HP_SetTime = ctrl
        ctrl.ID = "HP_SetTime"
        ctrl.Visible = True
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")
        Dim textBox As System.Web.UI.WebControls.TextBox
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        textBox = __BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        VeryPoorComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VeryPoorComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        WeakComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WeakComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(50.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

End Class
End Namespace
