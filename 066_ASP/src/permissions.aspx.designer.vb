Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class admin_privilegedaccounts_permissions_aspx
    Inherits Global.admin_privilegedaccounts_permissions

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/privilegedaccounts/permissions.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/privilegedaccounts/permissions.aspx"
            dependencies(1) = "~/admin/privilegedaccounts/permissions.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As HtmlTitle = New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As Literal = New Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock2))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 1515, True)
        __w.Write(SearchResultsListBox.ClientID)
        __w.Write(""");" & vbCrLf & "           listBox2 = $find(""")
        __w.Write(PermissionsListBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 1515, 1739, True)
    End Sub

    <DebuggerNonUserCode()>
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
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3254, 356, True))
        title = __BuildControl__control3()
        parser.AddParsedSubObject(title)
        literal = __BuildControllitHead()
        parser.AddParsedSubObject(literal)
        codeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GrantButton"
        __BuildControl__control6(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control10()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "RevokeButton"
        __BuildControl__control9(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MainPanel"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
        __ctrl.Add(updated)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "SearchButton"
        __BuildControl__control12(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim grantSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
        __ctrl.Add(grantSetting)
        Dim revokeSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control8()
        __ctrl.Add(revokeSetting)
        Dim searchSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control11()
        __ctrl.Add(searchSetting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As Image = New Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & "            Please apply permissions for who can use the Privileged Account Credentials <strong>'")
        __w.Write(HttpUtility.HtmlEncode(Request.QueryString("Description")))
        __w.Write("'</strong>." & vbCrLf & "            <br /><br />" & vbCrLf & "            <strong>Note: </strong>If no permissions are applied, then this account cannot be chosen when using the 'Host & Resource' & 'Password Reset Scripts' features." & vbCrLf & "                <br /><br />" & vbCrLf & vbTab & vbTab & "    ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Privileged Account Permissions"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim tab As Telerik.Web.UI.RadTab = __BuildControl__control15()
        __ctrl.Add(tab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(673.0, UnitType.Pixel)
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControl__control14(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim ctrl As Label = New Label()
        Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Text = "Search :"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchTextBox() As TextBox
        Dim ctrl As TextBox = New TextBox()
        SearchTextBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchTextBox"
        ctrl.Width = New Unit(218.0, UnitType.Pixel)
        ctrl.MaxLength = 50
        ctrl.Text = "*"
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        SearchButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButton"
        ctrl.ImageUrl = "/images/search.gif"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "showLoadingPanel(this);"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As ListItem
        Dim item As ListItem = New ListItem()
        item.Selected = True
        item.Value = "User"
        item.Text = "User"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Security Group"
        item.Text = "Security Group"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As ListItemCollection)
        Dim userItem As ListItem = __BuildControl__control17()
        __ctrl.Add(userItem)
        Dim groupItem As ListItem = __BuildControl__control18()
        __ctrl.Add(groupItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchForRadioButton() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        SearchForRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchForRadioButton"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        __BuildControl__control16(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVertSpacingImage1() As Image
        Dim ctrl As Image = New Image()
        VertSpacingImage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VertSpacingImage1"
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.Width = New Unit(0.0, UnitType.Pixel)
        ctrl.Height = New Unit(16.0, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewDetailsButton() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ViewDetailsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewDetailsButton"
        ctrl.ImageUrl = "~/images/grey-view-members-16.png"
        ctrl.ImageAlign = ImageAlign.TextTop
        ctrl.AlternateText = "Click to view membership of the selected Security Group"
        ctrl.Width = New Unit(16.0, UnitType.Pixel)
        ctrl.Height = New Unit(16.0, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "viewSecurityGroupMembership();"
        ctrl.Enabled = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 195px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchResultsListBox() As Telerik.Web.UI.RadListBox
        Dim ctrl As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
        SearchResultsListBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchResultsListBox"
        ctrl.Height = New Unit(340.0, UnitType.Pixel)
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                     "))
        listBox = __BuildControlSearchResultsListBox()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGrantButton() As Telerik.Web.UI.RadButton
        Dim ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        GrantButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GrantButton"
        ctrl.Width = New Unit(20.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = ">>"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRevokeButton() As Telerik.Web.UI.RadButton
        Dim ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        RevokeButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RevokeButton"
        ctrl.Width = New Unit(20.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.Text = "<<"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsListBox() As Telerik.Web.UI.RadListBox
        Dim ctrl As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
        PermissionsListBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PermissionsListBox"
        ctrl.Height = New Unit(340.0, UnitType.Pixel)
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.AutoPostBack = True
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel2() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel2"
        Dim listBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(300.0, UnitType.Pixel)
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
        listBox = __BuildControlPermissionsListBox()
        parser.AddParsedSubObject(listBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccessPermissionsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        AccessPermissionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccessPermissionsPage"
        Dim searchLabel As Label
        Dim permissionsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim searchBox As TextBox
        Dim searchImageButton As ImageButton
        Dim searchForList As RadioButtonList
        Dim spacingImage As Image
        Dim detailsButton As ImageButton
        Dim resultsPanel As Telerik.Web.UI.RadAjaxPanel
        Dim grant As Telerik.Web.UI.RadButton, revoke As Telerik.Web.UI.RadButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3610, 538, True))
        searchLabel = __BuildControlLabel9()
        parser.AddParsedSubObject(searchLabel)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                        <td>"))
        searchBox = __BuildControlSearchTextBox()
        parser.AddParsedSubObject(searchBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td>&nbsp;"))
        searchImageButton = __BuildControlSearchButton()
        parser.AddParsedSubObject(searchImageButton)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                        <td style=""width: 75px;"" valign=""middle"">Search For :</td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
        searchForList = __BuildControlSearchForRadioButton()
        parser.AddParsedSubObject(searchForList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4148, 415, True))
        spacingImage = __BuildControlVertSpacingImage1()
        parser.AddParsedSubObject(spacingImage)
        detailsButton = __BuildControlViewDetailsButton()
        parser.AddParsedSubObject(detailsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        resultsPanel = __BuildControlRadAjaxPanel1()
        parser.AddParsedSubObject(resultsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4563, 822, True))
        grant = __BuildControlGrantButton()
        parser.AddParsedSubObject(grant)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                            "))
        revoke = __BuildControlRevokeButton()
        parser.AddParsedSubObject(revoke)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5385, 272, True))
        permissionsPanel = __BuildControlRadAjaxPanel2()
        parser.AddParsedSubObject(permissionsPanel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5657, 363, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        Dim pageView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(672.0, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- Start of FeaturePermissionsPage -->" & vbCrLf & vbTab & vbTab & "        "))
        pageView = __BuildControlAccessPermissionsPage()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    <!-- End of FeaturePermissionsPage -->" & vbCrLf & "                                    " & vbCrLf & vbTab & vbTab & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusLabel() As Label
        Dim ctrl As Label = New Label()
        StatusLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusLabel"
        ctrl.Text = "Status: "
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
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

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNormalProcessing() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        NormalProcessing = ctrl
        ctrl.ID = "NormalProcessing"
        Dim save As LinkButton, cancel As LinkButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        save = __BuildControlSaveButton()
        parser.AddParsedSubObject(save)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        cancel = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage1() As Image
        Dim ctrl As Image = New Image()
        loadingImage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "loadingImage1"
        ctrl.ImageUrl = "~/images/loading.gif"
        ctrl.CssClass = "loadingImage"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxLoadingPanel = New Telerik.Web.UI.RadAjaxLoadingPanel()
        RadAjaxLoadingPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxLoadingPanel1"
        Dim loadingImage As Image
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(220.0, UnitType.Pixel)
        ctrl.Height = New Unit(300.0, UnitType.Pixel)
        loadingImage = __BuildControlloadingImage1()
        parser = ctrl
        parser.AddParsedSubObject(loadingImage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage2() As Image
        Dim ctrl As Image = New Image()
        loadingImage2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "loadingImage2"
        ctrl.ImageUrl = "~/images/loading.gif"
        ctrl.CssClass = "loadingImage"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxLoadingPanel2() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxLoadingPanel = New Telerik.Web.UI.RadAjaxLoadingPanel()
        RadAjaxLoadingPanel2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxLoadingPanel2"
        Dim loadingImage As Image
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(220.0, UnitType.Pixel)
        ctrl.Height = New Unit(300.0, UnitType.Pixel)
        loadingImage = __BuildControlloadingImage2()
        parser = ctrl
        parser.AddParsedSubObject(loadingImage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden_PermissionsListBox() As Telerik.Web.UI.RadListBox
        Dim ctrl As Telerik.Web.UI.RadListBox = New Telerik.Web.UI.RadListBox()
        Hidden_PermissionsListBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hidden_PermissionsListBox"
        ctrl.Height = New Unit(95.0, UnitType.Pixel)
        ctrl.Width = New Unit(220.0, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        ctrl.AutoPostBack = True
        ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        ctrl.CausesValidation = False
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim titleImage As Image
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim status As Label
        Dim processing As HtmlGenericControl
        Dim loadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel, loadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim hiddenListBox As Telerik.Web.UI.RadListBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(100.0, UnitType.Percentage)
        ctrl.Height = New Unit(100.0, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6020, 286, True))
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "                <td>" & vbCrLf & "            " & vbCrLf & vbTab & "        "))
        tabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "    " & vbCrLf & vbTab & vbTab & "    "))
        multiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr><td>" & vbCrLf & "                <table style=""width: 677px; margin-top: 5px;"">" & vbCrLf & "                   <tr><td><div style=""text-align: left"">"))
        status = __BuildControlStatusLabel()
        parser.AddParsedSubObject(status)
        parser.AddParsedSubObject(New LiteralControl("</div></td>" & vbCrLf & "                   <td>" & vbCrLf & "                   <div style=""text-align: right"">" & vbCrLf & "                        "))
        processing = __BuildControlNormalProcessing()
        parser.AddParsedSubObject(processing)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                   </div>" & vbCrLf & "                   </td>" & vbCrLf & "                   </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "        </tr>" & vbCrLf & "</table>" & vbCrLf & "    " & vbCrLf & "        "))
        loadingPanel1 = __BuildControlRadAjaxLoadingPanel1()
        parser.AddParsedSubObject(loadingPanel1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        loadingPanel2 = __BuildControlRadAjaxLoadingPanel2()
        parser.AddParsedSubObject(loadingPanel2)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Listboxes -->" & vbCrLf & vbCrLf & "         "))
        hiddenListBox = __BuildControlHidden_PermissionsListBox()
        parser.AddParsedSubObject(hiddenListBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "         <!-- End of Hidden Listboxes -->" & vbCrLf & "        </div>" & vbCrLf & "       </div>" & vbCrLf & "      "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        panel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_privilegedaccounts_permissions_aspx)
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
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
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
        Return 1102374512
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
