Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''CopyClipboard11 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard11() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard11 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        Me.CopyClipboard11.ID = "CopyClipboard11"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField9Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField9VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9VisibilityButton.ID = "GenericField9VisibilityButton"
        Me.GenericField9VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Me.GenericField9VisibilityButton.ToolTip = "Click to toggle password visibility"
        Me.GenericField9VisibilityButton.TabIndex = CType(101, Short)
        Me.GenericField9VisibilityButton.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField9GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9GeneratePasswordButton.ID = "GenericField9GeneratePasswordButton"
        Me.GenericField9GeneratePasswordButton.ImageUrl = "~/images/generatepassword.png"
        Me.GenericField9GeneratePasswordButton.ToolTip = "Click to generate a new password"
        Me.GenericField9GeneratePasswordButton.TabIndex = CType(101, Short)
        Me.GenericField9GeneratePasswordButton.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9PasswordDiv = ctrl
        Me.GenericField9PasswordDiv.ID = "GenericField9PasswordDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.__BuildControlGenericField9Password()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37690, 372, True))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlCopyClipboard11()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl2 = Me.__BuildControlGenericField9VisibilityButton()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField9GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38062, 282, True))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField9Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField9Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Select.ID = "GenericField9Select"
        Me.GenericField9Select.Skin = "Metro"
        Me.GenericField9Select.CausesValidation = False
        Me.GenericField9Select.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField9Select.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField9Select.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        Me.GenericField9Select.AllowCustomText = False
        Me.GenericField9Select.MarkFirstMatch = False
        Me.GenericField9Select.OnClientFocus = "OnClientFocus"
        Me.GenericField9Select.OnClientItemsRequested = "onItemsRequested"
        Me.GenericField9Select.OnClientDropDownClosing = "onDropDownClosing"

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9SelectDiv = ctrl
        Me.GenericField9SelectDiv.ID = "GenericField9SelectDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = Me.__BuildControlGenericField9Select()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField9Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField9Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Radio.ID = "GenericField9Radio"
        Me.GenericField9Radio.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.GenericField9Radio.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        Me.GenericField9Radio.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9RadioDiv = ctrl
        Me.GenericField9RadioDiv.ID = "GenericField9RadioDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = Me.__BuildControlGenericField9Radio()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField9DateDateInput control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control182(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField9DateDateInput"

    End Sub

    '''<summary>
    '''GenericField9Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker

        ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField9Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField9Date.ID = "GenericField9Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Me.GenericField9Date.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField9Date.Skin = "Metro"
        __BuildControl__control182(Me.GenericField9Date.DateInput)

        Return ctrl

    End Function

    '''<summary>
    '''GenericField9DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9DateDiv = ctrl
        Me.GenericField9DateDiv.ID = "GenericField9DateDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = Me.__BuildControlGenericField9Date()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField9Div control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9Div = ctrl
        Me.GenericField9Div.ID = "GenericField9Div"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38344, 272, True))

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = Me.__BuildControlGenericField9Label()
        __parser.AddParsedSubObject(__ctrl)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlGenericField9_Required()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>
                        </td>
                        <td style=""vertical-align: top;"">
                            <!-- Text Field -->
                            "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlGenericField9TextDiv()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Free Text Field -->
                            "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField9FreeTextDiv()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Password Field -->
                            "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField9PasswordDiv()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Select List Field -->
                            "))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField9SelectDiv()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Radio Buttons Field -->
                            "))

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlGenericField9RadioDiv()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Date Picker Field -->
                            "))

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField9DateDiv()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                </table>
            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Label() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField10Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Label.ID = "GenericField10Label"
        Me.GenericField10Label.Text = "Generic Field 10"

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField10_Required = ctrl
        Me.GenericField10_Required.ID = "GenericField10_Required"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("*"))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10.ID = "GenericField10"
        Me.GenericField10.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10TextDiv = ctrl
        Me.GenericField10TextDiv.ID = "GenericField10TextDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.__BuildControlGenericField10()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10FreeText control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10FreeText.ID = "GenericField10FreeText"
        Me.GenericField10FreeText.Width = New Global.System.Web.UI.WebControls.Unit(408, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10FreeText.Height = New Global.System.Web.UI.WebControls.Unit(75, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10FreeText.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        Me.GenericField10FreeText.Rows = 5

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10FreeTextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10FreeTextDiv = ctrl
        Me.GenericField10FreeTextDiv.ID = "GenericField10FreeTextDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.__BuildControlGenericField10FreeText()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10Password control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Password() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Password.ID = "GenericField10Password"
        Me.GenericField10Password.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10Password.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Me.GenericField10Password.CssClass = "floatLeft"
        Me.GenericField10Password.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")

        Return ctrl

    End Function

    '''<summary>
    '''CopyClipboard12 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard12() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard12 = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        Me.CopyClipboard12.ID = "CopyClipboard12"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("commandargument", "GenericField10Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField10VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10VisibilityButton.ID = "GenericField10VisibilityButton"
        Me.GenericField10VisibilityButton.ImageUrl = "~/images/zoomin.png"
        Me.GenericField10VisibilityButton.ToolTip = "Click to toggle password visibility"
        Me.GenericField10VisibilityButton.TabIndex = CType(101, Short)
        Me.GenericField10VisibilityButton.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField10GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10GeneratePasswordButton.ID = "GenericField10GeneratePasswordButton"
        Me.GenericField10GeneratePasswordButton.ImageUrl = "~/images/generatepassword.png"
        Me.GenericField10GeneratePasswordButton.ToolTip = "Click to generate a new password"
        Me.GenericField10GeneratePasswordButton.TabIndex = CType(101, Short)
        Me.GenericField10GeneratePasswordButton.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10PasswordDiv = ctrl
        Me.GenericField10PasswordDiv.ID = "GenericField10PasswordDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = Me.__BuildControlGenericField10Password()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38616, 372, True))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlCopyClipboard12()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl2 = Me.__BuildControlGenericField10VisibilityButton()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField10GeneratePasswordButton()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38988, 282, True))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField10Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Select.ID = "GenericField10Select"
        Me.GenericField10Select.Skin = "Metro"
        Me.GenericField10Select.CausesValidation = False
        Me.GenericField10Select.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10Select.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10Select.AllowCustomText = False
        Me.GenericField10Select.MarkFirstMatch = True
        Me.GenericField10Select.OnClientFocus = "OnClientFocus"
        Me.GenericField10Select.OnClientItemsRequested = "onItemsRequested"
        Me.GenericField10Select.OnClientDropDownClosing = "onDropDownClosing"

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10SelectDiv = ctrl
        Me.GenericField10SelectDiv.ID = "GenericField10SelectDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = Me.__BuildControlGenericField10Select()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField10Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Radio.ID = "GenericField10Radio"
        Me.GenericField10Radio.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.GenericField10Radio.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        Me.GenericField10Radio.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10RadioDiv = ctrl
        Me.GenericField10RadioDiv.ID = "GenericField10RadioDiv"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = Me.__BuildControlGenericField10Radio()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

    '''<summary>
    '''GenericField10DateDateInput control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control183(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "GenericField10DateDateInput"

    End Sub

    '''<summary>
    '''GenericField10Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker

        ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField10Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        Me.GenericField10Date.ID = "GenericField10Date"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        Me.GenericField10Date.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.GenericField10Date.Skin = "Metro"
        __BuildControl__control183(Me.GenericField10Date.DateInput)

        Return ctrl

    End Function

    '''<summary>
    '''GenericField10DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField10DateDiv = ctrl
        Me.GenericField10DateDiv.ID = "GenericField10DateDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = Me.__BuildControlGenericField10Date()
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))
        Return ctrl

    End Function

End Class
End Namespace
