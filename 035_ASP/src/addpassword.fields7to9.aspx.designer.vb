Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControlGenericField7RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField7RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField7RadioDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7RadioDiv = GenericField7RadioDiv
        GenericField7RadioDiv.ID = "GenericField7RadioDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField7RadioDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField7Radio
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField7RadioDiv
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control180(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField7DateDateInput"
    End Sub

    '''<summary>
    '''__BuildControlGenericField7Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim GenericField7Date As Global.Telerik.Web.UI.RadDatePicker
        GenericField7Date = New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField7Date = GenericField7Date
        GenericField7Date.ApplyStyleSheetSkin(Me)
        GenericField7Date.ID = "GenericField7Date"
        GenericField7Date.Attributes("Style") = "vertical-align: middle;"
        GenericField7Date.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField7Date.Skin = "Metro"
        Me.__BuildControl__control180(GenericField7Date.DateInput)
        Return GenericField7Date
    End Function

    '''<summary>
    '''__BuildControlGenericField7DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField7DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField7DateDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7DateDiv = GenericField7DateDiv
        GenericField7DateDiv.ID = "GenericField7DateDiv"
        GenericField7DateDiv.Attributes("style") = "width: 440px;"
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField7DateDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField7Date
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField7DateDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField7Div control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField7Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField7Div = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField7Div = GenericField7Div
        GenericField7Div.ID = "GenericField7Div"
        GenericField7Div.Attributes("style") = "padding-bottom: 5px;"
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField7Div, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36492, 272, True))
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = Me.__BuildControlGenericField7Label
        parsedSubObject.AddParsedSubObject(ctrl)
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl1 = Me.__BuildControlGenericField7_Required
        parsedSubObject.AddParsedSubObject(ctrl1)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl2 = Me.__BuildControlGenericField7TextDiv
        parsedSubObject.AddParsedSubObject(ctrl2)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl3 = Me.__BuildControlGenericField7FreeTextDiv
        parsedSubObject.AddParsedSubObject(ctrl3)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl4 = Me.__BuildControlGenericField7PasswordDiv
        parsedSubObject.AddParsedSubObject(ctrl4)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl5 = Me.__BuildControlGenericField7SelectDiv
        parsedSubObject.AddParsedSubObject(ctrl5)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl6 = Me.__BuildControlGenericField7RadioDiv
        parsedSubObject.AddParsedSubObject(ctrl6)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl7 = Me.__BuildControlGenericField7DateDiv
        parsedSubObject.AddParsedSubObject(ctrl7)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Return GenericField7Div
    End Function

    '''<summary>
    '''__BuildControlGenericField8Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Label() As Global.System.Web.UI.WebControls.Label
        Dim GenericField8Label As Global.System.Web.UI.WebControls.Label
        GenericField8Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField8Label = GenericField8Label
        GenericField8Label.ApplyStyleSheetSkin(Me)
        GenericField8Label.ID = "GenericField8Label"
        GenericField8Label.Text = "Generic Field 8"
        Return GenericField8Label
    End Function

    '''<summary>
    '''__BuildControlGenericField8_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField8_Required = GenericField8_Required
        GenericField8_Required.ID = "GenericField8_Required"
        GenericField8_Required.Attributes("class") = "requiredField"
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8_Required, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("*"))
        Return GenericField8_Required
    End Function

    '''<summary>
    '''__BuildControlGenericField8 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField8 As Global.System.Web.UI.WebControls.TextBox
        GenericField8 = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8 = GenericField8
        GenericField8.ApplyStyleSheetSkin(Me)
        GenericField8.ID = "GenericField8"
        GenericField8.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return GenericField8
    End Function

    '''<summary>
    '''__BuildControlGenericField8TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8TextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8TextDiv = GenericField8TextDiv
        GenericField8TextDiv.ID = "GenericField8TextDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8TextDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField8
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField8TextDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField8FreeText control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField8FreeText As Global.System.Web.UI.WebControls.TextBox
        GenericField8FreeText = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8FreeText = GenericField8FreeText
        GenericField8FreeText.ApplyStyleSheetSkin(Me)
        GenericField8FreeText.ID = "GenericField8FreeText"
        GenericField8FreeText.Width = New Global.System.Web.UI.WebControls.Unit(408, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8FreeText.Height = New Global.System.Web.UI.WebControls.Unit(75, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8FreeText.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        GenericField8FreeText.Rows = 5
        Return GenericField8FreeText
    End Function

    '''<summary>
    '''__BuildControlGenericField8FreeTextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8FreeTextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8FreeTextDiv = GenericField8FreeTextDiv
        GenericField8FreeTextDiv.ID = "GenericField8FreeTextDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8FreeTextDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField8FreeText
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField8FreeTextDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField8Password control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Password() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField8Password As Global.System.Web.UI.WebControls.TextBox
        GenericField8Password = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8Password = GenericField8Password
        GenericField8Password.ApplyStyleSheetSkin(Me)
        GenericField8Password.ID = "GenericField8Password"
        GenericField8Password.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8Password.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        GenericField8Password.CssClass = "floatLeft"
        GenericField8Password.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        GenericField8Password.Attributes("autocomplete") = "off"
        Return GenericField8Password
    End Function

    '''<summary>
    '''__BuildControlCopyClipboard10 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard10() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim CopyClipboard10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        CopyClipboard10 = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.CopyClipboard10 = CopyClipboard10
        CopyClipboard10.Attributes("class") = "multiple"
        CopyClipboard10.ID = "CopyClipboard10"
        CopyClipboard10.Attributes("passwordvalue") = ""
        CopyClipboard10.Attributes("title") = "Copy to clipboard"
        CopyClipboard10.Attributes("clipValue") = ""
        CopyClipboard10.Attributes("commandargument") = "GenericField8Password¿Filler_So_Split_Works_In_Clipboard.min.js"
        CopyClipboard10.Attributes("style") = "margin-left: 4px; margin-top: 2px;"
        Return CopyClipboard10
    End Function

    '''<summary>
    '''__BuildControlGenericField8VisibilityButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8VisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim GenericField8VisibilityButton As Global.System.Web.UI.WebControls.ImageButton
        GenericField8VisibilityButton = New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField8VisibilityButton = GenericField8VisibilityButton
        GenericField8VisibilityButton.ApplyStyleSheetSkin(Me)
        GenericField8VisibilityButton.ID = "GenericField8VisibilityButton"
        GenericField8VisibilityButton.ImageUrl = "~/images/zoomin.png"
        GenericField8VisibilityButton.ToolTip = "Click to toggle password visibility"
        GenericField8VisibilityButton.TabIndex = CType(101, Short)
        GenericField8VisibilityButton.CausesValidation = False
        GenericField8VisibilityButton.Attributes("Style") = "margin-top: 2px; margin-left: 4px;"
        Return GenericField8VisibilityButton
    End Function

    '''<summary>
    '''__BuildControlGenericField8GeneratePasswordButton control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8GeneratePasswordButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim GenericField8GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
        GenericField8GeneratePasswordButton = New Global.System.Web.UI.WebControls.ImageButton()
        Me.GenericField8GeneratePasswordButton = GenericField8GeneratePasswordButton
        GenericField8GeneratePasswordButton.ApplyStyleSheetSkin(Me)
        GenericField8GeneratePasswordButton.ID = "GenericField8GeneratePasswordButton"
        GenericField8GeneratePasswordButton.ImageUrl = "~/images/generatepassword.png"
        GenericField8GeneratePasswordButton.ToolTip = "Click to generate a new password"
        GenericField8GeneratePasswordButton.TabIndex = CType(101, Short)
        GenericField8GeneratePasswordButton.CausesValidation = False
        GenericField8GeneratePasswordButton.Attributes("Style") = "margin-left: 5px;"
        Return GenericField8GeneratePasswordButton
    End Function

    '''<summary>
    '''__BuildControlGenericField8PasswordDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8PasswordDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8PasswordDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8PasswordDiv = GenericField8PasswordDiv
        GenericField8PasswordDiv.ID = "GenericField8PasswordDiv"
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8PasswordDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 290px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = Me.__BuildControlGenericField8Password
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36764, 372, True))
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl1 = Me.__BuildControlCopyClipboard10
        parsedSubObject.AddParsedSubObject(ctrl1)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        ctrl2 = Me.__BuildControlGenericField8VisibilityButton
        parsedSubObject.AddParsedSubObject(ctrl2)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td valign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        Dim ctrl3 As Global.System.Web.UI.WebControls.ImageButton
        ctrl3 = Me.__BuildControlGenericField8GeneratePasswordButton
        parsedSubObject.AddParsedSubObject(ctrl3)
        parsedSubObject.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37136, 282, True))
        Return GenericField8PasswordDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField8Select control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Select() As Global.Telerik.Web.UI.RadComboBox
        Dim GenericField8Select As Global.Telerik.Web.UI.RadComboBox
        GenericField8Select = New Global.Telerik.Web.UI.RadComboBox()
        Me.GenericField8Select = GenericField8Select
        GenericField8Select.ApplyStyleSheetSkin(Me)
        GenericField8Select.ID = "GenericField8Select"
        GenericField8Select.Skin = "Metro"
        GenericField8Select.CausesValidation = False
        GenericField8Select.Width = New Global.System.Web.UI.WebControls.Unit(414, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8Select.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8Select.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        GenericField8Select.AllowCustomText = False
        GenericField8Select.MarkFirstMatch = False
        GenericField8Select.OnClientFocus = "OnClientFocus"
        GenericField8Select.OnClientItemsRequested = "onItemsRequested"
        GenericField8Select.OnClientDropDownClosing = "onDropDownClosing"
        Return GenericField8Select
    End Function

    '''<summary>
    '''__BuildControlGenericField8SelectDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8SelectDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8SelectDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8SelectDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8SelectDiv = GenericField8SelectDiv
        GenericField8SelectDiv.ID = "GenericField8SelectDiv"
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8SelectDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField8Select
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField8SelectDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField8Radio control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Radio() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim GenericField8Radio As Global.System.Web.UI.WebControls.RadioButtonList
        GenericField8Radio = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.GenericField8Radio = GenericField8Radio
        GenericField8Radio.ApplyStyleSheetSkin(Me)
        GenericField8Radio.ID = "GenericField8Radio"
        GenericField8Radio.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        GenericField8Radio.RepeatLayout = Global.System.Web.UI.WebControls.RepeatLayout.Flow
        GenericField8Radio.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return GenericField8Radio
    End Function

    '''<summary>
    '''__BuildControlGenericField8RadioDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8RadioDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8RadioDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8RadioDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8RadioDiv = GenericField8RadioDiv
        GenericField8RadioDiv.ID = "GenericField8RadioDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8RadioDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField8Radio
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField8RadioDiv
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As Global.Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "GenericField8DateDateInput"
    End Sub

    '''<summary>
    '''__BuildControlGenericField8Date control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim GenericField8Date As Global.Telerik.Web.UI.RadDatePicker
        GenericField8Date = New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField8Date = GenericField8Date
        GenericField8Date.ApplyStyleSheetSkin(Me)
        GenericField8Date.ID = "GenericField8Date"
        GenericField8Date.Attributes("Style") = "vertical-align: middle;"
        GenericField8Date.Width = New Global.System.Web.UI.WebControls.Unit(440, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField8Date.Skin = "Metro"
        Me.__BuildControl__control181(GenericField8Date.DateInput)
        Return GenericField8Date
    End Function

    '''<summary>
    '''__BuildControlGenericField8DateDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8DateDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8DateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8DateDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8DateDiv = GenericField8DateDiv
        GenericField8DateDiv.ID = "GenericField8DateDiv"
        GenericField8DateDiv.Attributes("style") = "width: 440px;"
        Dim ctrl As Global.Telerik.Web.UI.RadDatePicker
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8DateDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField8Date
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField8DateDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField8Div control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField8Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField8Div = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField8Div = GenericField8Div
        GenericField8Div.ID = "GenericField8Div"
        GenericField8Div.Attributes("style") = "padding-bottom: 5px;"
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField8Div, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37418, 272, True))
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = Me.__BuildControlGenericField8Label
        parsedSubObject.AddParsedSubObject(ctrl)
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl1 = Me.__BuildControlGenericField8_Required
        parsedSubObject.AddParsedSubObject(ctrl1)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <!-- Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl2 = Me.__BuildControlGenericField8TextDiv
        parsedSubObject.AddParsedSubObject(ctrl2)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl3 = Me.__BuildControlGenericField8FreeTextDiv
        parsedSubObject.AddParsedSubObject(ctrl3)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl4 = Me.__BuildControlGenericField8PasswordDiv
        parsedSubObject.AddParsedSubObject(ctrl4)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl5 = Me.__BuildControlGenericField8SelectDiv
        parsedSubObject.AddParsedSubObject(ctrl5)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl6 = Me.__BuildControlGenericField8RadioDiv
        parsedSubObject.AddParsedSubObject(ctrl6)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl7 = Me.__BuildControlGenericField8DateDiv
        parsedSubObject.AddParsedSubObject(ctrl7)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Return GenericField8Div
    End Function

    '''<summary>
    '''__BuildControlGenericField9Label control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Label() As Global.System.Web.UI.WebControls.Label
        Dim GenericField9Label As Global.System.Web.UI.WebControls.Label
        GenericField9Label = New Global.System.Web.UI.WebControls.Label()
        Me.GenericField9Label = GenericField9Label
        GenericField9Label.ApplyStyleSheetSkin(Me)
        GenericField9Label.ID = "GenericField9Label"
        GenericField9Label.Text = "Generic Field 9"
        Return GenericField9Label
    End Function

    '''<summary>
    '''__BuildControlGenericField9_Required control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Required() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField9_Required As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField9_Required = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.GenericField9_Required = GenericField9_Required
        GenericField9_Required.ID = "GenericField9_Required"
        GenericField9_Required.Attributes("class") = "requiredField"
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField9_Required, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("*"))
        Return GenericField9_Required
    End Function

    '''<summary>
    '''__BuildControlGenericField9 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField9 As Global.System.Web.UI.WebControls.TextBox
        GenericField9 = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9 = GenericField9
        GenericField9.ApplyStyleSheetSkin(Me)
        GenericField9.ID = "GenericField9"
        GenericField9.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return GenericField9
    End Function

    '''<summary>
    '''__BuildControlGenericField9TextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9TextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField9TextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField9TextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9TextDiv = GenericField9TextDiv
        GenericField9TextDiv.ID = "GenericField9TextDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField9TextDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField9
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField9TextDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField9FreeText control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeText() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField9FreeText As Global.System.Web.UI.WebControls.TextBox
        GenericField9FreeText = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9FreeText = GenericField9FreeText
        GenericField9FreeText.ApplyStyleSheetSkin(Me)
        GenericField9FreeText.ID = "GenericField9FreeText"
        GenericField9FreeText.Width = New Global.System.Web.UI.WebControls.Unit(408, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField9FreeText.Height = New Global.System.Web.UI.WebControls.Unit(75, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField9FreeText.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        GenericField9FreeText.Rows = 5
        Return GenericField9FreeText
    End Function

    '''<summary>
    '''__BuildControlGenericField9FreeTextDiv control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FreeTextDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim GenericField9FreeTextDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        GenericField9FreeTextDiv = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GenericField9FreeTextDiv = GenericField9FreeTextDiv
        GenericField9FreeTextDiv.ID = "GenericField9FreeTextDiv"
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        Dim parsedSubObject As Global.System.Web.UI.IParserAccessor = CType(GenericField9FreeTextDiv, Global.System.Web.UI.IParserAccessor)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        ctrl = Me.__BuildControlGenericField9FreeText
        parsedSubObject.AddParsedSubObject(ctrl)
        parsedSubObject.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return GenericField9FreeTextDiv
    End Function

    '''<summary>
    '''__BuildControlGenericField9Password control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Password() As Global.System.Web.UI.WebControls.TextBox
        Dim GenericField9Password As Global.System.Web.UI.WebControls.TextBox
        GenericField9Password = New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9Password = GenericField9Password
        GenericField9Password.ApplyStyleSheetSkin(Me)
        GenericField9Password.ID = "GenericField9Password"
        GenericField9Password.Width = New Global.System.Web.UI.WebControls.Unit(410, Global.System.Web.UI.WebControls.UnitType.Pixel)
        GenericField9Password.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        GenericField9Password.CssClass = "floatLeft"
        GenericField9Password.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        GenericField9Password.Attributes("autocomplete") = "off"
        Return GenericField9Password
    End Function

End Class
End Namespace
