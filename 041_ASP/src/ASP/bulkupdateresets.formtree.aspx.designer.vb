Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control168(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item169 As RadComboBoxItem = __BuildControl__control169()
        __ctrl.Add(item169)
        Dim item170 As RadComboBoxItem = __BuildControl__control170()
        __ctrl.Add(item170)
        Dim item171 As RadComboBoxItem = __BuildControl__control171()
        __ctrl.Add(item171)
        Dim item172 As RadComboBoxItem = __BuildControl__control172()
        __ctrl.Add(item172)
        Dim item173 As RadComboBoxItem = __BuildControl__control173()
        __ctrl.Add(item173)
        Dim item174 As RadComboBoxItem = __BuildControl__control174()
        __ctrl.Add(item174)
        Dim item175 As RadComboBoxItem = __BuildControl__control175()
        __ctrl.Add(item175)
        Dim item176 As RadComboBoxItem = __BuildControl__control176()
        __ctrl.Add(item176)
        Dim item177 As RadComboBoxItem = __BuildControl__control177()
        __ctrl.Add(item177)
        Dim item178 As RadComboBoxItem = __BuildControl__control178()
        __ctrl.Add(item178)
        Dim item179 As RadComboBoxItem = __BuildControl__control179()
        __ctrl.Add(item179)
        Dim item180 As RadComboBoxItem = __BuildControl__control180()
        __ctrl.Add(item180)
        Dim item181 As RadComboBoxItem = __BuildControl__control181()
        __ctrl.Add(item181)
        Dim item182 As RadComboBoxItem = __BuildControl__control182()
        __ctrl.Add(item182)
        Dim item183 As RadComboBoxItem = __BuildControl__control183()
        __ctrl.Add(item183)
        Dim item184 As RadComboBoxItem = __BuildControl__control184()
        __ctrl.Add(item184)
        Dim item185 As RadComboBoxItem = __BuildControl__control185()
        __ctrl.Add(item185)
        Dim item186 As RadComboBoxItem = __BuildControl__control186()
        __ctrl.Add(item186)
        Dim item187 As RadComboBoxItem = __BuildControl__control187()
        __ctrl.Add(item187)
        Dim item188 As RadComboBoxItem = __BuildControl__control188()
        __ctrl.Add(item188)
        Dim item189 As RadComboBoxItem = __BuildControl__control189()
        __ctrl.Add(item189)
        Dim item190 As RadComboBoxItem = __BuildControl__control190()
        __ctrl.Add(item190)
        Dim item191 As RadComboBoxItem = __BuildControl__control191()
        __ctrl.Add(item191)
        Dim item192 As RadComboBoxItem = __BuildControl__control192()
        __ctrl.Add(item192)
        Dim item193 As RadComboBoxItem = __BuildControl__control193()
        __ctrl.Add(item193)
        Dim item194 As RadComboBoxItem = __BuildControl__control194()
        __ctrl.Add(item194)
        Dim item195 As RadComboBoxItem = __BuildControl__control195()
        __ctrl.Add(item195)
        Dim item196 As RadComboBoxItem = __BuildControl__control196()
        __ctrl.Add(item196)
        Dim item197 As RadComboBoxItem = __BuildControl__control197()
        __ctrl.Add(item197)
        Dim item198 As RadComboBoxItem = __BuildControl__control198()
        __ctrl.Add(item198)
        Dim item199 As RadComboBoxItem = __BuildControl__control199()
        __ctrl.Add(item199)
        Dim item200 As RadComboBoxItem = __BuildControl__control200()
        __ctrl.Add(item200)
        Dim item201 As RadComboBoxItem = __BuildControl__control201()
        __ctrl.Add(item201)
        Dim item202 As RadComboBoxItem = __BuildControl__control202()
        __ctrl.Add(item202)
        Dim item203 As RadComboBoxItem = __BuildControl__control203()
        __ctrl.Add(item203)
        Dim item204 As RadComboBoxItem = __BuildControl__control204()
        __ctrl.Add(item204)
        Dim item205 As RadComboBoxItem = __BuildControl__control205()
        __ctrl.Add(item205)
        Dim item206 As RadComboBoxItem = __BuildControl__control206()
        __ctrl.Add(item206)
        Dim item207 As RadComboBoxItem = __BuildControl__control207()
        __ctrl.Add(item207)
        Dim item208 As RadComboBoxItem = __BuildControl__control208()
        __ctrl.Add(item208)
        Dim item209 As RadComboBoxItem = __BuildControl__control209()
        __ctrl.Add(item209)
        Dim item210 As RadComboBoxItem = __BuildControl__control210()
        __ctrl.Add(item210)
        Dim item211 As RadComboBoxItem = __BuildControl__control211()
        __ctrl.Add(item211)
        Dim item212 As RadComboBoxItem = __BuildControl__control212()
        __ctrl.Add(item212)
        Dim item213 As RadComboBoxItem = __BuildControl__control213()
        __ctrl.Add(item213)
        Dim item214 As RadComboBoxItem = __BuildControl__control214()
        __ctrl.Add(item214)
        Dim item215 As RadComboBoxItem = __BuildControl__control215()
        __ctrl.Add(item215)
        Dim item216 As RadComboBoxItem = __BuildControl__control216()
        __ctrl.Add(item216)
        Dim item217 As RadComboBoxItem = __BuildControl__control217()
        __ctrl.Add(item217)
        Dim item218 As RadComboBoxItem = __BuildControl__control218()
        __ctrl.Add(item218)
        Dim item219 As RadComboBoxItem = __BuildControl__control219()
        __ctrl.Add(item219)
        Dim item220 As RadComboBoxItem = __BuildControl__control220()
        __ctrl.Add(item220)
        Dim item221 As RadComboBoxItem = __BuildControl__control221()
        __ctrl.Add(item221)
        Dim item222 As RadComboBoxItem = __BuildControl__control222()
        __ctrl.Add(item222)
        Dim item223 As RadComboBoxItem = __BuildControl__control223()
        __ctrl.Add(item223)
        Dim item224 As RadComboBoxItem = __BuildControl__control224()
        __ctrl.Add(item224)
        Dim item225 As RadComboBoxItem = __BuildControl__control225()
        __ctrl.Add(item225)
        Dim item226 As RadComboBoxItem = __BuildControl__control226()
        __ctrl.Add(item226)
        Dim item227 As RadComboBoxItem = __BuildControl__control227()
        __ctrl.Add(item227)
        Dim item228 As RadComboBoxItem = __BuildControl__control228()
        __ctrl.Add(item228)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlVal_MinuteRadComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        Val_MinuteRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "Val_MinuteRadComboBox"
        combo.Skin = "Metro"
        combo.Width = New Unit(45.0, UnitType.Pixel)
        combo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control168(combo.Items)
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationScriptDiv() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ValidationScriptDiv = div
        div.ID = "ValidationScriptDiv"
        Dim scriptsCombo As RadComboBox
        Dim hourCombo As RadComboBox
        Dim minuteCombo As RadComboBox
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        scriptsCombo = __BuildControlValidationScripts()
        parser.AddParsedSubObject(scriptsCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8267, 324, True))
        hourCombo = __BuildControlVal_HourRadComboBox()
        parser.AddParsedSubObject(hourCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    &nbsp;Hour&nbsp;" & vbCrLf & "                                                            "))
        minuteCombo = __BuildControlVal_MinuteRadComboBox()
        parser.AddParsedSubObject(minuteCombo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf & "                                                </div>" & vbCrLf & "                                            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordValidationTab() As RadPageView
        Dim page As New RadPageView()
        PasswordValidationTab = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "PasswordValidationTab"
        Dim changeBox As CheckBox
        Dim scriptDiv As HtmlGenericControl
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8591, 405, True))
        changeBox = __BuildControlChangeCheckBox4()
        parser.AddParsedSubObject(changeBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8996, 423, True))
        scriptDiv = __BuildControlValidationScriptDiv()
        parser.AddParsedSubObject(scriptDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                       </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                </div>" & vbCrLf & "                            "))
        Return page
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As RadMultiPage
        Dim multiPage As New RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim searchPage As RadPageView
        Dim fieldsPage As RadPageView
        Dim resetPage As RadPageView
        Dim validationPage As RadPageView
        Dim parser As IParserAccessor
        multiPage.Width = New Unit(1195.0, UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        parser = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- Beginning of Search/Filter for Passwords Tab -->" & vbCrLf & vbCrLf & "                            "))
        searchPage = __BuildControlSearchPage()
        parser.AddParsedSubObject(searchPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Search/Filter for Passwords Tab -->" & vbCrLf & vbCrLf & "                             <!-- Beginning of Fields To Change Tab -->" & vbCrLf & "                            "))
        fieldsPage = __BuildControlRadPageView1()
        parser.AddParsedSubObject(fieldsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <!-- End of Fields To Change Tab -->" & vbCrLf & vbCrLf & "                             <!-- Beginning of Reset Options Tab -->" & vbCrLf & "                             "))
        resetPage = __BuildControlPasswordResetOptionsTab()
        parser.AddParsedSubObject(resetPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <!-- End of Reset Options Tab -->" & vbCrLf & vbCrLf & "                            <!-- Beginning of Heartbeat Options Tab -->" & vbCrLf & "                            "))
        validationPage = __BuildControlPasswordValidationTab()
        parser.AddParsedSubObject(validationPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            <!-- End of Heartbeat Options Tab -->" & vbCrLf & "                                                       " & vbCrLf & "                        "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        button.CausesValidation = True
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCloseButton() As LinkButton
        Dim button As New LinkButton()
        CloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CloseButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Close"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim titleImage As Image
        Dim tabStrip As RadTabStrip
        Dim multiPage As RadMultiPage
        Dim saveLink As LinkButton
        Dim closeLink As LinkButton
        Dim parser As IParserAccessor
        panel.Width = New Unit(100.0, UnitType.Percentage)
        panel.Height = New Unit(100.0, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, IAttributeAccessor).SetAttribute("Style", "overflow: auto;")
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            "))
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9419, 442, True))
        tabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        "))
        multiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div style=""width: 1198px; text-align: right; float: left; padding-top: 10px;"">" & vbCrLf & "                            "))
        saveLink = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        closeLink = __BuildControlCloseButton()
        parser.AddParsedSubObject(closeLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return panel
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

    <DebuggerNonUserCode()>
    Private Function __BuildControlPrivilegedAccountID() As TextBox
        Dim box As New TextBox()
        PrivilegedAccountID = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PrivilegedAccountID"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As TextBox
        Dim box As New TextBox()
        UserHasPermissionsToPrivilegedAccountCredential = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "UserHasPermissionsToPrivilegedAccountCredential"
        box.Visible = False
        box.Text = ""
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PopUpMessage = div
        div.ID = "PopUpMessage"
        CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim scriptManager As RadScriptManager
        Dim ajaxManager As RadAjaxManager
        Dim panel As RadAjaxPanel
        Dim summary As ValidationSummary
        Dim accountIdBox As TextBox
        Dim permissionBox As TextBox
        Dim popUp As HtmlGenericControl
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            "))
        panel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        "))
        summary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                " & vbCrLf & "        "))
        accountIdBox = __BuildControlPrivilegedAccountID()
        parser.AddParsedSubObject(accountIdBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        permissionBox = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
        parser.AddParsedSubObject(permissionBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        popUp = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUp)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_bulkupdateresets_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 911844207
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
