Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control426(ByVal ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control424), Nothing)
        column.DataField = "OperatingSystem"
        column.UniqueName = "OperatingSystem"
        column.SortExpression = "OperatingSystem"
        column.HeaderText = "Operating System"
        column.DataType = GetType(String)
        column.AllowFiltering = False
        __BuildControl__control426(column.ItemStyle)
        result = column
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control402(ByVal ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim column1 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control403()
        ctrl.Add(column1)
        Dim column2 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control407()
        ctrl.Add(column2)
        Dim column3 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control414()
        ctrl.Add(column3)
        Dim column4 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control419()
        ctrl.Add(column4)
        Dim column5 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control423()
        ctrl.Add(column5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control401(ByVal ctrl As Telerik.Web.UI.GridTableView)
        ctrl.DataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        ctrl.ClientDataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        ctrl.AllowFilteringByColumn = False
        ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        ctrl.ShowHeadersWhenNoRecords = True
        __BuildControl__control402(ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control427(ByVal ctrl As Telerik.Web.UI.GridGroupingSettings)
        ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control429(ByVal ctrl As Telerik.Web.UI.GridSelecting)
        ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control430(ByVal ctrl As Telerik.Web.UI.GridResizing)
        ctrl.AllowResizeToFit = True
        ctrl.AllowColumnResize = True
        ctrl.AllowRowResize = False
        ctrl.ResizeGridOnColumnResize = False
        ctrl.ClipCellContentOnResize = False
        ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control428(ByVal ctrl As Telerik.Web.UI.GridClientSettings)
        ctrl.AllowColumnsReorder = True
        ctrl.ReorderColumnsOnClient = False
        ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        ctrl.EnableRowHoverStyle = True
        __BuildControl__control429(ctrl.Selecting)
        __BuildControl__control430(ctrl.Resizing)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal ctrl As Telerik.Web.UI.AnimationSettings)
        ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        ctrl.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control431(ByVal ctrl As Telerik.Web.UI.GridFilterMenu)
        ctrl.Skin = "Metro"
        ctrl.EnableTheming = True
        __BuildControl__control432(ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentHostsGrid() As Telerik.Web.UI.RadGrid
        Dim result As Telerik.Web.UI.RadGrid
        Dim grid As New Telerik.Web.UI.RadGrid()
        RecentHostsGrid = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RecentHostsGrid"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        __BuildControl__control401(grid.MasterTableView)
        __BuildControl__control427(grid.GroupingSettings)
        __BuildControl__control428(grid.ClientSettings)
        __BuildControl__control431(grid.FilterMenu)
        result = grid
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentHostsPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim result As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        RecentHostsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "RecentHostsPanel"
        Dim grid As Telerik.Web.UI.RadGrid
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        grid = __BuildControlRecentHostsGrid()
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        result = panel
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentHosts_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        RecentHosts_Div = div
        div.TemplateControl = Me
        div.ID = "RecentHosts_Div"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim image As System.Web.UI.WebControls.Image
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27172, 260, True))
        image = __BuildControlImage1()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Recent Hosts" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & "                                            " & vbCrLf & "                                            "))
        panel = __BuildControlRecentHostsPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        result = div
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control400(ByVal ctrl As System.Web.UI.Control)
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        div = __BuildControlRecentHosts_Div()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecentHostsDock() As Telerik.Web.UI.RadDock
        Dim result As Telerik.Web.UI.RadDock
        Dim dock As New Telerik.Web.UI.RadDock()
        RecentHostsDock = dock
        dock.ApplyStyleSheetSkin(Me)
        dock.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control400))
        dock.ID = "RecentHostsDock"
        dock.Title = "Recent Hosts"
        dock.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        dock.DockMode = Telerik.Web.UI.DockMode.Docked
        dock.DockHandle = Telerik.Web.UI.DockHandle.None
        dock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        dock.CssClass = "rdDisabled"
        CType(dock, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        result = dock
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control399(ByVal ctrl As System.Web.UI.ControlCollection)
        Dim dock As Telerik.Web.UI.RadDock = __BuildControlRecentHostsDock()
        ctrl.Add(dock)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlZone4() As Telerik.Web.UI.RadDockZone
        Dim result As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        Zone4 = zone
        zone.ApplyStyleSheetSkin(Me)
        zone.ID = "Zone4"
        zone.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        CType(zone, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        CType(zone, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 20 !important;")
        __BuildControl__control399(zone.Controls)
        result = zone
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        Image4 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image4"
        image.ImageUrl = "~/images/black-favorite-16.png"
        image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        result = image
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control439
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control439(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, System.Convert.ToString(Me.Eval("PasswordListID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control438(ByVal ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control439()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control440(ByVal ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control438), Nothing)
        column.DataField = "PasswordListID"
        column.UniqueName = "PasswordListID"
        column.SortExpression = "PasswordListID"
        column.HeaderText = "PasswordListID"
        column.DataType = GetType(Integer)
        column.Visible = False
        __BuildControl__control440(column.ItemStyle)
        result = column
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Toggle Favorite Status"
        item.ImageUrl = "~/images/black-favorite-16.png"
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "cursor: pointer;")
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control446(ByVal ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control447()
        ctrl.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control445() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        item.Value = "RootMenu"
        __BuildControl__control446(item.Items)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control444(ByVal ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control445()
        ctrl.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As Telerik.Web.UI.RadMenu
        Dim result As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "FavoritePasswordListsRadMenu"
        menu.Skin = "Metro"
        menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        menu.EnableScreenBoundaryDetection = False
        CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control444(menu.Items)
        AddHandler menu.ItemClick, AddressOf FavoritePasswordListsMenu_ItemClick
        result = menu
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control442(ByVal ctrl As System.Web.UI.Control)
        Dim menu As Telerik.Web.UI.RadMenu
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        menu = __BuildControl__control443()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control442), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0, System.Web.UI.WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0, System.Web.UI.WebControls.UnitType.Pixel)
        result = column
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "PasswordListImage"
        image.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler image.DataBinding, AddressOf __DataBinding__control450
        result = image
        Return result
    End Function

    Public Sub __DataBinding__control450(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim image As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(image.BindingContainer, Telerik.Web.UI.GridItem)
        image.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) <> "", "~/images/lookupimages/" & System.Web.HttpUtility.HtmlEncode(Me.Eval("ImageFileName").ToString()), "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control452
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control452(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As System.Web.UI.WebControls.LinkButton
        Dim result As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton1"
        button.CssClass = "GridHyperlink"
        button.CommandName = "NavFavoritePasswordList"
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control452()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control451
        result = button
        Return result
    End Function

    Public Sub __DataBinding__control451(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        button.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordListID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control449(ByVal ctrl As System.Web.UI.Control)
        Dim image As System.Web.UI.WebControls.Image
        Dim button As System.Web.UI.WebControls.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                       "))
        image = __BuildControl__control450()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                        "))
        button = __BuildControl__control451()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control449), Nothing)
        column.UniqueName = "PasswordList"
        column.DataField = "PasswordList"
        column.SortExpression = "PasswordList"
        column.HeaderText = "Password List"
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        result = column
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control455
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control455(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control454(ByVal ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control455()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control456(ByVal ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control454), Nothing)
        column.DataField = "TreePath"
        column.UniqueName = "TreePath"
        column.SortExpression = "TreePath"
        column.HeaderText = "Tree Path"
        column.DataType = GetType(String)
        __BuildControl__control456(column.ItemStyle)
        result = column
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control436(ByVal ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim column1 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control437()
        ctrl.Add(column1)
        Dim column2 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control441()
        ctrl.Add(column2)
        Dim column3 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control448()
        ctrl.Add(column3)
        Dim column4 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control453()
        ctrl.Add(column4)
    End Sub

End Class
End Namespace
