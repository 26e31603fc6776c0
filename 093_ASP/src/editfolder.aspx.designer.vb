Option Explicit On

Imports System.Web.UI

Namespace ASP
Public Class passwords_shared_editfolder_aspx
    Inherits Global.passwords_shared_editfolder

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/editfolder.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/editfolder.aspx"
            dependencies(1) = "~/passwords/shared/editfolder.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlControls.HtmlLink
        Dim link As New HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlControls.HtmlTitle
        Dim title As New HtmlControls.HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As WebControls.Literal
        Dim literal As New WebControls.Literal()
        Me.litHead = literal
        literal.ID = "litHead"
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 313, True)
        __w.Write(Me.Session("SiteURL"))
        __w.Write("/fid=")
        __w.Write(Me.Session("PasswordListID"))
        Me.WriteUTF8ResourceString(__w, 313, 635, True)
        If Me.Request.QueryString("QuickNav") <> "true" Then
            __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                document.getElementById('")
            __w.Write(Me.Folder.ClientID)
            __w.Write("').focus();" & vbCrLf & "            ")
        End If
        __w.Write(vbCrLf & "            }, 500);" & vbCrLf & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function CancelButtonClicked() {" & vbCrLf & "            var PasswordListID = '")
        __w.Write(Me.Session("PasswordListID"))
        __w.Write("';" & vbCrLf & vbCrLf & "            var NavigatedFromAdministration = '")
        __w.Write(Me.Session("NavigatedFromAdministration"))
        __w.Write("';" & vbCrLf & vbCrLf & "            if (NavigatedFromAdministration != 'True') {" & vbCrLf & "                var ScreenWidth = '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Me.Request.QueryString("screenwidth")))
        Me.WriteUTF8ResourceString(__w, 948, 286, True)
        If Me.Session("PassiveNode") = False Then
            Me.WriteUTF8ResourceString(__w, 1234, 286, True)
            __w.Write(Me.Session("NavigatedFromAdministration"))
            Me.WriteUTF8ResourceString(__w, 1520, 801, True)
        End If
        Me.WriteUTF8ResourceString(__w, 2321, 516, True)
        __w.Write(Me.Session("NavigatedFromAdministration"))
        Me.WriteUTF8ResourceString(__w, 2837, 551, True)
        __w.Write(Me.Session("NavigatedFromAdministration"))
        Me.WriteUTF8ResourceString(__w, 3388, 535, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlControls.HtmlHead
        Dim head As New HtmlControls.HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim link As HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim title As HtmlControls.HtmlTitle
        Dim literal As WebControls.Literal
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & "    "))
        title = Me.__BuildControl__control3()
        parser.AddParsedSubObject(title)
        literal = Me.__BuildControllitHead()
        parser.AddParsedSubObject(literal)
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "MainPanel"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "AllowPermissionProp"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim mainPanelUpdate As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(mainPanelUpdate)
        Dim propagationUpdate As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
        __ctrl.Add(propagationUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ManualFolderPermissions"
        Me.__BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(setting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As WebControls.Image
        Dim image As New WebControls.Image()
        Me.Image2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image2"
        image.ImageUrl = "~/images/black-folder-options-16.png"
        image.ImageAlign = WebControls.ImageAlign.Baseline
        CType(image, IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Folder Properties"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Guide"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim propertiesTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control10()
        __ctrl.Add(propertiesTab)
        Dim guideTab As Telerik.Web.UI.RadTab = Me.__BuildControl__control11()
        __ctrl.Add(guideTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        tabStrip.Width = New WebControls.Unit(817.0R, WebControls.UnitType.Pixel)
        tabStrip.CausesValidation = False
        Me.__BuildControl__control9(tabStrip.Tabs)
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.Label2 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label2"
        label.Text = "Folder ID"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderID() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.FolderID = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FolderID"
        textBox.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
        textBox.MaxLength = 50
        textBox.Enabled = False
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.Label1 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label1"
        label.Text = "Folder Name"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolder() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.Folder = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Folder"
        textBox.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
        textBox.MaxLength = 50
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.Label3 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label3"
        label.Text = "Description"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.Description = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Description"
        textBox.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As WebControls.Label
        Dim label As New WebControls.Label()
        Me.Label4 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label4"
        label.Text = "Permalink"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermalink() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Me.Permalink = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Permalink"
        textBox.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControld_clip_button() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.d_clip_button = div
        CType(div, IAttributeAccessor).SetAttribute("class", "multiple")
        div.ID = "d_clip_button"
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As WebControls.ListItemCollection)
        Dim yesItem As WebControls.ListItem = Me.__BuildControl__control13()
        __ctrl.Add(yesItem)
        Dim noItem As WebControls.ListItem = Me.__BuildControl__control14()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreventDragDrop() As WebControls.RadioButtonList
        Dim radioList As New WebControls.RadioButtonList()
        Me.PreventDragDrop = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "PreventDragDrop"
        radioList.RepeatDirection = WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control12(radioList.Items)
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As WebControls.ListItem
        Dim item As New WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As WebControls.ListItemCollection)
        Dim yesItem As WebControls.ListItem = Me.__BuildControl__control16()
        __ctrl.Add(yesItem)
        Dim noItem As WebControls.ListItem = Me.__BuildControl__control17()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlManualFolderPermissions() As WebControls.RadioButtonList
        Dim radioList As New WebControls.RadioButtonList()
        Me.ManualFolderPermissions = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ManualFolderPermissions"
        radioList.RepeatDirection = WebControls.RepeatDirection.Horizontal
        radioList.AutoPostBack = True
        Me.__BuildControl__control15(radioList.Items)
        Return radioList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlManualFolderPermissionsDiv() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.ManualFolderPermissionsDiv = div
        div.ID = "ManualFolderPermissionsDiv"
        Dim radioList As WebControls.RadioButtonList
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <strong>Manage permissions manually for this folder</strong> (this means the Folder will not inherit permissions from any nested Password Lists)<br />" & vbCrLf & "                                            "))
        radioList = Me.__BuildControlManualFolderPermissions()
        parser.AddParsedSubObject(radioList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInheritPermissionsDiv1() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.InheritPermissionsDiv1 = div
        div.ID = "InheritPermissionsDiv1"
        div.Visible = False
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <br /><img src=""/images/red-info-16.png"" /> An upper-level folder is configured to propagate permissions down to this folder.<br /><br />" & vbCrLf & "                                        "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInheritPermissionsDiv2() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.InheritPermissionsDiv2 = div
        div.ID = "InheritPermissionsDiv2"
        div.Visible = False
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3923, 297, True))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInheritPermissionsDiv3() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.InheritPermissionsDiv3 = div
        div.ID = "InheritPermissionsDiv3"
        div.Visible = False
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4220, 265, True))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlManageFolderPermissionsDiv() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.ManageFolderPermissionsDiv = div
        div.ID = "ManageFolderPermissionsDiv"
        Dim manualDiv, inheritDiv1, inheritDiv2, inheritDiv3 As HtmlControls.HtmlGenericControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <fieldset style=""height: 100%;"">" & vbCrLf & "                                        <legend class=""title"">Folder Permission Model</legend>" & vbCrLf & vbCrLf & "                                        "))
        manualDiv = Me.__BuildControlManualFolderPermissionsDiv()
        parser.AddParsedSubObject(manualDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
        inheritDiv1 = Me.__BuildControlInheritPermissionsDiv1()
        parser.AddParsedSubObject(inheritDiv1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        inheritDiv2 = Me.__BuildControlInheritPermissionsDiv2()
        parser.AddParsedSubObject(inheritDiv2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        inheritDiv3 = Me.__BuildControlInheritPermissionsDiv3()
        parser.AddParsedSubObject(inheritDiv3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                       </fieldset>" & vbCrLf & "                                    "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderDetailsPage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.FolderDetailsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "FolderDetailsPage"
        Dim folderIdLabel As WebControls.Label
        Dim preventDragDropList As WebControls.RadioButtonList
        Dim permissionsDiv As HtmlControls.HtmlGenericControl
        Dim folderIdBox As WebControls.TextBox
        Dim folderLabel As WebControls.Label
        Dim folderBox As WebControls.TextBox
        Dim descriptionLabel As WebControls.Label
        Dim descriptionBox As WebControls.TextBox
        Dim permalinkLabel As WebControls.Label
        Dim permalinkBox As WebControls.TextBox
        Dim clipButton As HtmlControls.HtmlGenericControl
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4485, 619, True))
        folderIdLabel = Me.__BuildControlLabel2()
        parser.AddParsedSubObject(folderIdLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
        folderIdBox = Me.__BuildControlFolderID()
        parser.AddParsedSubObject(folderIdBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5104, 306, True))
        folderLabel = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(folderLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
        folderBox = Me.__BuildControlFolder()
        parser.AddParsedSubObject(folderBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5410, 306, True))
        descriptionLabel = Me.__BuildControlLabel3()
        parser.AddParsedSubObject(descriptionLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
        descriptionBox = Me.__BuildControlDescription()
        parser.AddParsedSubObject(descriptionBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5716, 306, True))
        permalinkLabel = Me.__BuildControlLabel4()
        parser.AddParsedSubObject(permalinkLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
        permalinkBox = Me.__BuildControlPermalink()
        parser.AddParsedSubObject(permalinkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td><div style=""margin-left: 17px;"">"))
        clipButton = Me.__BuildControld_clip_button()
        parser.AddParsedSubObject(clipButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6022, 352, True))
        preventDragDropList = Me.__BuildControlPreventDragDrop()
        parser.AddParsedSubObject(preventDragDropList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "           " & vbCrLf & "                                    "))
        permissionsDiv = Me.__BuildControlManageFolderPermissionsDiv()
        parser.AddParsedSubObject(permissionsDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.EditorCssFile
        Dim cssFile As New Telerik.Web.UI.EditorCssFile()
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        Return cssFile
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control19()
        __ctrl.Add(cssFile)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim editor As New Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = editor
        editor.ApplyStyleSheetSkin(Me)
        editor.ID = "RadEditor1"
        editor.Skin = "Metro"
        editor.Height = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
        editor.AutoResizeHeight = False
        editor.Width = New WebControls.Unit(805.0R, WebControls.UnitType.Pixel)
        editor.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
        editor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        editor.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        editor.EnableResize = False
        editor.BorderStyle = WebControls.BorderStyle.None
        editor.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines
        Me.__BuildControl__control18(editor.CssFiles)
        Return editor
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
        Dim pageView As New Telerik.Web.UI.RadPageView()
        Me.GuidePage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "GuidePage"
        Dim editor As Telerik.Web.UI.RadEditor
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        editor = Me.__BuildControlRadEditor1()
        parser.AddParsedSubObject(editor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim detailsPage, guideView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        multiPage.Width = New WebControls.Unit(815.0R, WebControls.UnitType.Pixel)
        multiPage.CssClass = "multiPage"
        parser = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Folder Details Tab -->" & vbCrLf & vbCrLf & "                            "))
        detailsPage = Me.__BuildControlFolderDetailsPage()
        parser.AddParsedSubObject(detailsPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Folder Details Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Guide Tab -->" & vbCrLf & "                            "))
        guideView = Me.__BuildControlGuidePage()
        parser.AddParsedSubObject(guideView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Guide Tab -->" & vbCrLf & "                        "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveAndCloseButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.SaveAndCloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveAndCloseButton"
        button.CssClass = "stLink2"
        button.ToolTip = "Save and return to the previous page"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Save and Close"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewPermissionsButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.ViewPermissionsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ViewPermissionsButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("View Permissions"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCloneButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.CloneButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CloneButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Clone Folder"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCloneFolderSpan() As HtmlControls.HtmlGenericControl
        Dim span As New HtmlControls.HtmlGenericControl("span")
        Me.CloneFolderSpan = span
        span.ID = "CloneFolderSpan"
        Dim button As WebControls.LinkButton
        Dim parser As IParserAccessor = span
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        button = Me.__BuildControlCloneButton()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlConvertPermissionsButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.ConvertPermissionsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ConvertPermissionsButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Convert Permission Model"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDisablePropagationButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.DisablePropagationButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DisablePropagationButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "return DisablePropagation();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Disable Propagation"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDeleteButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.DeleteButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DeleteButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "return DeleteButtonClicked();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Delete"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        Me.CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        button.OnClientClick = "CancelButtonClicked();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As WebControls.RequiredFieldValidator
        Dim validator As New WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "Folder"
        validator.Display = WebControls.ValidatorDisplay.None
        validator.ErrorMessage = "Folder is a required field"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As WebControls.ValidationSummary
        Dim summary As New WebControls.ValidationSummary()
        Me.ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New WebControls.Unit(67.0R, WebControls.UnitType.Pixel)
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Return summary
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim titleImage As WebControls.Image
        Dim deleteLink, cancelLink As WebControls.LinkButton
        Dim validator As WebControls.RequiredFieldValidator
        Dim summary As WebControls.ValidationSummary
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim saveLink, saveAndCloseLink, viewPermissionsLink As WebControls.LinkButton
        Dim cloneSpan As HtmlControls.HtmlGenericControl
        Dim convertLink, disablePropagationLink As WebControls.LinkButton
        Dim parser As IParserAccessor
        panel.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
        panel.Height = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        parser = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        titleImage = Me.__BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6374, 391, True))
        tabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        "))
        multiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td align=""right"" style=""padding-top: 8px;"">" & vbCrLf & "                    "))
        saveLink = Me.__BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        saveAndCloseLink = Me.__BuildControlSaveAndCloseButton()
        parser.AddParsedSubObject(saveAndCloseLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        viewPermissionsLink = Me.__BuildControlViewPermissionsButton()
        parser.AddParsedSubObject(viewPermissionsLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        cloneSpan = Me.__BuildControlCloneFolderSpan()
        parser.AddParsedSubObject(cloneSpan)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        convertLink = Me.__BuildControlConvertPermissionsButton()
        parser.AddParsedSubObject(convertLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        disablePropagationLink = Me.__BuildControlDisablePropagationButton()
        parser.AddParsedSubObject(disablePropagationLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        deleteLink = Me.__BuildControlDeleteButton()
        parser.AddParsedSubObject(deleteLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        cancelLink = Me.__BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "        "))
        validator = Me.__BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(validator)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        summary = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "       "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = div
        div.ID = "PopUpMessage"
        CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlControls.HtmlForm
        Dim form As New HtmlControls.HtmlForm()
        Me.form1 = form
        form.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim popUp As HtmlControls.HtmlGenericControl
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        "))
        popUp = Me.__BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUp)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_editfolder_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlControls.HtmlHead
        Dim form As HtmlControls.HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1650544884
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
