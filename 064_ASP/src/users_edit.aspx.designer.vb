Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    <DebuggerNonUserCode>
    Private Function __BuildControlFirstName() As TextBox
        Dim ctrl As New TextBox()
        FirstName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FirstName"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As New Label()
        Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Surname"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSurname() As TextBox
        Dim ctrl As New TextBox()
        Surname = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Surname"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel4() As Label
        Dim ctrl As New Label()
        Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Email Address"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlEmailAddress() As TextBox
        Dim ctrl As New TextBox()
        EmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailAddress"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel20() As Label
        Dim ctrl As New Label()
        Label20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label20"
        ctrl.Text = "Department"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlDepartment() As TextBox
        Dim ctrl As New TextBox()
        Department = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Department"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel21() As Label
        Dim ctrl As New Label()
        Label21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label21"
        ctrl.Text = "Office"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlOffice() As TextBox
        Dim ctrl As New TextBox()
        Office = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Office"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 300
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel7() As Label
        Dim ctrl As New Label()
        Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Password"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As New TextBox()
        Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(415.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.TextMode = TextBoxMode.Password
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel17() As Label
        Dim ctrl As New Label()
        Label17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label17"
        ctrl.Text = "User must change password at next logon"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 3px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control101() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control102() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control100(items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control101()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control102()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlResetPasswordFirstLogon() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        ResetPasswordFirstLogon = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ResetPasswordFirstLogon"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control100(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAD_UI1() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("span")
        AD_UI1 = ctrl
        ctrl.ID = "AD_UI1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 140px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlLabel7())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px; vertical-align: top;"">"))
        parser.AddParsedSubObject(__BuildControlPassword())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <br />" & vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControlLabel17())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControlResetPasswordFirstLogon())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel2() As Label
        Dim ctrl As New Label()
        Label2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label2"
        ctrl.Text = "Created"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlCreatedLabel() As Label
        Dim ctrl As New Label()
        CreatedLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CreatedLabel"
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Role"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRoleImage() As Image
        Dim ctrl As New Image()
        RoleImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleImage"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = ""
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRoleLabel() As Label
        Dim ctrl As New Label()
        RoleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RoleLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel8() As Label
        Dim ctrl As New Label()
        Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Status"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlStatusImage() As Image
        Dim ctrl As New Image()
        StatusImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusImage"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = ""
        ctrl.ImageAlign = ImageAlign.TextTop
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlStatusLabel() As Label
        Dim ctrl As New Label()
        StatusLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAccountDetailsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        AccountDetailsPage = ctrl
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "AccountDetailsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(922, 310, True))
        parser.AddParsedSubObject(__BuildControlLabel5())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlUserID())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel1())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlFirstName())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlSurname())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlEmailAddress())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel20())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlDepartment())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel21())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlOffice())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlAD_UI1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <table>                        " & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
        parser.AddParsedSubObject(__BuildControlCreatedLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel6())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlRoleImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlRoleLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 140px;"">"))
        parser.AddParsedSubObject(__BuildControlLabel8())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlStatusImage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlStatusLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordVisibilityAlert() As Image
        Dim ctrl As New Image()
        PasswordVisibilityAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisibilityAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control104() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Visible"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control105() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Mask"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control103(items As ListItemCollection)
        Dim visibleItem As ListItem = __BuildControl__control104()
        items.Add(visibleItem)
        Dim maskItem As ListItem = __BuildControl__control105()
        items.Add(maskItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordVisibilityRadio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        PasswordVisibilityRadio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisibilityRadio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control103(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel11() As Label
        Dim ctrl As New Label()
        Label11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label11"
        ctrl.Text = "Auto Generate New Password When Adding a New Record:"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAutoGeneratePasswordAlert() As Image
        Dim ctrl As New Image()
        AutoGeneratePasswordAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoGeneratePasswordAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control107() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control108() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control106(items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control107()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control108()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAutoGeneratePasswordsRadio() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AutoGeneratePasswordsRadio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoGeneratePasswordsRadio"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control106(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel14() As Label
        Dim ctrl As New Label()
        Label14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label14"
        ctrl.Text = "Enable Search Criteria Stickiness Across Password Screens:"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlEnableSearchStickinessAlert() As Image
        Dim ctrl As New Image()
        EnableSearchStickinessAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableSearchStickinessAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control110() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control111() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control109(items As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control110()
        items.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control111()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlEnableSearchStickiness() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        EnableSearchStickiness = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableSearchStickiness"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control109(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLabel12() As Label
        Dim ctrl As New Label()
        Label12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label12"
        ctrl.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlShowActionsToolbarAlert() As Image
        Dim ctrl As New Image()
        ShowActionsToolbarAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowActionsToolbarAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

End Class
End Namespace
