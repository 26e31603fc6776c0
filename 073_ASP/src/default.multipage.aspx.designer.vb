Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim button As New Global.System.Web.UI.WebControls.ImageButton()
        VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "VisibilityButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        button.ToolTip = "Click to toggle password visibility"
        button.TabIndex = 101S
        button.CausesValidation = False
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServer() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SyslogServer = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SyslogServer"
        textBox.MaxLength = 100
        Dim width As New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SyslogServerPort = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SyslogServerPort"
        textBox.MaxLength = 100
        Dim width As New Global.System.Web.UI.WebControls.Unit(170.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = width
        textBox.Text = "514"
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ProxyServerPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "ProxyServerPage"
        Dim image As Global.System.Web.UI.WebControls.Image
        Dim proxyServerBox, proxyUserNameBox, proxyPasswordBox As Global.System.Web.UI.WebControls.TextBox
        Dim visibilityToggle As Global.System.Web.UI.WebControls.ImageButton
        Dim syslogServerBox, syslogServerPortBox As Global.System.Web.UI.WebControls.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79856, 557, True))
        image = __BuildControlImage17()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80413, 910, True))
        proxyServerBox = __BuildControlProxyServer()
        parser.AddParsedSubObject(proxyServerBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81323, 657, True))
        proxyUserNameBox = __BuildControlProxyUserName()
        parser.AddParsedSubObject(proxyUserNameBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81980, 683, True))
        proxyPasswordBox = __BuildControlProxyPassword()
        parser.AddParsedSubObject(proxyPasswordBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        visibilityToggle = __BuildControlVisibilityButton()
        parser.AddParsedSubObject(visibilityToggle)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82663, 2136, False))
        syslogServerBox = __BuildControlSyslogServer()
        parser.AddParsedSubObject(syslogServerBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84799, 510, True))
        syslogServerPortBox = __BuildControlSyslogServerPort()
        parser.AddParsedSubObject(syslogServerPortBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        </div>" & vbCrLf & "                             </fieldset>" & vbCrLf & "                        </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control756() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Do not insert any code"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control757() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Just after the beginning of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control758() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2"
        item.Text = "Just before the end of the HEAD tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control759() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3"
        item.Text = "Just before the end of the BODY tag"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control755(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim noCodeItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control756()
        items.Add(noCodeItem)
        Dim headStartItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control757()
        items.Add(headStartItem)
        Dim headEndItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control758()
        items.Add(headEndItem)
        Dim bodyEndItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control759()
        items.Add(bodyEndItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrackingCodePosition() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        TrackingCodePosition = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "TrackingCodePosition"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control755(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControleditor() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        editor = div
        div.ID = "editor"
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        UsageTrackingDIV = div
        div.ID = "UsageTrackingDIV"
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        Dim positionList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim editorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85309, 464, True))
        positionList = __BuildControlTrackingCodePosition()
        parser.AddParsedSubObject(positionList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                        " & vbCrLf & "                    <br />" & vbCrLf & "                    "))
        editorDiv = __BuildControleditor()
        parser.AddParsedSubObject(editorDiv)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("  " & vbCrLf & "                    <br />" & vbCrLf & "                    " & vbCrLf & "                    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        UsageTrackingPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "UsageTrackingPage"
        Dim trackingDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        trackingDiv = __BuildControlUsageTrackingDIV()
        parser.AddParsedSubObject(trackingDiv)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "No Policy Required"
        item.Value = "No Policy"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Mandatory for Each New Session"
        item.Value = "Mandatory"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Yes - Acceptance Required"
        item.Value = "Acceptance"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control760(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noPolicyItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control761()
        items.Add(noPolicyItem)
        Dim mandatoryItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control762()
        items.Add(mandatoryItem)
        Dim acceptanceItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control763()
        items.Add(acceptanceItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        UAPComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "UAPComboBox"
        comboBox.Skin = "Metro"
        Dim width As New Global.System.Web.UI.WebControls.Unit(265.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Width = width
        __BuildControl__control760(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.EditorCssFile
        Dim cssFile As New Global.Telerik.Web.UI.EditorCssFile()
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        Return cssFile
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control764(ByVal cssFiles As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim contentAreaCss As Global.Telerik.Web.UI.EditorCssFile = __BuildControl__control765()
        cssFiles.Add(contentAreaCss)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim radEditor As New Global.Telerik.Web.UI.RadEditor()
        RadEditor1 = radEditor
        radEditor.ApplyStyleSheetSkin(Me)
        radEditor.ID = "RadEditor1"
        radEditor.Skin = "Metro"
        Dim size As New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        radEditor.Width = size
        size = New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        radEditor.Height = size
        radEditor.NewLineMode = CType(1, Global.Telerik.Web.UI.EditorNewLineModes)
        radEditor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        radEditor.ToolbarMode = CType(1, Global.Telerik.Web.UI.EditorToolbarMode)
        radEditor.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        CType(radEditor, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        __BuildControl__control764(radEditor.CssFiles)
        Return radEditor
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        UAPPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "UAPPage"
        Dim policyComboBox As Global.Telerik.Web.UI.RadComboBox
        Dim policyEditor As Global.Telerik.Web.UI.RadEditor
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85773, 528, True))
        policyComboBox = __BuildControlUAPComboBox()
        parser.AddParsedSubObject(policyComboBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    "))
        policyEditor = __BuildControlRadEditor1()
        parser.AddParsedSubObject(policyEditor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim activeDirectoryView, hostsView, miscellaneousView, mobileAccessView, passwordListOptionsView, passwordOptionsView, passwordResetView, proxyServerView, usageTrackingView, uapView, allowedIPView, apiKeyView, authenticationView, brandingView, checkUpdatesView, emailOptionsView, folderOptionsView, highAvailabilityView As Global.Telerik.Web.UI.RadPageView
        Dim parser As Global.System.Web.UI.IParserAccessor
        Dim width As New Global.System.Web.UI.WebControls.Unit(1193.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        multiPage.Width = width
        multiPage.CssClass = "multiPage"
        parser = multiPage
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                "))
        activeDirectoryView = __BuildControlActiveDirectoryOptionsPage()
        parser.AddParsedSubObject(activeDirectoryView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Active Directory Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Allowed IP Address Ranges Tab -->" & vbCrLf & "                "))
        allowedIPView = __BuildControlAllowedIPPage()
        parser.AddParsedSubObject(allowedIPView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Allowed IP Address Ranges Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of API Key Tab -->" & vbCrLf & "                "))
        apiKeyView = __BuildControlAPIKeyPage()
        parser.AddParsedSubObject(apiKeyView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of API Key Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                "))
        authenticationView = __BuildControlAuthenticationPage()
        parser.AddParsedSubObject(authenticationView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Branding Tab -->" & vbCrLf & "                "))
        brandingView = __BuildControlBrandingPage()
        parser.AddParsedSubObject(brandingView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf & "                "))
        checkUpdatesView = __BuildControlCheckUpdatesPage()
        parser.AddParsedSubObject(checkUpdatesView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                "))
        emailOptionsView = __BuildControlEmailOptionsPage()
        parser.AddParsedSubObject(emailOptionsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Email Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Folder Options Tab -->" & vbCrLf & "                "))
        folderOptionsView = __BuildControlFolderOptionsPage()
        parser.AddParsedSubObject(folderOptionsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Folder Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of High Availability Options Tab -->" & vbCrLf & "                "))
        highAvailabilityView = __BuildControlHighAvailabilityPage()
        parser.AddParsedSubObject(highAvailabilityView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of High Availability Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Hosts Options Tab -->" & vbCrLf & "                "))
        hostsView = __BuildControlHostsPage()
        parser.AddParsedSubObject(hostsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                "))
        miscellaneousView = __BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscellaneousView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                "))
        mobileAccessView = __BuildControlMobileAccessPage()
        parser.AddParsedSubObject(mobileAccessView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                "))
        passwordListOptionsView = __BuildControlPasswordListOptionsPage()
        parser.AddParsedSubObject(passwordListOptionsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                "))
        passwordOptionsView = __BuildControlPasswordOptionsPage()
        parser.AddParsedSubObject(passwordOptionsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password Options Tab -->" & vbCrLf & "                " & vbCrLf & "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf & "                "))
        passwordResetView = __BuildControlPasswordResetPage()
        parser.AddParsedSubObject(passwordResetView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Password Reset Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & vbCrLf & "                "))
        proxyServerView = __BuildControlProxyServerPage()
        parser.AddParsedSubObject(proxyServerView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Proxy Server Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Usage Tracking Tab -->" & vbCrLf & "                "))
        usageTrackingView = __BuildControlUsageTrackingPage()
        parser.AddParsedSubObject(usageTrackingView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                "))
        uapView = __BuildControlUAPPage()
        parser.AddParsedSubObject(uapView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "return checkPageValid()"
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        SaveCloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveCloseButton"
        button.CssClass = "stLink2"
        button.OnClientClick = "return checkPageValid()"
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Save & Close"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator3"
        validator.ControlToValidate = "InactivityTimeout"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "RemoteInactivityTimeout"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator6 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator6"
        validator.ControlToValidate = "AutoClearClipboard"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator7 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator7"
        validator.ControlToValidate = "AutoHidePasswords"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Set Time is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator8() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator8 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator8"
        validator.ControlToValidate = "VeryPoorComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Very Poor Password Complexity is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator9() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator9 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator9"
        validator.ControlToValidate = "WeakComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Weak Password Complexity is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator10() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator10 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator10"
        validator.ControlToValidate = "AverageComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Average Password Complexity is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator11() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator11 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator11"
        validator.ControlToValidate = "StrongComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Strong Password Complexity is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator12() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim validator As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator12 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator12"
        validator.ControlToValidate = "ExcellentComplexity"
        validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        validator.Enabled = False
        validator.ErrorMessage = "Excellent Password Complexity is a required field"
        Return validator
    End Function

End Class
End Namespace
