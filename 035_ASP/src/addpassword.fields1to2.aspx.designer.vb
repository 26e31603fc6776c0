Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''GenericField1VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField1VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField1GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.Attributes("Style") = "margin-left: 5px;"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1PasswordDiv = __ctrl
        __ctrl.ID = "GenericField1PasswordDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField1Password
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30282, 372, true))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard3
        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField1VisibilityButton
        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField1GeneratePasswordButton
        parser.AddParsedSubObject(__ctrl4)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30654, 282, true))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField1Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = false
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = false
        __ctrl.MarkFirstMatch = false
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1SelectDiv = __ctrl
        __ctrl.ID = "GenericField1SelectDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField1Select
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField1Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1RadioDiv = __ctrl
        __ctrl.ID = "GenericField1RadioDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl1 = Me.__BuildControlGenericField1Radio
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField1DateDateInput"
    End Sub

    '''<summary>
    '''GenericField1Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField1Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Date"
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __BuildControl__control174(__ctrl.DateInput)
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1DateDiv = __ctrl
        __ctrl.ID = "GenericField1DateDiv"
        __ctrl.Attributes("style") = "width: 440px;"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl1 = Me.__BuildControlGenericField1Date
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField1Div control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField1Div = __ctrl
        __ctrl.ID = "GenericField1Div"
        __ctrl.Attributes("style") = "padding-bottom: 5px;"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30936, 272, true))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField1Label
        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlGenericField1_Required
        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>
                        </td>
                        <td style=""vertical-align: top;"">
                            <!-- Text Field -->
                            "))

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField1TextDiv
        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Free Text Field -->
                            "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField1FreeTextDiv
        parser.AddParsedSubObject(__ctrl4)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Password Field -->
                            "))

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField1PasswordDiv
        parser.AddParsedSubObject(__ctrl5)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Select List Field -->
                            "))

        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlGenericField1SelectDiv
        parser.AddParsedSubObject(__ctrl6)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Radio Buttons Field -->
                            "))

        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField1RadioDiv
        parser.AddParsedSubObject(__ctrl7)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("

                            <!-- Date Picker Field -->
                            "))

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField1DateDiv
        parser.AddParsedSubObject(__ctrl8)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                </table>
            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField2Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Label"
        __ctrl.Text = "Generic Field 2"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField2_Required = __ctrl
        __ctrl.ID = "GenericField2_Required"
        __ctrl.Attributes("class") = "requiredField"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("*"))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2TextDiv = __ctrl
        __ctrl.ID = "GenericField2TextDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField2
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2FreeText control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField2FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2FreeText"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(408.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(75.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2FreeTextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2FreeTextDiv = __ctrl
        __ctrl.ID = "GenericField2FreeTextDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField2FreeText
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2Password control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField2Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Password"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes("autocomplete") = "off"
        Return __ctrl
    End Function

    '''<summary>
    '''CopyClipboard4 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCopyClipboard4() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard4 = __ctrl
        __ctrl.Attributes("class") = "multiple"
        __ctrl.ID = "CopyClipboard4"
        __ctrl.Attributes("passwordvalue") = ""
        __ctrl.Attributes("title") = "Copy to clipboard"
        __ctrl.Attributes("clipValue") = ""
        __ctrl.Attributes("commandargument") = "GenericField2Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        __ctrl.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField2VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField2GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101,Short)
        __ctrl.CausesValidation = false
        __ctrl.Attributes("Style") = "margin-left: 5px;"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2PasswordDiv = __ctrl
        __ctrl.ID = "GenericField2PasswordDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">
                                    <tr>
                                        <td style=""width: 290px;"">
                                            "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField2Password
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31208, 372, true))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard4
        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                                    </td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField2VisibilityButton
        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>
                                                    <td valign=""top"">
                                                        "))

        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField2GeneratePasswordButton
        parser.AddParsedSubObject(__ctrl4)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31580, 282, true))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField2Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = false
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = false
        __ctrl.MarkFirstMatch = false
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2SelectDiv = __ctrl
        __ctrl.ID = "GenericField2SelectDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField2Select
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField2Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2RadioDiv = __ctrl
        __ctrl.ID = "GenericField2RadioDiv"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl1 = Me.__BuildControlGenericField2Radio
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control175(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField2DateDateInput"
    End Sub

    '''<summary>
    '''GenericField2Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField2Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Date"
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __BuildControl__control175(__ctrl.DateInput)
        Return __ctrl
    End Function

    '''<summary>
    '''GenericField2DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField2DateDiv = __ctrl
        __ctrl.ID = "GenericField2DateDiv"
        __ctrl.Attributes("style") = "width: 440px;"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                                "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl1 = Me.__BuildControlGenericField2Date
        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("
                            "))

        Return __ctrl
    End Function

End Class
End Namespace
