Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

' The builders the other pieces of the generated class call and no piece holds, written in their
' style from their callers, the part's own builders they leave uncalled (ChangeCheckBox1/2, Label4,
' Label15, Scripts, PrivilegedAccounts, EnablePasswordResetSchedule, AG_HourRadComboBox and the
' minute items 81-140) and the part's markup (IDs, items, settings). Static text is structural only.
Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    ' The items "00", "01", "02" of Val_MinuteRadComboBox (control172 is "03"); Val_HourRadComboBox takes "00" to "23" from the same maker.
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As RadComboBoxItem
        Return __BuildControlTimeItem("00")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As RadComboBoxItem
        Return __BuildControlTimeItem("01")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As RadComboBoxItem
        Return __BuildControlTimeItem("02")
    End Function

    Private Function __BuildControlTimeItem(ByVal text As String) As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = text
        item.Value = text
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlChangeCheckBox4() As CheckBox
        Dim box As New CheckBox()
        ChangeCheckBox4 = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ChangeCheckBox4"
        box.AutoPostBack = True
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationScripts() As RadComboBox
        Dim combo As New RadComboBox()
        ValidationScripts = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "ValidationScripts"
        combo.Enabled = False
        combo.Skin = "Metro"
        combo.Width = New Unit(414.0, UnitType.Pixel)
        combo.AutoPostBack = True
        combo.MaxHeight = New Unit(220.0, UnitType.Pixel)
        combo.NoWrap = True
        combo.CausesValidation = False
        combo.EmptyMessage = "- Select Validation Script -"
        combo.Filter = RadComboBoxFilter.Contains
        combo.AllowCustomText = False
        combo.MarkFirstMatch = False
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Font.Italic = True
        item.Text = "- Select Validation Script -"
        item.Value = "0"
        combo.Items.Add(item)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVal_HourRadComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        Val_HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "Val_HourRadComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(45.0, UnitType.Pixel)
        combo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        For hour As Integer = 0 To 23
            combo.Items.Add(__BuildControlTimeItem(hour.ToString("00")))
        Next
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetOptionsTab() As RadPageView
        Dim page As New RadPageView()
        PasswordResetOptionsTab = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "PasswordResetOptionsTab"
        ' The minute list of the schedule: the part's items 81-140 ("00" to "59").
        Dim minuteCombo As New RadComboBox()
        minuteCombo.ApplyStyleSheetSkin(Me)
        minuteCombo.ID = "AG_MinuteRadComboBox"
        minuteCombo.Skin = "Metro"
        minuteCombo.Width = New Unit(45.0, UnitType.Pixel)
        minuteCombo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
        minuteCombo.DropDownCssClass = "multipleRowsColumns"
        For Each item As RadComboBoxItem In New RadComboBoxItem() {__BuildControl__control81(), __BuildControl__control82(), __BuildControl__control83(), __BuildControl__control84(), __BuildControl__control85(),
                __BuildControl__control86(), __BuildControl__control87(), __BuildControl__control88(), __BuildControl__control89(), __BuildControl__control90(), __BuildControl__control91(), __BuildControl__control92(),
                __BuildControl__control93(), __BuildControl__control94(), __BuildControl__control95(), __BuildControl__control96(), __BuildControl__control97(), __BuildControl__control98(), __BuildControl__control99(),
                __BuildControl__control100(), __BuildControl__control101(), __BuildControl__control102(), __BuildControl__control103(), __BuildControl__control104(), __BuildControl__control105(), __BuildControl__control106(),
                __BuildControl__control107(), __BuildControl__control108(), __BuildControl__control109(), __BuildControl__control110(), __BuildControl__control111(), __BuildControl__control112(), __BuildControl__control113(),
                __BuildControl__control114(), __BuildControl__control115(), __BuildControl__control116(), __BuildControl__control117(), __BuildControl__control118(), __BuildControl__control119(), __BuildControl__control120(),
                __BuildControl__control121(), __BuildControl__control122(), __BuildControl__control123(), __BuildControl__control124(), __BuildControl__control125(), __BuildControl__control126(), __BuildControl__control127(),
                __BuildControl__control128(), __BuildControl__control129(), __BuildControl__control130(), __BuildControl__control131(), __BuildControl__control132(), __BuildControl__control133(), __BuildControl__control134(),
                __BuildControl__control135(), __BuildControl__control136(), __BuildControl__control137(), __BuildControl__control138(), __BuildControl__control139(), __BuildControl__control140()}
            minuteCombo.Items.Add(item)
        Next
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<h3>Password Reset Options</h3>" & vbCrLf & "<div class=""container"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlChangeCheckBox1())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;<b>Privileged Account Credentials</b><br /><br />" & vbCrLf & "<table style=""width: 100%;"">" & vbCrLf & "<tr><td class=""auto-style1"">"))
        parser.AddParsedSubObject(__BuildControlLabel4())
        parser.AddParsedSubObject(New LiteralControl("</td><td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlScripts())
        parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "<tr><td class=""auto-style1"">"))
        parser.AddParsedSubObject(__BuildControlLabel15())
        parser.AddParsedSubObject(New LiteralControl("</td><td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlPrivilegedAccounts())
        parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "</table>" & vbCrLf & "<br />" & vbCrLf & "<fieldset>" & vbCrLf & "<legend>"))
        parser.AddParsedSubObject(__BuildControlChangeCheckBox2())
        parser.AddParsedSubObject(New LiteralControl(" <span style=""color: red;"">Change Password Reset Schedule</span></legend>" & vbCrLf & "<div style=""padding: 5px;"">" & vbCrLf & "<div id=""Div1"" style=""padding-top: 5px;"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlEnablePasswordResetSchedule())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div><div style=""padding-top: 5px;"">Reset passwords every&nbsp;" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlAG_HourRadComboBox())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "&nbsp;Hour&nbsp;" & vbCrLf))
        parser.AddParsedSubObject(minuteCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "&nbsp;Minute" & vbCrLf & "</div></div>" & vbCrLf & "</div>" & vbCrLf & "</div>" & vbCrLf & "</fieldset>" & vbCrLf & "<br />" & vbCrLf & "</div>" & vbCrLf))
        Return page
    End Function
End Class
End Namespace
