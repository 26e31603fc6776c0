Option Strict Off
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control221(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control222()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control223()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control224()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control225()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control226()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control227()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control228()
        __ctrl.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control229()
        __ctrl.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control230()
        __ctrl.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control231()
        __ctrl.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control232()
        __ctrl.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control233()
        __ctrl.Add(item12)
        Dim item13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control234()
        __ctrl.Add(item13)
        Dim item14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control235()
        __ctrl.Add(item14)
        Dim item15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control236()
        __ctrl.Add(item15)
        Dim item16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control237()
        __ctrl.Add(item16)
        Dim item17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control238()
        __ctrl.Add(item17)
        Dim item18 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control239()
        __ctrl.Add(item18)
        Dim item19 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control240()
        __ctrl.Add(item19)
        Dim item20 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control241()
        __ctrl.Add(item20)
        Dim item21 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control242()
        __ctrl.Add(item21)
        Dim item22 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control243()
        __ctrl.Add(item22)
        Dim item23 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control244()
        __ctrl.Add(item23)
        Dim item24 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control245()
        __ctrl.Add(item24)
        Dim item25 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control246()
        __ctrl.Add(item25)
        Dim item26 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control247()
        __ctrl.Add(item26)
        Dim item27 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control248()
        __ctrl.Add(item27)
        Dim item28 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control249()
        __ctrl.Add(item28)
        Dim item29 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control250()
        __ctrl.Add(item29)
        Dim item30 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control251()
        __ctrl.Add(item30)
        Dim item31 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control252()
        __ctrl.Add(item31)
        Dim item32 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control253()
        __ctrl.Add(item32)
        Dim item33 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control254()
        __ctrl.Add(item33)
        Dim item34 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control255()
        __ctrl.Add(item34)
        Dim item35 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control256()
        __ctrl.Add(item35)
        Dim item36 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control257()
        __ctrl.Add(item36)
        Dim item37 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control258()
        __ctrl.Add(item37)
        Dim item38 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control259()
        __ctrl.Add(item38)
        Dim item39 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control260()
        __ctrl.Add(item39)
        Dim item40 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control261()
        __ctrl.Add(item40)
        Dim item41 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control262()
        __ctrl.Add(item41)
        Dim item42 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control263()
        __ctrl.Add(item42)
        Dim item43 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control264()
        __ctrl.Add(item43)
        Dim item44 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control265()
        __ctrl.Add(item44)
        Dim item45 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control266()
        __ctrl.Add(item45)
        Dim item46 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control267()
        __ctrl.Add(item46)
        Dim item47 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control268()
        __ctrl.Add(item47)
        Dim item48 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control269()
        __ctrl.Add(item48)
        Dim item49 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control270()
        __ctrl.Add(item49)
        Dim item50 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control271()
        __ctrl.Add(item50)
        Dim item51 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control272()
        __ctrl.Add(item51)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileMaxRecords() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        MobileMaxRecords = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "MobileMaxRecords"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(220.0, UnitType.Pixel)
        __BuildControl__control221(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView4() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        RadPageView4 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "RadPageView4"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18616, 1116, True))
        Dim homePageCombo As Telerik.Web.UI.RadComboBox = __BuildControlMobileHomePage()
        parser.AddParsedSubObject(homePageCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19732, 702, True))
        Dim maxRecordsCombo As Telerik.Web.UI.RadComboBox = __BuildControlMobileMaxRecords()
        parser.AddParsedSubObject(maxRecordsCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control273(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control274()
        __ctrl.Add(ignoreItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplate() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        DefaultPasswordListTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplate"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(300.0, UnitType.Pixel)
        __BuildControl__control273(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control275(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control276()
        __ctrl.Add(ignoreItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplatePermissions() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        DefaultPasswordListTemplatePermissions = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplatePermissions"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(300.0, UnitType.Pixel)
        __BuildControl__control275(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes"
        item.Value = "True"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No"
        item.Value = "False"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control277(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control278()
        __ctrl.Add(ignoreItem)
        Dim yesItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control279()
        __ctrl.Add(yesItem)
        Dim noItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control280()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkToTemplate() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        LinkToTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LinkToTemplate"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(220.0, UnitType.Pixel)
        __BuildControl__control277(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control281(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control282()
        __ctrl.Add(ignoreItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPrivatePasswordListTemplate() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        DefaultPrivatePasswordListTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPrivatePasswordListTemplate"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(300.0, UnitType.Pixel)
        __BuildControl__control281(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes"
        item.Value = "True"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No"
        item.Value = "False"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control283(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ignoreItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control284()
        __ctrl.Add(ignoreItem)
        Dim yesItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control285()
        __ctrl.Add(yesItem)
        Dim noItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control286()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkPrivateToTemplate() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        LinkPrivateToTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LinkPrivateToTemplate"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(220.0, UnitType.Pixel)
        __BuildControl__control283(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView5() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        RadPageView5 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "RadPageView5"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20434, 1071, True))
        Dim defaultTemplateCombo As Telerik.Web.UI.RadComboBox = __BuildControlDefaultPasswordListTemplate()
        parser.AddParsedSubObject(defaultTemplateCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21505, 620, True))
        Dim templatePermissionsCombo As Telerik.Web.UI.RadComboBox = __BuildControlDefaultPasswordListTemplatePermissions()
        parser.AddParsedSubObject(templatePermissionsCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22125, 594, True))
        Dim linkToTemplateCombo As Telerik.Web.UI.RadComboBox = __BuildControlLinkToTemplate()
        parser.AddParsedSubObject(linkToTemplateCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22719, 616, True))
        Dim privateTemplateCombo As Telerik.Web.UI.RadComboBox = __BuildControlDefaultPrivatePasswordListTemplate()
        parser.AddParsedSubObject(privateTemplateCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23335, 596, True))
        Dim linkPrivateCombo As Telerik.Web.UI.RadComboBox = __BuildControlLinkPrivateToTemplate()
        parser.AddParsedSubObject(linkPrivateCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        multiPage.Width = New Unit(985.0, UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        Dim parser As IParserAccessor = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of User Preferences Tab -->" & vbCrLf & "                "))
        Dim pageView1 As Telerik.Web.UI.RadPageView = __BuildControlRadPageView1()
        parser.AddParsedSubObject(pageView1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of User Preferences Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Screen Options Tab -->" & vbCrLf & "                "))
        Dim pageView2 As Telerik.Web.UI.RadPageView = __BuildControlRadPageView2()
        parser.AddParsedSubObject(pageView2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password List Screen Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Home Page and Folder Screen Options Tab -->" & vbCrLf & "                "))
        Dim pageView3 As Telerik.Web.UI.RadPageView = __BuildControlRadPageView3()
        parser.AddParsedSubObject(pageView3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Home Page and Folder Screen Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                "))
        Dim pageView4 As Telerik.Web.UI.RadPageView = __BuildControlRadPageView4()
        parser.AddParsedSubObject(pageView4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                "))
        Dim pageView5 As Telerik.Web.UI.RadPageView = __BuildControlRadPageView5()
        parser.AddParsedSubObject(pageView5)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim button As New LinkButton()
        CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "PolicyName"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Policy Name is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator2"
        validator.ControlToValidate = "PolicyDescription"
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Policy Description is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New Unit(67.0, UnitType.Pixel)
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Return summary
    End Function
End Class
End Namespace
