Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/bulkupdateresets.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/bulkupdateresets.aspx"
            dependencies(1) = "~/passwords/shared/bulkupdateresets.aspx.vb"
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
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As New Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Return headLiteral
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 350, True)
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(__w, 350, 2050, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control2()
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        title = __BuildControl__control3()
        parser.AddParsedSubObject(title)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(__ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SearchButton"
        __BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(__ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control10()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "ClearButton"
        __BuildControl__control9(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(__ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim searchSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
        __ctrl.Add(searchSetting)
        Dim clearSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control8()
        __ctrl.Add(clearSetting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim img As New Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/black-bulk-update-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Search/Filter for Passwords"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Fields To Update"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Reset Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.RadTab
        Dim tab As New Telerik.Web.UI.RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Heartbeat Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(__ctrl As Telerik.Web.UI.RadTabCollection)
        Dim searchTab As Telerik.Web.UI.RadTab = __BuildControl__control12()
        __ctrl.Add(searchTab)
        Dim fieldsTab As Telerik.Web.UI.RadTab = __BuildControl__control13()
        __ctrl.Add(fieldsTab)
        Dim resetTab As Telerik.Web.UI.RadTab = __BuildControl__control14()
        __ctrl.Add(resetTab)
        Dim heartbeatTab As Telerik.Web.UI.RadTab = __BuildControl__control15()
        __ctrl.Add(heartbeatTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        tabStrip.Width = New Unit(1197.0R, UnitType.Pixel)
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        tabStrip.CausesValidation = False
        __BuildControl__control11(tabStrip.Tabs)
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchFields() As TextBox
        Dim searchBox As New TextBox()
        SearchFields = searchBox
        searchBox.ApplyStyleSheetSkin(Me)
        searchBox.ID = "SearchFields"
        searchBox.Width = New Unit(180.0R, UnitType.Pixel)
        searchBox.MaxLength = 50
        Return searchBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNodeImage2() As Image
        Dim img As New Image()
        NodeImage2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "NodeImage2"
        img.ImageAlign = ImageAlign.AbsMiddle
        img.Visible = False
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "- Select Account Type -"
        item.Font.Italic = True
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(__ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control17()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlImageComboBox2() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        ImageComboBox2 = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "ImageComboBox2"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(200.0R, UnitType.Pixel)
        comboBox.DropDownWidth = New Unit(300.0R, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        comboBox.CausesValidation = False
        comboBox.EmptyMessage = "- Select Account Type -"
        comboBox.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        comboBox.AllowCustomText = False
        comboBox.MarkFirstMatch = False
        comboBox.OnClientFocus = "OnClientFocus"
        comboBox.OnClientItemsRequested = "onItemsRequested"
        comboBox.OnClientDropDownClosing = "onDropDownClosing"
        __BuildControl__control16(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeDiv2() As HtmlGenericControl
        Dim accountTypeDiv As New HtmlGenericControl("div")
        AccountTypeDiv2 = accountTypeDiv
        accountTypeDiv.ID = "AccountTypeDiv2"
        CType(accountTypeDiv, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim nodeImage As Image
        Dim comboBox As Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = accountTypeDiv
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <div style=""padding-bottom: 3px;font-weight: bold;"">Account Type</div>" & vbCrLf & "                                                <div style=""float: left;"">" & vbCrLf & "                                                    "))
        nodeImage = __BuildControlNodeImage2()
        parser.AddParsedSubObject(nodeImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        comboBox = __BuildControlImageComboBox2()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 </div>" & vbCrLf & "                                            "))
        Return accountTypeDiv
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(__ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "BeginDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlBeginDatePicker() As Telerik.Web.UI.RadDatePicker
        Dim datePicker As New Telerik.Web.UI.RadDatePicker()
        BeginDatePicker = datePicker
        datePicker.ApplyStyleSheetSkin(Me)
        datePicker.ID = "BeginDatePicker"
        datePicker.Width = New Unit(110.0R, UnitType.Pixel)
        datePicker.Skin = "Metro"
        __BuildControl__control18(datePicker.DateInput)
        Return datePicker
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(__ctrl As Telerik.Web.UI.RadDateInput)
        __ctrl.ID = "EndDateInput"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEndDatePicker() As Telerik.Web.UI.RadDatePicker
        Dim datePicker As New Telerik.Web.UI.RadDatePicker()
        EndDatePicker = datePicker
        datePicker.ApplyStyleSheetSkin(Me)
        datePicker.ID = "EndDatePicker"
        datePicker.Width = New Unit(110.0R, UnitType.Pixel)
        datePicker.Skin = "Metro"
        __BuildControl__control19(datePicker.DateInput)
        Return datePicker
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPrivilegedAccountSearch() As Telerik.Web.UI.RadComboBox
        Dim comboBox As New Telerik.Web.UI.RadComboBox()
        PrivilegedAccountSearch = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "PrivilegedAccountSearch"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(285.0R, UnitType.Pixel)
        comboBox.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        comboBox.DropDownWidth = New Unit(415.0R, UnitType.Pixel)
        comboBox.NoWrap = True
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As LinkButton
        Dim button As New LinkButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.CssClass = "stLink2"
        button.OnClientClick = "showLoadingImage();"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Search"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As LinkButton
        Dim button As New LinkButton()
        ClearButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearButton"
        button.CssClass = "stLink2"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Clear"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchPasswordResetEnabled() As CheckBox
        Dim check As New CheckBox()
        SearchPasswordResetEnabled = check
        check.ApplyStyleSheetSkin(Me)
        check.ID = "SearchPasswordResetEnabled"
        check.AutoPostBack = True
        check.Checked = True
        Return check
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As DataBoundLiteralControl
        Dim boundLiteral As New DataBoundLiteralControl(1, 1)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                        ")
        AddHandler boundLiteral.DataBinding, AddressOf __DataBind__control24
        Return boundLiteral
    End Function

    Public Sub __DataBind__control24(sender As Object, e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("PasswordID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control24()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(__ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control23), Nothing)
        column.DataField = "PasswordID"
        column.UniqueName = "PasswordID"
        column.SortExpression = "PasswordID"
        column.HeaderText = "PasswordID"
        column.DataType = GetType(Integer)
        column.Visible = False
        __BuildControl__control25(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As DataBoundLiteralControl
        Dim boundLiteral As New DataBoundLiteralControl(2, 1)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                    ")
        boundLiteral.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler boundLiteral.DataBinding, AddressOf __DataBind__control28
        Return boundLiteral
    End Function

    Public Sub __DataBind__control28(sender As Object, e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control28()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control27), Nothing)
        column.DataField = "Title"
        column.UniqueName = "Title"
        column.SortExpression = "Title"
        column.HeaderText = "Title"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As DataBoundLiteralControl
        Dim boundLiteral As New DataBoundLiteralControl(2, 1)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                    ")
        boundLiteral.SetStaticString(1, vbCrLf & "                                                ")
        AddHandler boundLiteral.DataBinding, AddressOf __DataBind__control31
        Return boundLiteral
    End Function

    Public Sub __DataBind__control31(sender As Object, e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(__ctrl As Control)
        Dim boundLiteral As DataBoundLiteralControl = __BuildControl__control31()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub
End Class
End Namespace
