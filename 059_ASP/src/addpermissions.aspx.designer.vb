Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Public Class admin_templates_addpermissions_aspx
        Inherits Global.admin_templates_addpermissions

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/templates/addpermissions.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/templates/addpermissions.aspx"
                dependencies(1) = "~/admin/templates/addpermissions.aspx.vb"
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
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 1515, True)
            __w.Write(SearchResultsListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           listBox2 = $find(""")
            __w.Write(ViewPasswordsAccessListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           listBox3 = $find(""")
            __w.Write(ModifyPasswordsAccessListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           listBox4 = $find(""")
            __w.Write(ListAdminAccessListBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 1515, 3149, True)
            __w.Write(ViewPasswordsAccessListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           var listBox1Count = listBox1.get_items().get_count();" & vbCrLf & vbCrLf & "           listBox2 = $find(""")
            __w.Write(ModifyPasswordsAccessListBox.ClientID)
            __w.Write(""");" & vbCrLf & "           var listBox2Count = listBox2.get_items().get_count();" & vbCrLf & vbCrLf & "           listBox3 = $find(""")
            __w.Write(ListAdminAccessListBox.ClientID)
            Me.WriteUTF8ResourceString(__w, 4664, 368, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5032, 356, True))
            Dim title As HtmlTitle = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            Dim head As Literal = Me.__BuildControllitHead()
            parser.AddParsedSubObject(head)
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "GrantViewButton"
            Me.__BuildControl__control6(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RevokeViewButton"
            Me.__BuildControl__control9(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "GrantModifyButton"
            Me.__BuildControl__control12(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RevokeModifyButton"
            Me.__BuildControl__control15(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "GrantListAdminButton"
            Me.__BuildControl__control18(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RevokeListAdminButton"
            Me.__BuildControl__control21(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SearchButton"
            Me.__BuildControl__control24(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim grantViewSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
            __ctrl.Add(grantViewSetting)
            Dim revokeViewSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
            __ctrl.Add(revokeViewSetting)
            Dim grantModifySetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(grantModifySetting)
            Dim revokeModifySetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control14()
            __ctrl.Add(revokeModifySetting)
            Dim grantListAdminSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
            __ctrl.Add(grantListAdminSetting)
            Dim revokeListAdminSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
            __ctrl.Add(revokeListAdminSetting)
            Dim searchSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control23()
            __ctrl.Add(searchSetting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "                    To grant additional permissions to the <strong>'")
            __w.Write(HttpUtility.HtmlEncode(Session("PasswordList")))
            __w.Write("'</strong> Password List Template, please specify appropriate permissions below.<br /><br />" & vbCrLf & "                ")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Access Permissions"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = Me.__BuildControl__control27()
            __ctrl.Add(tab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.SelectedIndex = 0
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(798.0R, UnitType.Pixel)
            ctrl.CausesValidation = False
            Me.__BuildControl__control26(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel9() As Label
            Dim ctrl As New Label()
            Me.Label9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label9"
            ctrl.Text = "Search :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchTextBox() As TextBox
            Dim ctrl As New TextBox()
            Me.SearchTextBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchTextBox"
            ctrl.Width = New Unit(218.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            ctrl.Text = "*"
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As ImageButton
            Dim ctrl As New ImageButton()
            Me.SearchButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButton"
            ctrl.ImageUrl = "/images/search.gif"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "showLoadingPanel(this);"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As ListItem
            Dim item As New ListItem()
            item.Selected = True
            item.Value = "User"
            item.Text = "User"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As ListItem
            Dim item As New ListItem()
            item.Value = "Security Group"
            item.Text = "Security Group"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As ListItemCollection)
            Dim userItem As ListItem = Me.__BuildControl__control29()
            __ctrl.Add(userItem)
            Dim groupItem As ListItem = Me.__BuildControl__control30()
            __ctrl.Add(groupItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchForRadioButton() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            Me.SearchForRadioButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchForRadioButton"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.AutoPostBack = True
            Me.__BuildControl__control28(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlVertSpacingImage1() As Image
            Dim ctrl As New Image()
            Me.VertSpacingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "VertSpacingImage1"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(0.0R, UnitType.Pixel)
            ctrl.Height = New Unit(16.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlViewDetailsButton() As ImageButton
            Dim ctrl As New ImageButton()
            Me.ViewDetailsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewDetailsButton"
            ctrl.ImageUrl = "~/images/grey-view-members-16.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.AlternateText = "Click to view membership of the selected Security Group"
            ctrl.Width = New Unit(16.0R, UnitType.Pixel)
            ctrl.Height = New Unit(16.0R, UnitType.Pixel)
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "viewSecurityGroupMembership();"
            ctrl.Enabled = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 115px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchResultsListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            Me.SearchResultsListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchResultsListBox"
            ctrl.Height = New Unit(350.0R, UnitType.Pixel)
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                     "))
            Dim listBox As Telerik.Web.UI.RadListBox = Me.__BuildControlSearchResultsListBox()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGrantViewButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.GrantViewButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GrantViewButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = ">>"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRevokeViewButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.RevokeViewButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RevokeViewButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = "<<"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlViewPasswordsAccessListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            Me.ViewPasswordsAccessListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewPasswordsAccessListBox"
            ctrl.Height = New Unit(95.0R, UnitType.Pixel)
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.AutoPostBack = True
            ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel2() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel2"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
            Dim listBox As Telerik.Web.UI.RadListBox = Me.__BuildControlViewPasswordsAccessListBox()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGrantModifyButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.GrantModifyButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GrantModifyButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = ">>"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRevokeModifyButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.RevokeModifyButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RevokeModifyButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = "<<"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlModifyPasswordsAccessListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            Me.ModifyPasswordsAccessListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ModifyPasswordsAccessListBox"
            ctrl.Height = New Unit(95.0R, UnitType.Pixel)
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel3() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel3"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
            Dim listBox As Telerik.Web.UI.RadListBox = Me.__BuildControlModifyPasswordsAccessListBox()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGrantListAdminButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.GrantListAdminButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GrantListAdminButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = ">>"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRevokeListAdminButton() As Telerik.Web.UI.RadButton
            Dim ctrl As New Telerik.Web.UI.RadButton()
            Me.RevokeListAdminButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RevokeListAdminButton"
            ctrl.Width = New Unit(20.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = "<<"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlListAdminAccessListBox() As Telerik.Web.UI.RadListBox
            Dim ctrl As New Telerik.Web.UI.RadListBox()
            Me.ListAdminAccessListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ListAdminAccessListBox"
            ctrl.Height = New Unit(95.0R, UnitType.Pixel)
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel4() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel4"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
            Dim listBox As Telerik.Web.UI.RadListBox = Me.__BuildControlListAdminAccessListBox()
            parser.AddParsedSubObject(listBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage7() As Image
            Dim ctrl As New Image()
            Me.Image7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image7"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(0.0R, UnitType.Pixel)
            ctrl.Height = New Unit(16.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = Me.__BuildControl__control32()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = Me.__BuildControl__control33()
            __ctrl.Add(noItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlMobileAccess() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            Me.MobileAccess = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileAccess"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            Me.__BuildControl__control31(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAccessPermissionsPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Me.AccessPermissionsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccessPermissionsPage"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5388, 530, True))
            Dim searchLabel As Label = Me.__BuildControlLabel9()
            parser.AddParsedSubObject(searchLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                        <td>"))
            Dim searchBox As TextBox = Me.__BuildControlSearchTextBox()
            parser.AddParsedSubObject(searchBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td>&nbsp;"))
            Dim searchBtn As ImageButton = Me.__BuildControlSearchButton()
            parser.AddParsedSubObject(searchBtn)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                        <td style=""width: 75px;"" valign=""middle"">Search For :</td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            Dim searchFor As RadioButtonList = Me.__BuildControlSearchForRadioButton()
            parser.AddParsedSubObject(searchFor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5918, 415, True))
            Dim spacerImage As Image = Me.__BuildControlVertSpacingImage1()
            parser.AddParsedSubObject(spacerImage)
            Dim detailsBtn As ImageButton = Me.__BuildControlViewDetailsButton()
            parser.AddParsedSubObject(detailsBtn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim searchPanel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1()
            parser.AddParsedSubObject(searchPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6333, 819, True))
            Dim grantViewBtn As Telerik.Web.UI.RadButton = Me.__BuildControlGrantViewButton()
            parser.AddParsedSubObject(grantViewBtn)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                            "))
            Dim revokeViewBtn As Telerik.Web.UI.RadButton = Me.__BuildControlRevokeViewButton()
            parser.AddParsedSubObject(revokeViewBtn)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7152, 272, True))
            Dim viewPanel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel2()
            parser.AddParsedSubObject(viewPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7424, 761, True))
            Dim grantModifyBtn As Telerik.Web.UI.RadButton = Me.__BuildControlGrantModifyButton()
            parser.AddParsedSubObject(grantModifyBtn)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                            "))
            Dim revokeModifyBtn As Telerik.Web.UI.RadButton = Me.__BuildControlRevokeModifyButton()
            parser.AddParsedSubObject(revokeModifyBtn)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8185, 282, True))
            Dim modifyPanel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel3()
            parser.AddParsedSubObject(modifyPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8467, 741, True))
            Dim grantListAdminBtn As Telerik.Web.UI.RadButton = Me.__BuildControlGrantListAdminButton()
            parser.AddParsedSubObject(grantListAdminBtn)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                            "))
            Dim revokeListAdminBtn As Telerik.Web.UI.RadButton = Me.__BuildControlRevokeListAdminButton()
            parser.AddParsedSubObject(revokeListAdminBtn)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9208, 282, True))
            Dim listAdminPanel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel4()
            parser.AddParsedSubObject(listAdminPanel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9490, 309, True))
            Dim spacerImage2 As Image = Me.__BuildControlImage7()
            parser.AddParsedSubObject(spacerImage2)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                    Enabled Mobile Access for these permissions:" & vbCrLf & "                                    "))
            Dim mobileList As RadioButtonList = Me.__BuildControlMobileAccess()
            parser.AddParsedSubObject(mobileList)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9799, 281, True))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            ctrl.CssClass = "multiPage"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- Start of AccessPermissionsPage -->" & vbCrLf & vbTab & vbTab & "        "))
            Dim pageView As Telerik.Web.UI.RadPageView = Me.__BuildControlAccessPermissionsPage()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    <!-- End of AccessPermissionsPage -->    " & vbCrLf & vbCrLf & vbTab & vbTab & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As New Label()
            Me.StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Status: "
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            ctrl.OnClientClick = "return clientSideValidation();"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage1() As Image
            Dim ctrl As New Image()
            Me.loadingImage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage1"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            Me.RadAjaxLoadingPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel1"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Height = New Unit(300.0R, UnitType.Pixel)
            Dim loadingImage As Image = Me.__BuildControlloadingImage1()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(loadingImage)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage2() As Image
            Dim ctrl As New Image()
            Me.loadingImage2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage2"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
            Me.RadAjaxLoadingPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxLoadingPanel2"
            ctrl.Width = New Unit(220.0R, UnitType.Pixel)
            ctrl.Height = New Unit(300.0R, UnitType.Pixel)
            Dim loadingImage As Image = Me.__BuildControlloadingImage2()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(loadingImage)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            Dim titleImage As Image = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10080, 269, True))
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "                <td>" & vbCrLf & "            " & vbCrLf & vbTab & "        "))
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    " & vbCrLf & vbTab & vbTab & "    "))
            Dim multiPage As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "    <table style=""width: 801px; margin-top: 8px;"">" & vbCrLf & "        <tr><td><div style=""text-align: left"">"))
            Dim status As Label = Me.__BuildControlStatusLabel()
            parser.AddParsedSubObject(status)
            parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & "        <td>" & vbCrLf & "        <div style=""text-align: right"">" & vbCrLf & "            "))
            Dim saveLink As LinkButton = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim cancelLink As LinkButton = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>    " & vbCrLf & "        "))
            Dim loadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel = Me.__BuildControlRadAjaxLoadingPanel1()
            parser.AddParsedSubObject(loadingPanel1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim loadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel = Me.__BuildControlRadAjaxLoadingPanel2()
            parser.AddParsedSubObject(loadingPanel2)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "      "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            Me.ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "       "))
            Dim summary As ValidationSummary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_templates_addpermissions_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim head As HtmlHead = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim form As HtmlForm = Me.__BuildControlform1()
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
            Return 1742517793
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
