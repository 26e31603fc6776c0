Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class passwords_shared_addfolder_aspx
        Inherits Global.passwords_shared_addfolder

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/addfolder.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/passwords/shared/addfolder.aspx"
                dependencies(1) = "~/passwords/shared/addfolder.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As Literal = New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & "        function pageLoad() {" & vbCrLf & vbCrLf & "            //Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf & "            setTimeout(function () {" & vbCrLf & "                document.getElementById('")
            __w.Write(Folder.ClientID)
            __w.Write("').focus();" & vbCrLf & "            }, 500);" & vbCrLf & vbCrLf & "            document.getElementById('")
            __w.Write(HiddenSelectedTreeNode.ClientID)
            Me.WriteUTF8ResourceString(__w, 0, 672, True)
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("NodeID")))
            Me.WriteUTF8ResourceString(__w, 672, 452, True)
            __w.Write(HiddenSelectedTreeNode.ClientID)
            Me.WriteUTF8ResourceString(__w, 1124, 277, True)
            __w.Write(Folder.ClientID)
            __w.Write("').value = '';" & vbCrLf & "                    document.getElementById('")
            __w.Write(Description.ClientID)
            __w.Write("').value = '';" & vbCrLf & "                }, 2500);" & vbCrLf & "            }             " & vbCrLf & "        }" & vbCrLf & vbCrLf & vbCrLf & "</script> " & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As HtmlHead = New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim literal As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            literal = __BuildControllitHead()
            parser.AddParsedSubObject(literal)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RadAjaxPanel1"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SaveButton"
            __BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RadAjaxPanel1"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveAddButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control11()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SaveAddButton"
            __BuildControl__control10(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "AllowPermissionProp"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control16()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "ManualFolderPermissions"
            __BuildControl__control14(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim saveSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
            __ctrl.Add(saveSetting)
            Dim saveAddSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control9()
            __ctrl.Add(saveAddSetting)
            Dim permissionsSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
            __ctrl.Add(permissionsSetting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            __BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As Image = New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-password-folders-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Folder Details"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.RadTab
            Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Guide"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim detailsTab As Telerik.Web.UI.RadTab = __BuildControl__control18()
            __ctrl.Add(detailsTab)
            Dim guideTab As Telerik.Web.UI.RadTab = __BuildControl__control19()
            __ctrl.Add(guideTab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(677.0, UnitType.Pixel)
            ctrl.CausesValidation = False
            __BuildControl__control17(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As Label = New Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Folder Name"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolder() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Folder = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Folder"
            ctrl.Width = New Unit(400.0, UnitType.Pixel)
            ctrl.MaxLength = 50
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim ctrl As Label = New Label()
            Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Description"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription() As TextBox
            Dim ctrl As TextBox = New TextBox()
            Description = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description"
            ctrl.Width = New Unit(400.0, UnitType.Pixel)
            ctrl.MaxLength = 255
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control21()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control22()
            __ctrl.Add(noItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPreventDragDrop() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            PreventDragDrop = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PreventDragDrop"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control20(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderPermissionsDescriptionDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            FolderPermissionsDescriptionDiv = ctrl
            ctrl.ID = "FolderPermissionsDescriptionDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1401, 655, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control24()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control25()
            __ctrl.Add(noItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlManualFolderPermissions() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            ManualFolderPermissions = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ManualFolderPermissions"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = True
            __BuildControl__control23(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlManualFolderPermissionsDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ManualFolderPermissionsDiv = ctrl
            ctrl.ID = "ManualFolderPermissionsDiv"
            Dim radioList As RadioButtonList
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2056, 265, True))
            radioList = __BuildControlManualFolderPermissions()
            parser.AddParsedSubObject(radioList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                <br />" & vbCrLf & "                                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control27()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control28()
            __ctrl.Add(noItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAllowPermissionProp() As RadioButtonList
            Dim ctrl As RadioButtonList = New RadioButtonList()
            AllowPermissionProp = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AllowPermissionProp"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.Enabled = False
            __BuildControl__control26(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPropagatePermissionsDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PropagatePermissionsDiv = ctrl
            ctrl.ID = "PropagatePermissionsDiv"
            Dim radioList As RadioButtonList
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2321, 275, True))
            radioList = __BuildControlAllowPermissionProp()
            parser.AddParsedSubObject(radioList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlInheritPermissionsDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            InheritPermissionsDiv = ctrl
            ctrl.ID = "InheritPermissionsDiv"
            ctrl.Visible = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <img src=""/images/red-info-16.png"" /><strong> Note: </strong> This folder will inherit permissions from its upper-level folder." & vbCrLf & "                                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlManageFolderPermissionsDiv() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            ManageFolderPermissionsDiv = ctrl
            ctrl.ID = "ManageFolderPermissionsDiv"
            Dim descriptionDiv, manualDiv, propagateDiv, inheritDiv As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <fieldset style=""height: 100%;"">" & vbCrLf & "                                        <legend class=""title"">Folder Permission Model</legend>" & vbCrLf & vbCrLf & "                                            "))
            descriptionDiv = __BuildControlFolderPermissionsDescriptionDiv()
            parser.AddParsedSubObject(descriptionDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                          " & vbCrLf & "                                            "))
            manualDiv = __BuildControlManualFolderPermissionsDiv()
            parser.AddParsedSubObject(manualDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                            "))
            propagateDiv = __BuildControlPropagatePermissionsDiv()
            parser.AddParsedSubObject(propagateDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
            inheritDiv = __BuildControlInheritPermissionsDiv()
            parser.AddParsedSubObject(inheritDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </fieldset>                                       " & vbCrLf & vbCrLf & "                                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFolderDetailsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            FolderDetailsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FolderDetailsPage"
            Dim folderLabel As Label
            Dim folderBox As TextBox
            Dim descriptionLabel As Label
            Dim descriptionBox As TextBox
            Dim dragDropList As RadioButtonList
            Dim permissionsDiv As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2596, 594, True))
            folderLabel = __BuildControlLabel1()
            parser.AddParsedSubObject(folderLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
            folderBox = __BuildControlFolder()
            parser.AddParsedSubObject(folderBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""height: 30px; width: 135px;"">"))
            descriptionLabel = __BuildControlLabel3()
            parser.AddParsedSubObject(descriptionLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""height: 30px;"">"))
            descriptionBox = __BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3190, 400, True))
            dragDropList = __BuildControlPreventDragDrop()
            parser.AddParsedSubObject(dragDropList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & vbCrLf & "                                    "))
            permissionsDiv = __BuildControlManageFolderPermissionsDiv()
            parser.AddParsedSubObject(permissionsDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.EditorCssFile
            Dim cssFile As Telerik.Web.UI.EditorCssFile = New Telerik.Web.UI.EditorCssFile()
            cssFile.Value = "~/App_Themes/EditorContentArea.css"
            Return cssFile
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
            Dim cssFile As Telerik.Web.UI.EditorCssFile = __BuildControl__control30()
            __ctrl.Add(cssFile)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
            Dim ctrl As Telerik.Web.UI.RadEditor = New Telerik.Web.UI.RadEditor()
            RadEditor1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadEditor1"
            ctrl.Skin = "Metro"
            ctrl.Height = New Unit(400.0, UnitType.Pixel)
            ctrl.AutoResizeHeight = False
            ctrl.Width = New Unit(665.0, UnitType.Pixel)
            ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
            ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
            ctrl.EnableResize = False
            ctrl.BorderStyle = BorderStyle.None
            ctrl.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines
            __BuildControl__control29(ctrl.CssFiles)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGuidePage() As Telerik.Web.UI.RadPageView
            Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            GuidePage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GuidePage"
            Dim editor As Telerik.Web.UI.RadEditor
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            editor = __BuildControlRadEditor1()
            parser.AddParsedSubObject(editor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim detailsPage, guide As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(675.0, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Folder Details Tab -->" & vbCrLf & vbCrLf & "                            "))
            detailsPage = __BuildControlFolderDetailsPage()
            parser.AddParsedSubObject(detailsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Folder Details Tab -->" & vbCrLf & vbCrLf & "                         <!-- Beginning of Guide Tab -->" & vbCrLf & "                            "))
            guide = __BuildControlGuidePage()
            parser.AddParsedSubObject(guide)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Guide Tab -->" & vbCrLf & vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveAddButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            SaveAddButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveAddButton"
            ctrl.CssClass = "stLink2"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "CancelButtonClicked();"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHiddenSelectedTreeNode() As TextBox
            Dim ctrl As TextBox = New TextBox()
            HiddenSelectedTreeNode = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HiddenSelectedTreeNode"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "Folder"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Folder is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0, UnitType.Pixel)
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim saveLink, saveAddLink, cancelLink As LinkButton
            Dim hiddenNode As TextBox
            Dim folderValidator As RequiredFieldValidator
            Dim summary As ValidationSummary
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3590, 410, True))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                <tr><td align=""right"" style=""padding-top: 8px; padding-right: 2px;"">" & vbCrLf & "                    "))
            saveLink = __BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            saveAddLink = __BuildControlSaveAddButton()
            parser.AddParsedSubObject(saveAddLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            cancelLink = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td></tr>" & vbCrLf & "                </table>" & vbCrLf & "         " & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
            hiddenNode = __BuildControlHiddenSelectedTreeNode()
            parser.AddParsedSubObject(hiddenNode)
            parser.AddParsedSubObject(New LiteralControl(" <!-- Used so we can store the selected tree node value from the page /navigation/passwords/aspx -->" & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            folderValidator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(folderValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "       "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As HtmlForm = New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim popUp As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        "))
            popUp = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_addfolder_aspx)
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
            Return -1698341816
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
