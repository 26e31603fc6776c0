Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    Public Class admin_securitygroups_clonepermissions_aspx
        Inherits Global.admin_securitygroups_clonepermissions

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/securitygroups/clonepermissions.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/securitygroups/clonepermissions.aspx"
                dependencies(1) = "~/admin/securitygroups/clonepermissions.aspx.vb"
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
            Dim ctrl As HtmlControls.HtmlLink = New HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlControls.HtmlTitle
            Dim ctrl As HtmlControls.HtmlTitle = New HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As WebControls.Literal
            Dim ctrl As WebControls.Literal = New WebControls.Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
            Dim ctrl As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock2(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            writer.Write(vbCrLf & "   <script type=""text/javascript"">" & vbCrLf & vbCrLf & "       function confirmClone() {" & vbCrLf & vbCrLf & "           var sourceListBox = $find(""")
            writer.Write(Me.SourceSecurityGroups.ClientID)
            Me.WriteUTF8ResourceString(writer, 0, 272, True)
            writer.Write(Me.DestinationSecurityGroups.ClientID)
            Me.WriteUTF8ResourceString(writer, 272, 1281, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlControls.HtmlHead
            Dim ctrl As HtmlControls.HtmlHead = New HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlControls.HtmlLink
            Dim title As HtmlControls.HtmlTitle
            Dim literal As WebControls.Literal
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1553, 445, True))
            link = Me.__BuildControl__control2()
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            literal = Me.__BuildControllitHead()
            parser.AddParsedSubObject(literal)
            codeBlock = Me.__BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As RadScriptManager = New RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal collection As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = Me.__BuildControl__control7()
            collection.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "CloneButton"
            Me.__BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal collection As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = Me.__BuildControl__control10()
            collection.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "tbSourceSecurityGroups"
            Me.__BuildControl__control9(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal collection As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = Me.__BuildControl__control13()
            collection.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "rbtnClear"
            Me.__BuildControl__control12(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal collection As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = Me.__BuildControl__control16()
            collection.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "tbDestinationSecurityGroups"
            Me.__BuildControl__control15(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As AjaxUpdatedControl
            Dim ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal collection As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = Me.__BuildControl__control19()
            collection.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As AjaxSetting
            Dim ctrl As AjaxSetting = New AjaxSetting()
            ctrl.AjaxControlID = "rbtnClear2"
            Me.__BuildControl__control18(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal collection As AjaxSettingsCollection)
            Dim cloneSetting As AjaxSetting = Me.__BuildControl__control5()
            collection.Add(cloneSetting)
            Dim sourceFilterSetting As AjaxSetting = Me.__BuildControl__control8()
            collection.Add(sourceFilterSetting)
            Dim clearSetting As AjaxSetting = Me.__BuildControl__control11()
            collection.Add(clearSetting)
            Dim sourceFilterSetting2 As AjaxSetting = Me.__BuildControl__control14()
            collection.Add(sourceFilterSetting2)
            Dim clear2Setting As AjaxSetting = Me.__BuildControl__control17()
            collection.Add(clear2Setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As RadAjaxManager = New RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim ctrl As WebControls.Image = New WebControls.Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
            ctrl.ImageAlign = WebControls.ImageAlign.Baseline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As RadTab
            Dim ctrl As RadTab = New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Clone Permissions"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal collection As RadTabCollection)
            Dim tab As RadTab = Me.__BuildControl__control21()
            collection.Add(tab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim ctrl As RadTabStrip = New RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = TabStripOrientation.HorizontalTop
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ctrl.Width = New WebControls.Unit(870.0R, WebControls.UnitType.Pixel)
            ctrl.CausesValidation = False
            Me.__BuildControl__control20(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltbSourceSecurityGroups() As RadTextBox
            Dim ctrl As RadTextBox = New RadTextBox()
            Me.tbSourceSecurityGroups = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "tbSourceSecurityGroups"
            ctrl.Width = New WebControls.Unit(370.0R, WebControls.UnitType.Pixel)
            ctrl.Height = New WebControls.Unit(22.0R, WebControls.UnitType.Pixel)
            ctrl.EmptyMessage = "Filter ..."
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal icon As RadButtonIcon)
            icon.PrimaryIconCssClass = "rbClear"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlrbtnClear() As RadButton
            Dim ctrl As RadButton = New RadButton()
            Me.rbtnClear = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "rbtnClear"
            ctrl.Width = New WebControls.Unit(24.0R, WebControls.UnitType.Pixel)
            ctrl.AutoPostBack = True
            Me.__BuildControl__control22(ctrl.Icon)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSourceSecurityGroups() As RadListBox
            Dim ctrl As RadListBox = New RadListBox()
            Me.SourceSecurityGroups = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SourceSecurityGroups"
            ctrl.Height = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
            ctrl.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = ListBoxSelectionMode.Single
            ctrl.Sort = RadListBoxSort.Ascending
            ctrl.AutoPostBack = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As RadAjaxPanel
            Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            Dim filterBox As RadTextBox
            Dim clearButton As RadButton
            Dim listBox As RadListBox
            Dim parser As IParserAccessor
            ctrl.Width = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                    <table style=""position:relative;left:-3px;margin-bottom:2px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            filterBox = Me.__BuildControltbSourceSecurityGroups()
            parser.AddParsedSubObject(filterBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            clearButton = Me.__BuildControlrbtnClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                     "))
            listBox = Me.__BuildControlSourceSecurityGroups()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltbDestinationSecurityGroups() As RadTextBox
            Dim ctrl As RadTextBox = New RadTextBox()
            Me.tbDestinationSecurityGroups = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "tbDestinationSecurityGroups"
            ctrl.Width = New WebControls.Unit(370.0R, WebControls.UnitType.Pixel)
            ctrl.Height = New WebControls.Unit(22.0R, WebControls.UnitType.Pixel)
            ctrl.EmptyMessage = "Filter ..."
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal icon As RadButtonIcon)
            icon.PrimaryIconCssClass = "rbClear"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlrbtnClear2() As RadButton
            Dim ctrl As RadButton = New RadButton()
            Me.rbtnClear2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "rbtnClear2"
            ctrl.Width = New WebControls.Unit(24.0R, WebControls.UnitType.Pixel)
            ctrl.AutoPostBack = True
            Me.__BuildControl__control23(ctrl.Icon)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDestinationSecurityGroups() As RadListBox
            Dim ctrl As RadListBox = New RadListBox()
            Me.DestinationSecurityGroups = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DestinationSecurityGroups"
            ctrl.Height = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
            ctrl.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = ListBoxSelectionMode.Single
            ctrl.Sort = RadListBoxSort.Ascending
            ctrl.AutoPostBack = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel5() As RadAjaxPanel
            Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.RadAjaxPanel5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel5"
            Dim filterBox As RadTextBox
            Dim clearButton As RadButton
            Dim listBox As RadListBox
            Dim parser As IParserAccessor
            ctrl.Width = New WebControls.Unit(400.0R, WebControls.UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                     <table style=""position:relative;left:-3px;margin-bottom:2px;"">" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            filterBox = Me.__BuildControltbDestinationSecurityGroups()
            parser.AddParsedSubObject(filterBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            clearButton = Me.__BuildControlrbtnClear2()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                     "))
            listBox = Me.__BuildControlDestinationSecurityGroups()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlClonePermissionsPage() As RadPageView
            Dim ctrl As RadPageView = New RadPageView()
            Me.ClonePermissionsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ClonePermissionsPage"
            Dim sourcePanel, destinationPanel As RadAjaxPanel
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1998, 391, True))
            sourcePanel = Me.__BuildControlRadAjaxPanel1()
            parser.AddParsedSubObject(sourcePanel)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 400px; vertical-align: top; padding-left: 5px;"">" & vbCrLf & "                                   <b>Destination Security Groups</b>" & vbCrLf & "                                "))
            destinationPanel = Me.__BuildControlRadAjaxPanel5()
            parser.AddParsedSubObject(destinationPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2389, 581, True))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim ctrl As RadMultiPage = New RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            ctrl.CssClass = "multiPage"
            Dim pageView As RadPageView
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- Start of ClonePermissionsPage -->" & vbCrLf & vbTab & vbTab & "        "))
            pageView = Me.__BuildControlClonePermissionsPage()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    <!-- End of ClonePermissionsPage -->" & vbCrLf & vbCrLf & "             "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As WebControls.Label
            Dim ctrl As WebControls.Label = New WebControls.Label()
            Me.StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Status: "
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage1() As WebControls.Image
            Dim ctrl As WebControls.Image = New WebControls.Image()
            Me.loadingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage1"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCloneButton() As WebControls.LinkButton
            Dim ctrl As WebControls.LinkButton = New WebControls.LinkButton()
            Me.CloneButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloneButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "return confirmClone();"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Clone Permissions"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBackButton() As WebControls.LinkButton
            Dim ctrl As WebControls.LinkButton = New WebControls.LinkButton()
            Me.BackButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BackButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As WebControls.Image
            Dim tabStrip As RadTabStrip
            Dim multiPage As RadMultiPage
            Dim statusText As WebControls.Label
            Dim loadingImage As WebControls.Image
            Dim cloneLink, backLink As WebControls.LinkButton
            Dim parser As IParserAccessor
            ctrl.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.Height = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "<div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2970, 583, True))
            tabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    " & vbCrLf & vbTab & vbTab & "    "))
            multiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "        </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "    <table style=""width: 876px; margin-top: 5px;"">" & vbCrLf & "        <tr><td><div style=""text-align: left"">"))
            statusText = Me.__BuildControlStatusLabel()
            parser.AddParsedSubObject(statusText)
            parser.AddParsedSubObject(New LiteralControl(" "))
            loadingImage = Me.__BuildControlloadingImage1()
            parser.AddParsedSubObject(loadingImage)
            parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & "        <td><div style=""text-align: right"">" & vbCrLf & "        "))
            cloneLink = Me.__BuildControlCloneButton()
            parser.AddParsedSubObject(cloneLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            backLink = Me.__BuildControlBackButton()
            parser.AddParsedSubObject(backLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "      "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlControls.HtmlGenericControl
            Dim ctrl As HtmlControls.HtmlGenericControl = New HtmlControls.HtmlGenericControl("div")
            Me.PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlControls.HtmlForm
            Dim ctrl As HtmlControls.HtmlForm = New HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim mainAjaxPanel As RadAjaxPanel
            Dim popUp As HtmlControls.HtmlGenericControl
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(mainAjaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     "))
            popUp = Me.__BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal page As admin_securitygroups_clonepermissions_aspx)
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlControls.HtmlHead
            Dim form As HtmlControls.HtmlForm
            Dim parser As IParserAccessor = CType(page, IParserAccessor)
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
            Return -381248190
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
