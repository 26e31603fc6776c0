Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control420), Nothing)
        column.DataField = "PasswordResetEnabled"
        column.UniqueName = "PasswordResetEnabled"
        column.SortExpression = "PasswordResetEnabled"
        column.HeaderText = "Managed"
        column.DataType = GetType(Boolean)
        column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        column.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        column.Reorderable = False
        column.AllowFiltering = False
        __BuildControl__control426(column.ItemStyle)
        Return column
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim column As New Global.Telerik.Web.UI.GridDateTimeColumn()
        column.DataField = "ExpiryDate"
        column.HeaderText = "Expiry Date"
        column.SortExpression = "ExpiryDate"
        column.UniqueName = "ExpiryDate"
        column.DataType = GetType(Global.System.DateTime)
        column.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        column.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        column.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        column.Reorderable = False
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control144(ByVal columns As Global.Telerik.Web.UI.GridColumnCollection)
        columns.Add(__BuildControl__control145())
        columns.Add(__BuildControl__control168())
        columns.Add(__BuildControl__control172())
        columns.Add(__BuildControl__control182())
        columns.Add(__BuildControl__control186())
        columns.Add(__BuildControl__control192())
        columns.Add(__BuildControl__control195())
        columns.Add(__BuildControl__control198())
        columns.Add(__BuildControl__control203())
        columns.Add(__BuildControl__control208())
        columns.Add(__BuildControl__control211())
        columns.Add(__BuildControl__control212())
        columns.Add(__BuildControl__control215())
        columns.Add(__BuildControl__control220())
        columns.Add(__BuildControl__control225())
        columns.Add(__BuildControl__control228())
        columns.Add(__BuildControl__control229())
        columns.Add(__BuildControl__control232())
        columns.Add(__BuildControl__control237())
        columns.Add(__BuildControl__control242())
        columns.Add(__BuildControl__control245())
        columns.Add(__BuildControl__control246())
        columns.Add(__BuildControl__control249())
        columns.Add(__BuildControl__control254())
        columns.Add(__BuildControl__control259())
        columns.Add(__BuildControl__control262())
        columns.Add(__BuildControl__control263())
        columns.Add(__BuildControl__control266())
        columns.Add(__BuildControl__control271())
        columns.Add(__BuildControl__control276())
        columns.Add(__BuildControl__control279())
        columns.Add(__BuildControl__control280())
        columns.Add(__BuildControl__control283())
        columns.Add(__BuildControl__control288())
        columns.Add(__BuildControl__control293())
        columns.Add(__BuildControl__control296())
        columns.Add(__BuildControl__control297())
        columns.Add(__BuildControl__control300())
        columns.Add(__BuildControl__control305())
        columns.Add(__BuildControl__control310())
        columns.Add(__BuildControl__control313())
        columns.Add(__BuildControl__control314())
        columns.Add(__BuildControl__control317())
        columns.Add(__BuildControl__control322())
        columns.Add(__BuildControl__control327())
        columns.Add(__BuildControl__control330())
        columns.Add(__BuildControl__control331())
        columns.Add(__BuildControl__control334())
        columns.Add(__BuildControl__control339())
        columns.Add(__BuildControl__control344())
        columns.Add(__BuildControl__control347())
        columns.Add(__BuildControl__control348())
        columns.Add(__BuildControl__control351())
        columns.Add(__BuildControl__control356())
        columns.Add(__BuildControl__control361())
        columns.Add(__BuildControl__control364())
        columns.Add(__BuildControl__control365())
        columns.Add(__BuildControl__control369())
        columns.Add(__BuildControl__control374())
        columns.Add(__BuildControl__control377())
        columns.Add(__BuildControl__control396())
        columns.Add(__BuildControl__control399())
        columns.Add(__BuildControl__control400())
        columns.Add(__BuildControl__control409())
        columns.Add(__BuildControl__control414())
        columns.Add(__BuildControl__control419())
        columns.Add(__BuildControl__control427())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control143(ByVal tableView As Global.Telerik.Web.UI.GridTableView)
        tableView.DataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "Notes"}
        tableView.ClientDataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled"}
        tableView.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev
        __BuildControl__control144(tableView.Columns)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control428(ByVal groupingSettings As Global.Telerik.Web.UI.GridGroupingSettings)
        groupingSettings.CaseSensitive = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control430(ByVal selecting As Global.Telerik.Web.UI.GridSelecting)
        selecting.AllowRowSelect = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control431(ByVal resizing As Global.Telerik.Web.UI.GridResizing)
        resizing.AllowResizeToFit = True
        resizing.AllowColumnResize = True
        resizing.AllowRowResize = False
        resizing.ResizeGridOnColumnResize = False
        resizing.ClipCellContentOnResize = False
        resizing.EnableRealTimeResize = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control429(ByVal clientSettings As Global.Telerik.Web.UI.GridClientSettings)
        clientSettings.AllowColumnsReorder = True
        clientSettings.ReorderColumnsOnClient = False
        clientSettings.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        clientSettings.EnableRowHoverStyle = True
        __BuildControl__control430(clientSettings.Selecting)
        __BuildControl__control431(clientSettings.Resizing)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control433(ByVal animation As Global.Telerik.Web.UI.AnimationSettings)
        animation.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        animation.Duration = 200
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal filterMenu As Global.Telerik.Web.UI.GridFilterMenu)
        filterMenu.Skin = "Metro"
        filterMenu.EnableTheming = True
        __BuildControl__control433(filterMenu.CollapseAnimation)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid
        Dim grid As New Global.Telerik.Web.UI.RadGrid()
        Me.RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        __BuildControl__control143(grid.MasterTableView)
        __BuildControl__control428(grid.GroupingSettings)
        __BuildControl__control429(grid.ClientSettings)
        __BuildControl__control432(grid.FilterMenu)
        Return grid
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "PasswordsPanel"
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim grid As Global.Telerik.Web.UI.RadGrid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        Me.AddButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Add"))
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ModifyActions = container
        container.ID = "ModifyActions"
        CType(container, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim button As Global.System.Web.UI.WebControls.LinkButton = __BuildControlAddButton()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return container
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        Me.DocumentsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DocumentsButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Documents"))
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim button As New Global.System.Web.UI.WebControls.LinkButton()
        Me.PermalinkButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PermalinkButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim parser As Global.System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Permalink"))
        Return button
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control435() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control440() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control434(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(__BuildControl__control435())
        items.Add(__BuildControl__control436())
        items.Add(__BuildControl__control437())
        items.Add(__BuildControl__control438())
        items.Add(__BuildControl__control439())
        items.Add(__BuildControl__control440())
        items.Add(__BuildControl__control441())
        items.Add(__BuildControl__control442())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.GridActionsComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "GridActionsComboBox"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.EnableScreenBoundaryDetection = True
        comboBox.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        comboBox.AutoPostBack = True
        __BuildControl__control434(comboBox.Items)
        Return comboBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim container As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions = container
        container.ID = "GridActions"
        CType(container, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim parser As Global.System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim comboBox As Global.Telerik.Web.UI.RadComboBox = __BuildControlGridActionsComboBox()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return container
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "List Administrator Actions..."
        item.Font.Italic = True
        Return item
    End Function

End Class
End Namespace
