Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control368 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control368(ByVal __ctrl As  Telerik.Web.UI.GridColumnCollection)
        Dim __ctrl1 As  Telerik.Web.UI.GridTemplateColumn
        __ctrl1 = Me.__BuildControl__control369
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As  Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control373
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As  Telerik.Web.UI.GridTemplateColumn
        __ctrl3 = Me.__BuildControl__control380
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As  Telerik.Web.UI.GridTemplateColumn
        __ctrl4 = Me.__BuildControl__control385
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As  Telerik.Web.UI.GridTemplateColumn
        __ctrl5 = Me.__BuildControl__control389
        __ctrl.Add(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControl__control366 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control366(ByVal __ctrl As  Telerik.Web.UI.GridTableView)
        __ctrl.NoRecordsTemplate = CType(New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control367),System.Web.UI.ITemplate)
        __ctrl.DataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        __ctrl.ClientDataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        __ctrl.AllowFilteringByColumn = false
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        Me.__BuildControl__control368(__ctrl.Columns)
    End Sub

    '''<summary>
    '''__BuildControl__control393 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control393(ByVal __ctrl As  Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = false
    End Sub

    '''<summary>
    '''__BuildControl__control395 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control395(ByVal __ctrl As  Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = false
    End Sub

    '''<summary>
    '''__BuildControl__control396 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control396(ByVal __ctrl As  Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = true
        __ctrl.AllowColumnResize = true
        __ctrl.AllowRowResize = false
        __ctrl.ResizeGridOnColumnResize = false
        __ctrl.ClipCellContentOnResize = false
        __ctrl.EnableRealTimeResize = false
    End Sub

    '''<summary>
    '''__BuildControl__control394 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control394(ByVal __ctrl As  Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = true
        __ctrl.ReorderColumnsOnClient = false
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = true
        Me.__BuildControl__control395(__ctrl.Selecting)
        Me.__BuildControl__control396(__ctrl.Resizing)
    End Sub

    '''<summary>
    '''__BuildControl__control398 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control398(ByVal __ctrl As  Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    '''<summary>
    '''__BuildControl__control397 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control397(ByVal __ctrl As  Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = true
        Me.__BuildControl__control398(__ctrl.CollapseAnimation)
    End Sub

    '''<summary>
    '''__BuildControlSearchHostsGrid builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSearchHostsGrid() As  Telerik.Web.UI.RadGrid
        Dim __ctrl As  Telerik.Web.UI.RadGrid
        __ctrl = New  Telerik.Web.UI.RadGrid()
        Me.SearchHostsGrid = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchHostsGrid"
        __ctrl.AllowPaging = true
        __ctrl.AllowSorting = true
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = false
        __ctrl.AutoGenerateColumns = false
        __ctrl.Attributes("AllowColumnResize") = "True"
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = true
        __ctrl.EnableLinqExpressions = false
        __ctrl.Attributes("style") = "margin-top: -5px;"
        Me.__BuildControl__control366(__ctrl.MasterTableView)
        Me.__BuildControl__control393(__ctrl.GroupingSettings)
        Me.__BuildControl__control394(__ctrl.ClientSettings)
        Me.__BuildControl__control397(__ctrl.FilterMenu)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSearchHostsPanel builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSearchHostsPanel() As  Telerik.Web.UI.RadAjaxPanel
        Dim __parser As System.Web.UI.IParserAccessor
        Dim __ctrl As  Telerik.Web.UI.RadAjaxPanel
        __ctrl = New  Telerik.Web.UI.RadAjaxPanel()
        Me.SearchHostsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchHostsPanel"
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                            "))
        Dim __ctrl1 As  Telerik.Web.UI.RadGrid
        __ctrl1 = Me.__BuildControlSearchHostsGrid
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSearchHosts_Div builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSearchHosts_Div() As  System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        Dim __ctrl As  System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New  System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.SearchHosts_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "SearchHosts_Div"
        __ctrl.Attributes("style") = "word-break: break-all;"
        __parser = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26010, 518, true))
        Dim __ctrl1 As  Telerik.Web.UI.RadTextBox
        __ctrl1 = Me.__BuildControlSearchHostsTextbox
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                                    "))
        Dim __ctrl2 As  System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlLoadingAnimation2
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                                    "))
        Dim __ctrl3 As  System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlSearchButton2
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" "&vbCrLf &"                                                                    "))
        Dim __ctrl4 As  System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlEraseButton2
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(26528, 644, true))
        Dim __ctrl5 As  Telerik.Web.UI.RadAjaxPanel
        __ctrl5 = Me.__BuildControlSearchHostsPanel
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                        "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control365(ByVal __ctrl As  System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                            "))
        Dim __ctrl0 As  System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl0 = Me.__BuildControlSearchHosts_Div
        __parser.AddParsedSubObject(__ctrl0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                        "))
    End Sub

    '''<summary>
    '''__BuildControlSearchHostsDock builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSearchHostsDock() As  Telerik.Web.UI.RadDock
        Dim __ctrl As  Telerik.Web.UI.RadDock
        __ctrl = New  Telerik.Web.UI.RadDock()
        Me.SearchHostsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ContentTemplate = CType(New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control365),System.Web.UI.ITemplate)
        __ctrl.ID = "SearchHostsDock"
        __ctrl.Title = "Search Hosts"
        __ctrl.Width = New  System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes("style") = "border: 0px;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control364 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control364(ByVal __ctrl As  System.Web.UI.ControlCollection)
        Dim __ctrl1 As  Telerik.Web.UI.RadDock
        __ctrl1 = Me.__BuildControlSearchHostsDock
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControlZone2 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlZone2() As  Telerik.Web.UI.RadDockZone
        Dim __ctrl As  Telerik.Web.UI.RadDockZone
        __ctrl = New  Telerik.Web.UI.RadDockZone()
        Me.Zone2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone2"
        __ctrl.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        __ctrl.Attributes("EnableAnimation") = "true"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.Attributes("style") = "vertical-align: top; z-index: 30 !important;"
        Me.__BuildControl__control364(__ctrl.Controls)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage1() As  System.Web.UI.WebControls.Image
        Dim __ctrl As  System.Web.UI.WebControls.Image
        __ctrl = New  System.Web.UI.WebControls.Image()
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        __ctrl.ImageUrl = "~/images/black-hosts-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        __ctrl.Attributes("style") = "padding-left: 3px;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control405 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control405() As  System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = New  System.Web.UI.DataBoundLiteralControl(1,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf &"                                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control405
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control405 method.
    '''</summary>
    Public Sub __DataBind__control405(ByVal sender As  Object, ByVal e As  System.EventArgs)
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As  Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("HostID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control404 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control404(ByVal __ctrl As  System.Web.UI.Control)
        Dim __ctrl1 As  System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control405
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control406 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control406(ByVal __ctrl As  System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control403 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control403() As  Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As  Telerik.Web.UI.GridTemplateColumn
        __ctrl = New  Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = CType(New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control404,Nothing),System.Web.UI.ITemplate)
        __ctrl.DataField = "HostID"
        __ctrl.UniqueName = "HostID"
        __ctrl.SortExpression = "HostID"
        __ctrl.HeaderText = "HostID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.Visible = false
        Me.__BuildControl__control406(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control413 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control413() As  Telerik.Web.UI.RadMenuItem
        Dim __ctrl As  Telerik.Web.UI.RadMenuItem
        __ctrl = New  Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Manual Credentials for Remote Session Launch"
        __ctrl.ImageUrl = "~/images/black-credentials-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control412 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control412(ByVal __ctrl As  Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As  Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control413
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control411 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control411() As  Telerik.Web.UI.RadMenuItem
        Dim __ctrl As  Telerik.Web.UI.RadMenuItem
        __ctrl = New  Telerik.Web.UI.RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.PostBack = false
        __ctrl.Attributes("style") = "height:18px; margin-top: -2px; cursor: pointer;"
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        __ctrl.Value = "RootMenu"
        Me.__BuildControl__control412(__ctrl.Items)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control410 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control410(ByVal __ctrl As  Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As  Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control411
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control409 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control409() As  Telerik.Web.UI.RadMenu
        Dim __ctrl As  Telerik.Web.UI.RadMenu
        __ctrl = New  Telerik.Web.UI.RadMenu()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentHostsRadMenu"
        __ctrl.Skin = "Metro"
        __ctrl.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        __ctrl.EnableScreenBoundaryDetection = false
        __ctrl.Attributes("style") = "padding-left: 15px; z-index: 10;"
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        __ctrl.ClickToOpen = true
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control410(__ctrl.Items)
        AddHandler __ctrl.ItemClick, AddressOf Me.RecentHostsRadMenu_ItemClick
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control408 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control408(ByVal __ctrl As  System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                    "))
        Dim __ctrl0 As  Telerik.Web.UI.RadMenu
        __ctrl0 = Me.__BuildControl__control409
        __parser.AddParsedSubObject(__ctrl0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                                "))
    End Sub

    '''<summary>
    '''__BuildControl__control407 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control407() As  Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As  Telerik.Web.UI.GridTemplateColumn
        __ctrl = New  Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = CType(New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control408,Nothing),System.Web.UI.ITemplate)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        __ctrl.AllowFiltering = false
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.HeaderStyle.Width = New  System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New  System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control416 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control416() As  System.Web.UI.WebControls.Image
        Dim __ctrl As  System.Web.UI.WebControls.Image
        __ctrl = New  System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostImage"
        __ctrl.BorderWidth = New  System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-hosts-16.png"
        __ctrl.Attributes("style") = "vertical-align: middle; width: 14px; height: 14px;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control418 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control418() As  System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = New  System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control418
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control418 method.
    '''</summary>
    Public Sub __DataBind__control418(ByVal sender As  Object, ByVal e As  System.EventArgs)
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As  Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control417 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control417() As  System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor
        Dim __ctrl As  System.Web.UI.WebControls.LinkButton
        __ctrl = New  System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "RemoteSession"
        Dim __ctrl1 As  System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control418
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control417
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control417 method.
    '''</summary>
    Public Sub __DataBinding__control417(ByVal sender As  Object, ByVal e As  System.EventArgs)
        Dim __ctrl As  System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As  Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.CommandArgument = Global.System.Convert.ToString(Global.System.String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("HostID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("HostType")), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")), Me.Eval("RemoteConnectionType"), Me.Eval("RemoteConnectionPortNumber"), Me.Eval("RemoteConnectionParameters")), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control415 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control415(ByVal __ctrl As  System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                        "))
        Dim __ctrl0 As  System.Web.UI.WebControls.Image
        __ctrl0 = Me.__BuildControl__control416
        __parser.AddParsedSubObject(__ctrl0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                        "))
        Dim __ctrl1 As  System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control417
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &"                                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control414 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control414() As  Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As  Telerik.Web.UI.GridTemplateColumn
        __ctrl = New  Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = CType(New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control415,Nothing),System.Web.UI.ITemplate)
        __ctrl.UniqueName = "HostName"
        __ctrl.DataField = "HostName"
        __ctrl.SortExpression = "HostName"
        __ctrl.HeaderText = "Host Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control421 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control421() As  System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = New  System.Web.UI.DataBoundLiteralControl(1,1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control421
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control421 method.
    '''</summary>
    Public Sub __DataBind__control421(ByVal sender As  Object, ByVal e As  System.EventArgs)
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As  Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Tag")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control420 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control420(ByVal __ctrl As  System.Web.UI.Control)
        Dim __ctrl1 As  System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control421
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control422 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control422(ByVal __ctrl As  System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control419 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control419() As  Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As  Telerik.Web.UI.GridTemplateColumn
        __ctrl = New  Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = CType(New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control420,Nothing),System.Web.UI.ITemplate)
        __ctrl.DataField = "Tag"
        __ctrl.UniqueName = "Tag"
        __ctrl.SortExpression = "Tag"
        __ctrl.HeaderText = "Tag"
        __ctrl.DataType = GetType(String)
        Me.__BuildControl__control422(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control425 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control425() As  System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = New  System.Web.UI.DataBoundLiteralControl(1,1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control425
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control425 method.
    '''</summary>
    Public Sub __DataBind__control425(ByVal sender As  Object, ByVal e As  System.EventArgs)
        Dim __ctrl As  System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As  Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control424 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control424(ByVal __ctrl As  System.Web.UI.Control)
        Dim __ctrl1 As  System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control425
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

End Class
End Namespace
