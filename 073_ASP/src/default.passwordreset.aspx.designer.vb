Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAverageComplexity() As TextBox
            Dim ctrl As New TextBox()
            AverageComplexity = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AverageComplexity"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStrongComplexity() As TextBox
            Dim ctrl As New TextBox()
            StrongComplexity = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StrongComplexity"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExcellentComplexity() As TextBox
            Dim ctrl As New TextBox()
            ExcellentComplexity = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExcellentComplexity"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHP_Complexity() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            HP_Complexity = ctrl
            ctrl.ID = "HP_Complexity"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72725, 749, True))
            parser.AddParsedSubObject(__BuildControlVeryPoorComplexity())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td>"))
            parser.AddParsedSubObject(__BuildControlWeakComplexity())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td>"))
            parser.AddParsedSubObject(__BuildControlAverageComplexity())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td>"))
            parser.AddParsedSubObject(__BuildControlStrongComplexity())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                    <td>"))
            parser.AddParsedSubObject(__BuildControlExcellentComplexity())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLengthValue1() As TextBox
            Dim ctrl As New TextBox()
            LengthValue1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LengthValue1"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHideIn1() As TextBox
            Dim ctrl As New TextBox()
            HideIn1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HideIn1"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLengthValue2() As TextBox
            Dim ctrl As New TextBox()
            LengthValue2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LengthValue2"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHideIn2() As TextBox
            Dim ctrl As New TextBox()
            HideIn2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HideIn2"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLengthValue3() As TextBox
            Dim ctrl As New TextBox()
            LengthValue3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LengthValue3"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHideIn3() As TextBox
            Dim ctrl As New TextBox()
            HideIn3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HideIn3"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            ctrl.Height = New Unit(17.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHP_Length() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            HP_Length = ctrl
            ctrl.ID = "HP_Length"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73474, 741, True))
            parser.AddParsedSubObject(__BuildControlLengthValue1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in "))
            parser.AddParsedSubObject(__BuildControlHideIn1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74215, 323, True))
            parser.AddParsedSubObject(__BuildControlLengthValue2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in "))
            parser.AddParsedSubObject(__BuildControlHideIn2())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74538, 323, True))
            parser.AddParsedSubObject(__BuildControlLengthValue3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        <div style=""padding-top: 3px;"">" & vbCrLf & "                                            Hide in "))
            parser.AddParsedSubObject(__BuildControlHideIn3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordOptionsPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PasswordOptionsPage = ctrl
            CType(ctrl, Control).ApplyStyleSheetSkin(Me)
            CType(ctrl, Control).ID = "PasswordOptionsPage"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74861, 346, True))
            parser.AddParsedSubObject(__BuildControlImage7())
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlSyncLinkedPasswordDeleteStatus())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Show the 'Send Self Destruct Message' Actions menu item for Password records:</strong><br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlShowSelfDestructPassword())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Show the 'Remote Session Launcher with these Credentials' Actions menu item for Password records:</strong><br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlShowRemoteSessionPassword())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75207, 267, False))
            parser.AddParsedSubObject(__BuildControlEnableCompareScreen())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the " & ChrW(&H2018) & "View & Compare History of Changes" & ChrW(&H2019) & " screen for Password records:</strong><br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlCompareScreenPasswordVisibility())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlPreventPersonalGenerator())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75474, 267, True))
            parser.AddParsedSubObject(__BuildControlDefaultPasswordGenerator())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75741, 290, True))
            parser.AddParsedSubObject(__BuildControlPreventGeneratorChange())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76031, 367, True))
            parser.AddParsedSubObject(__BuildControlBadPasswordStrengthIndicator())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;"))
            parser.AddParsedSubObject(__BuildControlImage3())
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlAutoClearClipboard())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When Password masking is displayed on the grid views (*****) show a fixed character length of:</strong><br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlPasswordMaskingLength())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76398, 294, True))
            parser.AddParsedSubObject(__BuildControlHideFieldsRequestAccess())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />       " & vbCrLf & vbCrLf & "                         <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;"))
            parser.AddParsedSubObject(__BuildControlImage5())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlGuestCanCreatePasswords())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to create password records when they only have View permissions to the Password List:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlViewCanCreatePasswords())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                           " & vbCrLf & "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlHidePasswordsRadioButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlHP_SetTime())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlHP_Complexity())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
            parser.AddParsedSubObject(__BuildControlHP_Length())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                 "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control747() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control748() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control746(ByVal items As ListItemCollection)
            items.Add(__BuildControl__control747())
            items.Add(__BuildControl__control748())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidateADPasswordsInSync() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            ValidateADPasswordsInSync = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidateADPasswordsInSync"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control746(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control750() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control751() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control749(ByVal items As ListItemCollection)
            items.Add(__BuildControl__control750())
            items.Add(__BuildControl__control751())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAllowADActions() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            AllowADActions = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AllowADActions"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control749(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDelayPasswordResetTasks() As TextBox
            Dim ctrl As New TextBox()
            DelayPasswordResetTasks = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DelayPasswordResetTasks"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(100.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control753() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Shared Password Lists"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control754() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "Private Password Lists"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control752(ByVal items As ListItemCollection)
            items.Add(__BuildControl__control753())
            items.Add(__BuildControl__control754())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAPREnabled() As CheckBoxList
            Dim ctrl As New CheckBoxList()
            APREnabled = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "APREnabled"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = True
            __BuildControl__control752(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlODPNETFolder() As TextBox
            Dim ctrl As New TextBox()
            ODPNETFolder = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ODPNETFolder"
            ctrl.MaxLength = 255
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEnablePasswordResetButton() As LinkButton
            Dim ctrl As New LinkButton()
            EnablePasswordResetButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EnablePasswordResetButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Set Permissions"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PasswordResetPage = ctrl
            CType(ctrl, Control).ApplyStyleSheetSkin(Me)
            CType(ctrl, Control).ID = "PasswordResetPage"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76692, 892, True))
            parser.AddParsedSubObject(__BuildControlValidateADPasswordsInSync())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />" & vbCrLf & "                            "))
            parser.AddParsedSubObject(__BuildControlAllowADActions())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77584, 359, True))
            parser.AddParsedSubObject(__BuildControlDelayPasswordResetTasks())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77943, 607, True))
            parser.AddParsedSubObject(__BuildControlAPREnabled())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78550, 282, True))
            parser.AddParsedSubObject(__BuildControlODPNETFolder())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78832, 1024, True))
            parser.AddParsedSubObject(__BuildControlEnablePasswordResetButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                 <br /><br />" & vbCrLf & "                              </div>" & vbCrLf & vbCrLf & "                            </fieldset>" & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage17() As Image
            Dim ctrl As New Image()
            Image17 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image17"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = ImageAlign.AbsBottom
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlProxyServer() As TextBox
            Dim ctrl As New TextBox()
            ProxyServer = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyServer"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlProxyUserName() As TextBox
            Dim ctrl As New TextBox()
            ProxyUserName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyUserName"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlProxyPassword() As TextBox
            Dim ctrl As New TextBox()
            ProxyPassword = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ProxyPassword"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0R, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.Password
            ctrl.AutoCompleteType = AutoCompleteType.Disabled
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return ctrl
        End Function
    End Class
End Namespace
