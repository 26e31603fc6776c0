Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class admin_browserextension_default_aspx
    Inherits Global.admin_browserextension_default

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/browserextension/default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/browserextension/default.aspx"
            dependencies(1) = "~/admin/browserextension/default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStylesheetLink() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitle() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 3334, False)
        __w.Write(SearchResultsListBox1.ClientID)
        __w.Write(""");" & vbCrLf & "                listBox2 = $find(""")
        __w.Write(PermissionsListBox1.ClientID)
        Me.WriteUTF8ResourceString(__w, 3334, 2168, True)
        __w.Write(SearchResultsListBox2.ClientID)
        __w.Write(""");" & vbCrLf & "                listBox2 = $find(""")
        __w.Write(PermissionsListBox2.ClientID)
        Me.WriteUTF8ResourceString(__w, 5502, 1910, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim stylesheetLink As HtmlLink = __BuildControlStylesheetLink()
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(stylesheetLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        title = __BuildControlTitle()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "    .loadingImage" & vbCrLf & "    {" & vbCrLf & "        float: left;" & vbCrLf & "        padding-top: 5px;" & vbCrLf & "        padding-left: 5px;" & vbCrLf & "    }" & vbCrLf & "    .style1" & vbCrLf & "    {" & vbCrLf & "        height: 25px;" & vbCrLf & "        width: 25px;" & vbCrLf & "    }" & vbCrLf & "</style>" & vbCrLf & "    "))
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton1UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGrantButton1UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlGrantButton1UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton1AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GrantButton1"
        __BuildControlGrantButton1UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton1UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlRevokeButton1UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlRevokeButton1UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton1AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "RevokeButton1"
        __BuildControlRevokeButton1UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton1UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSearchButton1UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlSearchButton1UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton1AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "SearchButton1"
        __BuildControlSearchButton1UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton2UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGrantButton2UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlGrantButton2UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton2AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GrantButton2"
        __BuildControlGrantButton2UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton2UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlRevokeButton2UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlRevokeButton2UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton2AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "RevokeButton2"
        __BuildControlRevokeButton2UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton2UpdatedControl() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSearchButton2UpdatedControls(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControlSearchButton2UpdatedControl()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton2AjaxSetting() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "SearchButton2"
        __BuildControlSearchButton2UpdatedControls(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlAjaxSettings(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim grant1Setting As Telerik.Web.UI.AjaxSetting = __BuildControlGrantButton1AjaxSetting()
        __ctrl.Add(grant1Setting)
        Dim revoke1Setting As Telerik.Web.UI.AjaxSetting = __BuildControlRevokeButton1AjaxSetting()
        __ctrl.Add(revoke1Setting)
        Dim search1Setting As Telerik.Web.UI.AjaxSetting = __BuildControlSearchButton1AjaxSetting()
        __ctrl.Add(search1Setting)
        Dim grant2Setting As Telerik.Web.UI.AjaxSetting = __BuildControlGrantButton2AjaxSetting()
        __ctrl.Add(grant2Setting)
        Dim revoke2Setting As Telerik.Web.UI.AjaxSetting = __BuildControlRevokeButton2AjaxSetting()
        __ctrl.Add(revoke2Setting)
        Dim search2Setting As Telerik.Web.UI.AjaxSetting = __BuildControlSearchButton2AjaxSetting()
        __ctrl.Add(search2Setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControlAjaxSettings(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As New Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-internet-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingsTab() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Browser Extension Settings"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIgnoredURLsTab() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignored URLs"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedToUseTab() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Allowed To Use The Extension"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventSavingTab() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Prevent Users From Saving Logins"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTabs(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim settingsTab As Telerik.Web.UI.RadTab = __BuildControlSettingsTab()
        __ctrl.Add(settingsTab)
        Dim ignoredURLsTab As Telerik.Web.UI.RadTab = __BuildControlIgnoredURLsTab()
        __ctrl.Add(ignoredURLsTab)
        Dim allowedToUseTab As Telerik.Web.UI.RadTab = __BuildControlAllowedToUseTab()
        __ctrl.Add(allowedToUseTab)
        Dim preventSavingTab As Telerik.Web.UI.RadTab = __BuildControlPreventSavingTab()
        __ctrl.Add(preventSavingTab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.Width = New Unit(797, UnitType.Pixel)
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControlTabs(ctrl.Tabs)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoLogoutAfterCloseYesItem() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoLogoutAfterCloseNoItem() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlAutoLogoutAfterCloseItems(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControlAutoLogoutAfterCloseYesItem()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControlAutoLogoutAfterCloseNoItem()
        __ctrl.Add(noItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBEAutoLogoutAfterClose() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        BEAutoLogoutAfterClose = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BEAutoLogoutAfterClose"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControlAutoLogoutAfterCloseItems(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFormFillYesItem() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFormFillNoItem() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlFormFillItems(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControlFormFillYesItem()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControlFormFillNoItem()
        __ctrl.Add(noItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAttemptBrowserFormFill() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AttemptBrowserFormFill = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AttemptBrowserFormFill"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControlFormFillItems(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBEAutoLogoutIdle() As TextBox
        Dim ctrl As New TextBox()
        BEAutoLogoutIdle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BEAutoLogoutIdle"
        ctrl.Width = New Unit(330, UnitType.Pixel)
        ctrl.MaxLength = 1000
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = True
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"
        Dim afterCloseList, formFillList As RadioButtonList
        Dim idleTextBox As TextBox
        Dim saveLink As LinkButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7412, 394, True))
        afterCloseList = __BuildControlBEAutoLogoutAfterClose()
        parser.AddParsedSubObject(afterCloseList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7806, 266, True))
        formFillList = __BuildControlAttemptBrowserFormFill()
        parser.AddParsedSubObject(formFillList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8072, 264, True))
        idleTextBox = __BuildControlBEAutoLogoutIdle()
        parser.AddParsedSubObject(idleTextBox)
        parser.AddParsedSubObject(New LiteralControl(" (Setting to 0 disables this feature)                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        "))
        saveLink = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL() As TextBox
        Dim ctrl As New TextBox()
        URL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Width = New Unit(330, UnitType.Pixel)
        ctrl.MaxLength = 1000
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As LinkButton
        Dim ctrl As New LinkButton()
        AddButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Add"))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingIDLiteral() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control38
        Return ctrl
    End Function

    Public Sub __DataBind__control38(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("SettingID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSettingIDTemplate(ByVal __ctrl As Control)
        Dim settingIDLiteral As DataBoundLiteralControl = __BuildControlSettingIDLiteral()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(settingIDLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSettingIDItemStyle(ByVal __ctrl As TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingIDColumn() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlSettingIDTemplate), Nothing)
        column.DataField = "SettingID"
        column.UniqueName = "SettingID"
        column.SortExpression = "SettingID"
        column.HeaderText = "SettingID"
        column.DataType = GetType(Short)
        column.Visible = False
        __BuildControlSettingIDItemStyle(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDeleteItem() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Delete"
        item.ImageUrl = "~/images/black-delete-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlActionsRootItemItems(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim deleteItem As Telerik.Web.UI.RadMenuItem = __BuildControlDeleteItem()
        __ctrl.Add(deleteItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActionsRootItem() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        __BuildControlActionsRootItemItems(item.Items)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlActionsMenuItems(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim rootItem As Telerik.Web.UI.RadMenuItem = __BuildControlActionsRootItem()
        __ctrl.Add(rootItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActionsMenu() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.OnClientItemClicking = "onGridMenuClicked1"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        CType(menu, IAttributeAccessor).SetAttribute("Value", "RootMenu")
        __BuildControlActionsMenuItems(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlActionsTemplate(ByVal __ctrl As Control)
        Dim menu As Telerik.Web.UI.RadMenu
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        menu = __BuildControlActionsMenu()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlActionsColumn() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlActionsTemplate), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Dim headerStyle As TableItemStyle = column.HeaderStyle
        Dim columnWidth As Unit = New Unit(60, UnitType.Pixel)
        headerStyle.Width = columnWidth
        Dim itemStyle As TableItemStyle = column.ItemStyle
        columnWidth = New Unit(60, UnitType.Pixel)
        itemStyle.Width = columnWidth
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLLiteral() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control49
        Return ctrl
    End Function

    Public Sub __DataBind__control49(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlURLTemplate(ByVal __ctrl As Control)
        Dim urlLiteral As DataBoundLiteralControl = __BuildControlURLLiteral()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(urlLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURLColumn() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlURLTemplate), Nothing)
        column.UniqueName = "URL"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.FilterControlWidth = New Unit(565, UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGridColumns(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim settingIDColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControlSettingIDColumn()
        __ctrl.Add(settingIDColumn)
        Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControlActionsColumn()
        __ctrl.Add(actionsColumn)
        Dim urlColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControlURLColumn()
        __ctrl.Add(urlColumn)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlMasterTableView(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        Dim keyNames(1) As String
        keyNames(0) = "SettingID"
        keyNames(1) = "URL"
        __ctrl.DataKeyNames = keyNames
        keyNames = New String(1) {}
        keyNames(0) = "SettingID"
        keyNames(1) = "URL"
        __ctrl.ClientDataKeyNames = keyNames
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
        __BuildControlGridColumns(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGroupingSettings(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSelecting(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlResizing(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlClientSettings(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        __BuildControlSelecting(__ctrl.Selecting)
        __BuildControlResizing(__ctrl.Resizing)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlFilterMenuCollapseAnimation(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlFilterMenu(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControlFilterMenuCollapseAnimation(__ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim ctrl As New Telerik.Web.UI.RadGrid()
        RadGrid1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadGrid1"
        ctrl.AllowPaging = True
        ctrl.AllowSorting = True
        ctrl.Skin = "Metro"
        ctrl.AutoGenerateColumns = False
        CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ctrl.ShowHeader = True
        ctrl.AllowFilteringByColumn = True
        ctrl.PageSize = 10
        ctrl.ShowStatusBar = True
        ctrl.EnableLinqExpressions = False
        __BuildControlMasterTableView(ctrl.MasterTableView)
        __BuildControlGroupingSettings(ctrl.GroupingSettings)
        __BuildControlClientSettings(ctrl.ClientSettings)
        __BuildControlFilterMenu(ctrl.FilterMenu)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIgnoredURLsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        IgnoredURLsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IgnoredURLsPage"
        Dim urlTextBox As TextBox
        Dim addLink As LinkButton
        Dim grid As Telerik.Web.UI.RadGrid
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div style=""padding: 15px;"">" & vbCrLf & "                                        Add the URLs below which will be ignored when users try and save web site login credentials.<br /><br />" & vbCrLf & "                                        "))
        urlTextBox = __BuildControlURL()
        parser.AddParsedSubObject(urlTextBox)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                        "))
        addLink = __BuildControlAddButton()
        parser.AddParsedSubObject(addLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        Enter the base URL here e.g. mypasswordstate.domain.com" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        "))
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        <br />" & vbCrLf & "                                        <br />" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim ctrl As New Label()
        Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Search :"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchTextBox1() As TextBox
        Dim ctrl As New TextBox()
        SearchTextBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchTextBox1"
        ctrl.Width = New Unit(218, UnitType.Pixel)
        ctrl.MaxLength = 50
        ctrl.Text = "*"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton1').click(); return false; }")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton1() As ImageButton
        Dim ctrl As New ImageButton()
        SearchButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton1"
        ctrl.ImageUrl = "/images/search.gif"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "showLoadingPanel1(this);"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 4px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchFor1UserItem() As ListItem
        Dim item As New ListItem()
        item.Selected = True
        item.Value = "User1"
        item.Text = "User"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchFor1GroupItem() As ListItem
        Dim item As New ListItem()
        item.Value = "Security Group1"
        item.Text = "Security Group"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSearchFor1Items(ByVal __ctrl As ListItemCollection)
        Dim userItem As ListItem = __BuildControlSearchFor1UserItem()
        __ctrl.Add(userItem)
        Dim groupItem As ListItem = __BuildControlSearchFor1GroupItem()
        __ctrl.Add(groupItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchForRadioButton1() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SearchForRadioButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchForRadioButton1"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControlSearchFor1Items(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewDetailsButton1() As ImageButton
        Dim ctrl As New ImageButton()
        ViewDetailsButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewDetailsButton1"
        ctrl.ImageUrl = "~/images/grey-view-members-16.png"
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.AlternateText = "Click to view membership of the selected Security Group"
        ctrl.Width = New Unit(16, UnitType.Pixel)
        ctrl.Height = New Unit(16, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "viewSecurityGroupMembership1();"
        ctrl.Enabled = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "float: right;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchResultsListBox1() As Telerik.Web.UI.RadListBox
        Dim ctrl As New Telerik.Web.UI.RadListBox()
        SearchResultsListBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchResultsListBox1"
        ctrl.Height = New Unit(340, UnitType.Pixel)
        ctrl.Width = New Unit(280, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel2() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel2"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(280, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding-top: 3px;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        listBox = __BuildControlSearchResultsListBox1()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton1() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        GrantButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GrantButton1"
        ctrl.Width = New Unit(20, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = ">>"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-bottom: 5px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton1() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        RevokeButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RevokeButton1"
        ctrl.Width = New Unit(20, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = "<<"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsListBox1() As Telerik.Web.UI.RadListBox
        Dim ctrl As New Telerik.Web.UI.RadListBox()
        PermissionsListBox1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PermissionsListBox1"
        ctrl.Height = New Unit(340, UnitType.Pixel)
        ctrl.Width = New Unit(280, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.AutoPostBack = True
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel3() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel3"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(275, UnitType.Pixel)
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                "))
        listBox = __BuildControlPermissionsListBox1()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedToUseTheExtensionPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        AllowedToUseTheExtensionPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowedToUseTheExtensionPage"
        Dim searchLabel As Label
        Dim searchTextBox As TextBox
        Dim searchButton As ImageButton
        Dim searchForList As RadioButtonList
        Dim viewDetailsButton As ImageButton
        Dim searchResultsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim grantButton, revokeButton As Telerik.Web.UI.RadButton
        Dim permissionsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8336, 871, True))
        searchLabel = __BuildControlLabel9()
        parser.AddParsedSubObject(searchLabel)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
        searchTextBox = __BuildControlSearchTextBox1()
        parser.AddParsedSubObject(searchTextBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                            <td>&nbsp;"))
        searchButton = __BuildControlSearchButton1()
        parser.AddParsedSubObject(searchButton)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                            <td style=""width: 10px;"">&nbsp;</td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
        searchForList = __BuildControlSearchForRadioButton1()
        parser.AddParsedSubObject(searchForList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9207, 715, True))
        viewDetailsButton = __BuildControlViewDetailsButton1()
        parser.AddParsedSubObject(viewDetailsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
        searchResultsPanel = __BuildControlRadAjaxPanel2()
        parser.AddParsedSubObject(searchResultsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9922, 1214, True))
        grantButton = __BuildControlGrantButton1()
        parser.AddParsedSubObject(grantButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                <br />" & vbCrLf & "                                                                                "))
        revokeButton = __BuildControlRevokeButton1()
        parser.AddParsedSubObject(revokeButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11136, 451, True))
        permissionsPanel = __BuildControlRadAjaxPanel3()
        parser.AddParsedSubObject(permissionsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11587, 654, True))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Search :"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchTextBox2() As TextBox
        Dim ctrl As New TextBox()
        SearchTextBox2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchTextBox2"
        ctrl.Width = New Unit(218, UnitType.Pixel)
        ctrl.MaxLength = 50
        ctrl.Text = "*"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton2').click(); return false; }")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton2() As ImageButton
        Dim ctrl As New ImageButton()
        SearchButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton2"
        ctrl.ImageUrl = "/images/search.gif"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "showLoadingPanel2(this);"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 4px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchFor2UserItem() As ListItem
        Dim item As New ListItem()
        item.Selected = True
        item.Value = "User2"
        item.Text = "User"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchFor2GroupItem() As ListItem
        Dim item As New ListItem()
        item.Value = "Security Group2"
        item.Text = "Security Group"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSearchFor2Items(ByVal __ctrl As ListItemCollection)
        Dim userItem As ListItem = __BuildControlSearchFor2UserItem()
        __ctrl.Add(userItem)
        Dim groupItem As ListItem = __BuildControlSearchFor2GroupItem()
        __ctrl.Add(groupItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchForRadioButton2() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SearchForRadioButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchForRadioButton2"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControlSearchFor2Items(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewDetailsButton2() As ImageButton
        Dim ctrl As New ImageButton()
        ViewDetailsButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewDetailsButton2"
        ctrl.ImageUrl = "~/images/grey-view-members-16.png"
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.AlternateText = "Click to view membership of the selected Security Group"
        ctrl.Width = New Unit(16, UnitType.Pixel)
        ctrl.Height = New Unit(16, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "viewSecurityGroupMembership2();"
        ctrl.Enabled = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: right;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchResultsListBox2() As Telerik.Web.UI.RadListBox
        Dim ctrl As New Telerik.Web.UI.RadListBox()
        SearchResultsListBox2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchResultsListBox2"
        ctrl.Height = New Unit(340, UnitType.Pixel)
        ctrl.Width = New Unit(280, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel4() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel4"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(280, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                                 "))
        listBox = __BuildControlSearchResultsListBox2()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton2() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        GrantButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GrantButton2"
        ctrl.Width = New Unit(20, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = ">>"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton2() As Telerik.Web.UI.RadButton
        Dim ctrl As New Telerik.Web.UI.RadButton()
        RevokeButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RevokeButton2"
        ctrl.Width = New Unit(20, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = "<<"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsListBox2() As Telerik.Web.UI.RadListBox
        Dim ctrl As New Telerik.Web.UI.RadListBox()
        PermissionsListBox2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PermissionsListBox2"
        ctrl.Height = New Unit(340, UnitType.Pixel)
        ctrl.Width = New Unit(280, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.AutoPostBack = True
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel5() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel5"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(275, UnitType.Pixel)
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                                        "))
        listBox = __BuildControlPermissionsListBox2()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventUsersSavingLoginsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        PreventUsersSavingLoginsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventUsersSavingLoginsPage"
        Dim searchLabel As Label
        Dim searchTextBox As TextBox
        Dim searchButton As ImageButton
        Dim searchForList As RadioButtonList
        Dim viewDetailsButton As ImageButton
        Dim searchResultsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim grantButton, revokeButton As Telerik.Web.UI.RadButton
        Dim permissionsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12241, 477, True))
        searchLabel = __BuildControlLabel1()
        parser.AddParsedSubObject(searchLabel)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
        searchTextBox = __BuildControlSearchTextBox2()
        parser.AddParsedSubObject(searchTextBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>&nbsp;"))
        searchButton = __BuildControlSearchButton2()
        parser.AddParsedSubObject(searchButton)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td style=""width: 10px;"">&nbsp;</td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
        searchForList = __BuildControlSearchForRadioButton2()
        parser.AddParsedSubObject(searchForList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12718, 457, True))
        viewDetailsButton = __BuildControlViewDetailsButton2()
        parser.AddParsedSubObject(viewDetailsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        searchResultsPanel = __BuildControlRadAjaxPanel4()
        parser.AddParsedSubObject(searchResultsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13175, 966, True))
        grantButton = __BuildControlGrantButton2()
        parser.AddParsedSubObject(grantButton)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                                        "))
        revokeButton = __BuildControlRevokeButton2()
        parser.AddParsedSubObject(revokeButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14141, 332, True))
        permissionsPanel = __BuildControlRadAjaxPanel5()
        parser.AddParsedSubObject(permissionsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14473, 384, True))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        Dim settingsPage, ignoredURLsView, allowedToUseView, preventSavingView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(795, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                 <!-- Beginning of Extension LogOut Tab -->" & vbCrLf & "                                "))
        settingsPage = __BuildControlRadPageView1()
        parser.AddParsedSubObject(settingsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- End of Extension LogOut Tab -->" & vbCrLf & vbCrLf & "                                <!-- Beginning of Ignored URLs Tab -->" & vbCrLf & "                                "))
        ignoredURLsView = __BuildControlIgnoredURLsPage()
        parser.AddParsedSubObject(ignoredURLsView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- End of Ignored URLs Tab -->" & vbCrLf & vbCrLf & "                                <!-- Beginning of Allowed To Use The Extension Tab -->" & vbCrLf & "                                "))
        allowedToUseView = __BuildControlAllowedToUseTheExtensionPage()
        parser.AddParsedSubObject(allowedToUseView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- End of Allowed To Use The Extension Tab -->" & vbCrLf & vbCrLf & "                                <!-- Beginning of Prevent Users Saving Logins Tab -->" & vbCrLf & "                                "))
        preventSavingView = __BuildControlPreventUsersSavingLoginsPage()
        parser.AddParsedSubObject(preventSavingView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <!-- End of Prevent Users Saving Logins Tab -->" & vbCrLf & vbCrLf & "                            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14857, 288, True))
        tabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                            "))
        multiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim titleImage As Image
        Dim tabsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor
        Dim panelSize As Unit = New Unit(100, UnitType.Percentage)
        ctrl.Width = panelSize
        panelSize = New Unit(100, UnitType.Percentage)
        ctrl.Height = panelSize
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "overflow: auto;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            "))
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Browser Extension Settings</div>" & vbCrLf & "                        <div class=""line"" style=""width: 250px;""></div>" & vbCrLf & vbCrLf & "                        "))
        tabsPanel = __BuildControlRadAjaxPanel1()
        parser.AddParsedSubObject(tabsPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage1() As Image
        Dim ctrl As New Image()
        loadingImage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "loadingImage1"
        ctrl.ImageUrl = "~/images/loading.gif"
        ctrl.CssClass = "loadingImage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
        RadAjaxLoadingPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxLoadingPanel1"
        Dim loadingImage As Image
        Dim parser As IParserAccessor
        Dim panelSize As Unit = New Unit(220, UnitType.Pixel)
        ctrl.Width = panelSize
        panelSize = New Unit(300, UnitType.Pixel)
        ctrl.Height = panelSize
        loadingImage = __BuildControlloadingImage1()
        parser = ctrl
        parser.AddParsedSubObject(loadingImage)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage2() As Image
        Dim ctrl As New Image()
        loadingImage2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "loadingImage2"
        ctrl.ImageUrl = "~/images/loading.gif"
        ctrl.CssClass = "loadingImage"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
        RadAjaxLoadingPanel2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxLoadingPanel2"
        Dim loadingImage As Image
        Dim parser As IParserAccessor
        Dim panelSize As Unit = New Unit(220, UnitType.Pixel)
        ctrl.Width = panelSize
        panelSize = New Unit(300, UnitType.Pixel)
        ctrl.Height = panelSize
        loadingImage = __BuildControlloadingImage2()
        parser = ctrl
        parser.AddParsedSubObject(loadingImage)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim ctrl As New RegularExpressionValidator()
        RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "BEAutoLogoutIdle"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a zero or a positive integer value for the Idle Logout Settings field"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim mainAjaxPanel As Telerik.Web.UI.RadAjaxPanel
        Dim loadingPanel1, loadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim idleValidator As RegularExpressionValidator
        Dim summary As ValidationSummary
        Dim popUp As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            "))
        mainAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainAjaxPanel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        "))
        loadingPanel1 = __BuildControlRadAjaxLoadingPanel1()
        parser.AddParsedSubObject(loadingPanel1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        loadingPanel2 = __BuildControlRadAjaxLoadingPanel2()
        parser.AddParsedSubObject(loadingPanel2)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & "        "))
        idleValidator = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(idleValidator)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        summary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        popUp = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUp)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_browserextension_default_aspx)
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
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 201208526
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
