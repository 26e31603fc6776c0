Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Div() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField2Div = ctrl
        ctrl.ID = "GenericField2Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim fieldLabel As Label
        Dim requiredMark, textDiv, freeTextDiv, passwordDiv, selectDiv, radioDiv, dateDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31862, 272, True))
        fieldLabel = Me.__BuildControlGenericField2Label()
        parser.AddParsedSubObject(fieldLabel)
        requiredMark = Me.__BuildControlGenericField2_Required()
        parser.AddParsedSubObject(requiredMark)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            "))
        textDiv = Me.__BuildControlGenericField2TextDiv()
        parser.AddParsedSubObject(textDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            "))
        freeTextDiv = Me.__BuildControlGenericField2FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            "))
        passwordDiv = Me.__BuildControlGenericField2PasswordDiv()
        parser.AddParsedSubObject(passwordDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            "))
        selectDiv = Me.__BuildControlGenericField2SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            "))
        radioDiv = Me.__BuildControlGenericField2RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            "))
        dateDiv = Me.__BuildControlGenericField2DateDiv()
        parser.AddParsedSubObject(dateDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Label() As Label
        Dim ctrl As New Label()
        Me.GenericField3Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Label"
        ctrl.Text = "Generic Field 3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Required() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.GenericField3_Required = ctrl
        ctrl.ID = "GenericField3_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3TextDiv = ctrl
        ctrl.ID = "GenericField3TextDiv"
        Dim textField As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textField = Me.__BuildControlGenericField3()
        parser.AddParsedSubObject(textField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FreeText() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField3FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FreeText"
        ctrl.Width = New Unit(408, UnitType.Pixel)
        ctrl.Height = New Unit(75, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FreeTextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3FreeTextDiv = ctrl
        ctrl.ID = "GenericField3FreeTextDiv"
        Dim freeTextField As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        freeTextField = Me.__BuildControlGenericField3FreeText()
        parser.AddParsedSubObject(freeTextField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Password() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField3Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Password"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard5() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.CopyClipboard5 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard5"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField3Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3VisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenericField3VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3GeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenericField3GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3PasswordDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3PasswordDiv = ctrl
        ctrl.ID = "GenericField3PasswordDiv"
        Dim passwordField As TextBox
        Dim copyClipboard As HtmlGenericControl
        Dim visibilityButton, generateButton As ImageButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 290px;"">" & vbCrLf & "                                            "))
        passwordField = Me.__BuildControlGenericField3Password()
        parser.AddParsedSubObject(passwordField)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32134, 372, True))
        copyClipboard = Me.__BuildControlCopyClipboard5()
        parser.AddParsedSubObject(copyClipboard)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        "))
        visibilityButton = Me.__BuildControlGenericField3VisibilityButton()
        parser.AddParsedSubObject(visibilityButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td valign=""top"">" & vbCrLf & "                                                        "))
        generateButton = Me.__BuildControlGenericField3GeneratePasswordButton()
        parser.AddParsedSubObject(generateButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32506, 282, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Select() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.GenericField3Select = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Select"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(414, UnitType.Pixel)
        ctrl.MaxHeight = New Unit(220, UnitType.Pixel)
        ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3SelectDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3SelectDiv = ctrl
        ctrl.ID = "GenericField3SelectDiv"
        Dim selectField As Global.Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        selectField = Me.__BuildControlGenericField3Select()
        parser.AddParsedSubObject(selectField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Radio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.GenericField3Radio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Radio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.RepeatLayout = RepeatLayout.Flow
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3RadioDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3RadioDiv = ctrl
        ctrl.ID = "GenericField3RadioDiv"
        Dim radioField As RadioButtonList
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        radioField = Me.__BuildControlGenericField3Radio()
        parser.AddParsedSubObject(radioField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control176(ByVal dateInput As Global.Telerik.Web.UI.RadDateInput)
        dateInput.ID = "GenericField3DateDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Date() As Global.Telerik.Web.UI.RadDatePicker
        Dim ctrl As New Global.Telerik.Web.UI.RadDatePicker()
        Me.GenericField3Date = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3Date"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.Width = New Unit(440, UnitType.Pixel)
        ctrl.Skin = "Metro"
        Me.__BuildControl__control176(ctrl.DateInput)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3DateDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3DateDiv = ctrl
        ctrl.ID = "GenericField3DateDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 440px;")
        Dim dateField As Global.Telerik.Web.UI.RadDatePicker
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        dateField = Me.__BuildControlGenericField3Date()
        parser.AddParsedSubObject(dateField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Div() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField3Div = ctrl
        ctrl.ID = "GenericField3Div"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-bottom: 5px;")
        Dim fieldLabel As Label
        Dim requiredMark, textDiv, freeTextDiv, passwordDiv, selectDiv, radioDiv, dateDiv As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32788, 272, True))
        fieldLabel = Me.__BuildControlGenericField3Label()
        parser.AddParsedSubObject(fieldLabel)
        requiredMark = Me.__BuildControlGenericField3_Required()
        parser.AddParsedSubObject(requiredMark)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"">" & vbCrLf & "                            <!-- Text Field -->" & vbCrLf & "                            "))
        textDiv = Me.__BuildControlGenericField3TextDiv()
        parser.AddParsedSubObject(textDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Free Text Field -->" & vbCrLf & "                            "))
        freeTextDiv = Me.__BuildControlGenericField3FreeTextDiv()
        parser.AddParsedSubObject(freeTextDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Password Field -->" & vbCrLf & "                            "))
        passwordDiv = Me.__BuildControlGenericField3PasswordDiv()
        parser.AddParsedSubObject(passwordDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Select List Field -->" & vbCrLf & "                            "))
        selectDiv = Me.__BuildControlGenericField3SelectDiv()
        parser.AddParsedSubObject(selectDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Radio Buttons Field -->" & vbCrLf & "                            "))
        radioDiv = Me.__BuildControlGenericField3RadioDiv()
        parser.AddParsedSubObject(radioDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Date Picker Field -->" & vbCrLf & "                            "))
        dateDiv = Me.__BuildControlGenericField3DateDiv()
        parser.AddParsedSubObject(dateDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Label() As Label
        Dim ctrl As New Label()
        Me.GenericField4Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Label"
        ctrl.Text = "Generic Field 4"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Required() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        Me.GenericField4_Required = ctrl
        ctrl.ID = "GenericField4_Required"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4TextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField4TextDiv = ctrl
        ctrl.ID = "GenericField4TextDiv"
        Dim textField As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textField = Me.__BuildControlGenericField4()
        parser.AddParsedSubObject(textField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FreeText() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField4FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FreeText"
        ctrl.Width = New Unit(408, UnitType.Pixel)
        ctrl.Height = New Unit(75, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FreeTextDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GenericField4FreeTextDiv = ctrl
        ctrl.ID = "GenericField4FreeTextDiv"
        Dim freeTextField As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        freeTextField = Me.__BuildControlGenericField4FreeText()
        parser.AddParsedSubObject(freeTextField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Password() As TextBox
        Dim ctrl As New TextBox()
        Me.GenericField4Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4Password"
        ctrl.Width = New Unit(410, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard6() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.CopyClipboard6 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard6"
        CType(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        CType(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        CType(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField4Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4VisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenericField4VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; margin-left: 4px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4GeneratePasswordButton() As ImageButton
        Dim ctrl As New ImageButton()
        Me.GenericField4GeneratePasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4GeneratePasswordButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ToolTip = "Click to generate a new password"
        ctrl.TabIndex = 101S
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px;")
        Return ctrl
    End Function
End Class
End Namespace
