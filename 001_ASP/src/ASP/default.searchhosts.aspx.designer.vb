Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default






    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFavorites_Div() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Favorites_Div = div
        div.TemplateControl = Me
        div.ID = "Favorites_Div"
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim image As WebControls.Image
        Dim panel As RadAjaxPanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25746, 264, True))
        image = __BuildControlImage7()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Favorite Passwords" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                                "))
        panel = __BuildControlFavoritesPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control273(ByVal container As Control)
        Dim div As HtmlGenericControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
        div = __BuildControlFavorites_Div()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordsDock() As RadDock
        Dim dock As New RadDock()
        FavoritePasswordsDock = dock
        dock.ApplyStyleSheetSkin(Me)
        dock.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control273))
        dock.ID = "FavoritePasswordsDock"
        dock.Title = "Favorite Passwords"
        dock.Width = New WebControls.Unit(100.0R, WebControls.UnitType.Percentage)
        dock.DockMode = DockMode.Docked
        dock.DockHandle = DockHandle.None
        dock.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        Dim zones(5) As String
        zones(0) = "Zone1"
        zones(1) = "Zone2"
        zones(2) = "Zone3"
        zones(3) = "Zone4"
        zones(4) = "Zone5"
        zones(5) = "Zone6"
        dock.AllowedZones = zones
        dock.CssClass = "rdDisabled"
        DirectCast(dock, IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Return dock
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control272(ByVal controls As ControlCollection)
        Dim dock As RadDock = __BuildControlFavoritePasswordsDock()
        controls.Add(dock)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlZone5() As RadDockZone
        Dim zone As New RadDockZone()
        Zone5 = zone
        zone.ApplyStyleSheetSkin(Me)
        zone.ID = "Zone5"
        zone.Orientation = WebControls.Orientation.Vertical
        DirectCast(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        zone.BorderStyle = WebControls.BorderStyle.None
        DirectCast(zone, IAttributeAccessor).SetAttribute("style", "z-index: 10 !important;")
        __BuildControl__control272(zone.Controls)
        Return zone
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadDockColumn1() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        RadDockColumn1 = cell
        cell.ID = "RadDockColumn1"
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim firstZone, thirdZone, fifthZone As RadDockZone
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        firstZone = __BuildControlZone1()
        parser.AddParsedSubObject(firstZone)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                "))
        thirdZone = __BuildControlZone3()
        parser.AddParsedSubObject(thirdZone)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                               " & vbCrLf & "                                "))
        fifthZone = __BuildControlZone5()
        parser.AddParsedSubObject(fifthZone)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchHostsTextbox() As RadTextBox
        Dim textBox As New RadTextBox()
        SearchHostsTextbox = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SearchHostsTextbox"
        textBox.Width = New WebControls.Unit(260.0R, WebControls.UnitType.Pixel)
        DirectCast(textBox, IAttributeAccessor).SetAttribute("Filter", "Contains")
        textBox.Skin = "Metro"
        textBox.AutoPostBack = True
        textBox.ClientEvents.OnValueChanged = "showHideLoadingAnimation2"
        textBox.Height = New WebControls.Unit(24.0R, WebControls.UnitType.Pixel)
        textBox.TabIndex = 0S
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation2() As WebControls.Image
        Dim image As New WebControls.Image()
        LoadingAnimation2 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LoadingAnimation2"
        image.BorderStyle = WebControls.BorderStyle.None
        image.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        image.ClientIDMode = ClientIDMode.Static
        image.ImageUrl = "~/images/loading.gif"
        DirectCast(image, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px; display: none;")
        Return image
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton2() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        SearchButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton2"
        button.BorderStyle = WebControls.BorderStyle.None
        button.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        button.ClientIDMode = ClientIDMode.Static
        button.ImageUrl = "~/images/black-search-16.png"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton2() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        EraseButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EraseButton2"
        button.BorderStyle = WebControls.BorderStyle.None
        button.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        button.ClientIDMode = ClientIDMode.Static
        button.ImageUrl = "~/images/black-clean-16.png"
        button.ToolTip = "Click to clear the search textbox"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control367(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    <div>No records found or you must enter some search criteria.</div>" & vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control371
        Return literal
    End Function

    Public Sub __DataBind__control371(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim container As GridItem = DirectCast(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("HostID"), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control370(ByVal container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control371()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control372(ByVal style As WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control370), Nothing)
        column.DataField = "HostID"
        column.UniqueName = "HostID"
        column.SortExpression = "HostID"
        column.HeaderText = "HostID"
        column.DataType = GetType(Integer)
        column.Visible = False
        __BuildControl__control372(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Manual Credentials for Remote Session Launch"
        item.ImageUrl = "~/images/black-credentials-16.png"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control378(ByVal items As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control379()
        items.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        item.Value = "RootMenu"
        __BuildControl__control378(item.Items)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control376(ByVal items As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control377()
        items.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As RadMenu
        Dim menu As New RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "SearchHostsRadMenu"
        menu.Skin = "Metro"
        menu.DefaultGroupSettings.ExpandDirection = ExpandDirection.Down
        menu.EnableScreenBoundaryDetection = False
        DirectCast(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control376(menu.Items)
        AddHandler menu.ItemClick, AddressOf SearchHostsRadMenu_ItemClick
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control374(ByVal container As Control)
        Dim menu As RadMenu
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        menu = __BuildControl__control375()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control374), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New WebControls.Unit(60.0R, WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New WebControls.Unit(60.0R, WebControls.UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As WebControls.Image
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "HostImage"
        image.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        image.ImageUrl = "~/images/black-hosts-16.png"
        DirectCast(image, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
        Return image
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control384
        Return literal
    End Function

    Public Sub __DataBind__control384(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim container As GridItem = DirectCast(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("HostName")), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As WebControls.LinkButton
        Dim link As New WebControls.LinkButton()
        link.TemplateControl = Me
        link.ApplyStyleSheetSkin(Me)
        link.ID = "LinkButton1"
        link.CssClass = "GridHyperlink"
        link.CommandName = "RemoteSession"
        Dim literal As DataBoundLiteralControl = __BuildControl__control384()
        Dim parser As IParserAccessor = link
        parser.AddParsedSubObject(literal)
        AddHandler link.DataBinding, AddressOf __DataBinding__control383
        Return link
    End Function

    Public Sub __DataBinding__control383(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As WebControls.LinkButton = DirectCast(sender, WebControls.LinkButton)
        Dim container As GridItem = DirectCast(target.BindingContainer, GridItem)
        Dim format As String = "{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}"
        Dim values(6) As Object
        values(0) = Me.Eval("HostID")
        values(1) = HttpUtility.HtmlEncode(Me.Eval("HostName"))
        values(2) = HttpUtility.HtmlEncode(Me.Eval("HostType"))
        values(3) = HttpUtility.HtmlEncode(Me.Eval("OperatingSystem"))
        values(4) = Me.Eval("RemoteConnectionType")
        values(5) = Me.Eval("RemoteConnectionPortNumber")
        values(6) = Me.Eval("RemoteConnectionParameters")
        target.CommandArgument = Convert.ToString(String.Format(format, values), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control381(ByVal container As Control)
        Dim image As WebControls.Image
        Dim link As WebControls.LinkButton
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        image = __BuildControl__control382()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        link = __BuildControl__control383()
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control381), Nothing)
        column.UniqueName = "HostName"
        column.DataField = "HostName"
        column.SortExpression = "HostName"
        column.HeaderText = "Host Name"
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control387
        Return literal
    End Function

    Public Sub __DataBind__control387(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim container As GridItem = DirectCast(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Tag")), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control386(ByVal container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control387()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control388(ByVal style As WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control386), Nothing)
        column.DataField = "Tag"
        column.UniqueName = "Tag"
        column.SortExpression = "Tag"
        column.HeaderText = "Tag"
        column.DataType = GetType(String)
        __BuildControl__control388(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf __DataBind__control391
        Return literal
    End Function

    Public Sub __DataBind__control391(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        Dim container As GridItem = DirectCast(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control390(ByVal container As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control391()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control392(ByVal style As WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control390), Nothing)
        column.DataField = "OperatingSystem"
        column.UniqueName = "OperatingSystem"
        column.SortExpression = "OperatingSystem"
        column.HeaderText = "Operating System"
        column.DataType = GetType(String)
        column.AllowFiltering = False
        __BuildControl__control392(column.ItemStyle)
        Return column
    End Function
End Class
End Namespace
