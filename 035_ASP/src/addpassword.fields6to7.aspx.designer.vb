Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''Builds an instance of control GenericField6.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6">
        __ctrl.ID = "GenericField6"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6TextDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6TextDiv = __ctrl

        '''<control id="GenericField6TextDiv">
        __ctrl.ID = "GenericField6TextDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField6
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6FreeText.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField6FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6FreeText">
        __ctrl.ID = "GenericField6FreeText"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6FreeTextDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6FreeTextDiv = __ctrl

        '''<control id="GenericField6FreeTextDiv">
        __ctrl.ID = "GenericField6FreeTextDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField6FreeText
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6Password.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField6Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6Password">
        __ctrl.ID = "GenericField6Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes.Add("autocomplete", "off")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control CopyClipboard8.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyClipboard8() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard8 = __ctrl

        '''<control id="CopyClipboard8">
        __ctrl.Attributes.Add("class", "multiple")
        __ctrl.ID = "CopyClipboard8"
        __ctrl.Attributes.Add("passwordvalue", "")
        __ctrl.Attributes.Add("title", "Copy to clipboard")
        __ctrl.Attributes.Add("clipValue", "")
        __ctrl.Attributes.Add("commandargument", "GenericField6Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        __ctrl.Attributes.Add("style", "margin-left: 4px; margin-top: 2px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6VisibilityButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField6VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6VisibilityButton">
        __ctrl.ID = "GenericField6VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes.Add("Style", "margin-top: 2px; margin-left: 4px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6GeneratePasswordButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField6GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6GeneratePasswordButton">
        __ctrl.ID = "GenericField6GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes.Add("Style", "margin-left: 5px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6PasswordDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6PasswordDiv = __ctrl

        '''<control id="GenericField6PasswordDiv">
        __ctrl.ID = "GenericField6PasswordDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField6Password
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34912, 372, True))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard8
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField6VisibilityButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField6GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35284, 282, True))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6Select.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField6Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6Select">
        __ctrl.ID = "GenericField6Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6SelectDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6SelectDiv = __ctrl

        '''<control id="GenericField6SelectDiv">
        __ctrl.ID = "GenericField6SelectDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField6Select
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6Radio.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField6Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6Radio">
        __ctrl.ID = "GenericField6Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6RadioDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6RadioDiv = __ctrl

        '''<control id="GenericField6RadioDiv">
        __ctrl.ID = "GenericField6RadioDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl1 = Me.__BuildControlGenericField6Radio
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6DateDateInput.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control179(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)

        '''<control id="GenericField6DateDateInput">
        __ctrl.ID = "GenericField6DateDateInput"

    End Sub

    '''<summary>
    '''Builds an instance of control GenericField6Date.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker

        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.GenericField6Date = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField6Date">
        __ctrl.ID = "GenericField6Date"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __BuildControl__control179(__ctrl.DateInput)


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6DateDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6DateDiv = __ctrl

        '''<control id="GenericField6DateDiv">
        __ctrl.ID = "GenericField6DateDiv"
        __ctrl.Attributes.Add("style", "width: 440px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl1 = Me.__BuildControlGenericField6Date
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField6Div.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField6Div = __ctrl

        '''<control id="GenericField6Div">
        __ctrl.ID = "GenericField6Div"
        __ctrl.Attributes.Add("style", "padding-bottom: 5px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35566, 272, True))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlGenericField6Label
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlGenericField6_Required
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControlGenericField6TextDiv
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlGenericField6FreeTextDiv
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5 = Me.__BuildControlGenericField6PasswordDiv
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Select List Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlGenericField6SelectDiv
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Radio Buttons Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7 = Me.__BuildControlGenericField6RadioDiv
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlGenericField6DateDiv
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7Label.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Label() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.GenericField7Label = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7Label">
        __ctrl.ID = "GenericField7Label"
        __ctrl.Text = "Generic Field 7"


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7_Required.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField7_Required = __ctrl

        '''<control id="GenericField7_Required">
        __ctrl.ID = "GenericField7_Required"
        __ctrl.Attributes.Add("class", "requiredField")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("*"))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7">
        __ctrl.ID = "GenericField7"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7TextDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7TextDiv = __ctrl

        '''<control id="GenericField7TextDiv">
        __ctrl.ID = "GenericField7TextDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField7
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7FreeText.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7FreeText = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7FreeText">
        __ctrl.ID = "GenericField7FreeText"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(408.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(75.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 5


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7FreeTextDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7FreeTextDiv = __ctrl

        '''<control id="GenericField7FreeTextDiv">
        __ctrl.ID = "GenericField7FreeTextDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField7FreeText
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7Password.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Password() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7Password = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7Password">
        __ctrl.ID = "GenericField7Password"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        __ctrl.CssClass = "floatLeft"
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        __ctrl.Attributes.Add("autocomplete", "off")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control CopyClipboard9.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyClipboard9() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard9 = __ctrl

        '''<control id="CopyClipboard9">
        __ctrl.Attributes.Add("class", "multiple")
        __ctrl.ID = "CopyClipboard9"
        __ctrl.Attributes.Add("passwordvalue", "")
        __ctrl.Attributes.Add("title", "Copy to clipboard")
        __ctrl.Attributes.Add("clipValue", "")
        __ctrl.Attributes.Add("commandargument", "GenericField7Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        __ctrl.Attributes.Add("style", "margin-left: 4px; margin-top: 2px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7VisibilityButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7VisibilityButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7VisibilityButton">
        __ctrl.ID = "GenericField7VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ToolTip = "Click to toggle password visibility"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes.Add("Style", "margin-top: 2px; margin-left: 4px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7GeneratePasswordButton.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.GenericField7GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7GeneratePasswordButton">
        __ctrl.ID = "GenericField7GeneratePasswordButton"
        __ctrl.ImageUrl = "~/images/generatepassword.png"
        __ctrl.ToolTip = "Click to generate a new password"
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = False
        __ctrl.Attributes.Add("Style", "margin-left: 5px;")


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7PasswordDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7PasswordDiv = __ctrl

        '''<control id="GenericField7PasswordDiv">
        __ctrl.ID = "GenericField7PasswordDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        __ctrl1 = Me.__BuildControlGenericField7Password
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35838, 372, True))
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlCopyClipboard9
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGenericField7VisibilityButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim __ctrl4 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlGenericField7GeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36210, 282, True))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7Select.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Select() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GenericField7Select = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7Select">
        __ctrl.ID = "GenericField7Select"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"


        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7SelectDiv.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7SelectDiv = __ctrl

        '''<control id="GenericField7SelectDiv">
        __ctrl.ID = "GenericField7SelectDiv"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlGenericField7Select
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    '''<summary>
    '''Builds an instance of control GenericField7Radio.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.GenericField7Radio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        '''<control id="GenericField7Radio">
        __ctrl.ID = "GenericField7Radio"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Return __ctrl
    End Function

End Class
End Namespace
