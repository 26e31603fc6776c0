' Builds part of the control tree for a shared-passwords page: a vertical dock zone, a standalone
' image, and the pieces of a grid that lists favorite passwords. Each builder creates one control,
' sets its properties and returns it, and a parent builder calls its child builders and adds the
' results in order, so the order of the calls is the order of rendering. The grid's Actions column
' takes its row template from __BuildControl__control278, which runs once per row and gives each
' row its own drop-down action menu. Per-row images and the title link get DataBinding handlers
' that read the current row's fields through its GridItem and turn them into image URLs, tooltips
' and a delimited command argument. The notes icon also reads the session value "Notes_Visible" to
' decide whether it shows.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control180(ByVal container As ControlCollection)
        ' Takes the dock from __BuildControlRecentPasswordsDock and adds it to whatever collection
        ' the caller passes, here the zone's Controls.
        Dim dock As RadDock = __BuildControlRecentPasswordsDock()
        container.Add(dock)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlZone3() As RadDockZone
        Dim zone As RadDockZone = New RadDockZone()
        ' Stores the instance in the page field before configuring it, so code that uses Zone3
        ' later sees this same zone.
        Zone3 = zone
        zone.ApplyStyleSheetSkin(Me)
        zone.ID = "Zone3"
        zone.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' Goes through IAttributeAccessor, so the value is set as a raw string attribute rather
        ' than as a typed property.
        CType(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ' The !important z-index of 20 sits above the 10 given to the grid menu's style, so the
        ' zone stacks over those menus.
        CType(zone, IAttributeAccessor).SetAttribute("style", "z-index: 20 !important;")
        ' The dock is added after the zone's own properties are set, which makes it the zone's
        ' only child in this code.
        __BuildControl__control180(zone.Controls)
        Return zone
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As System.Web.UI.WebControls.Image
        Dim img As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ' The page field Image7 holds this same instance.
        Image7 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image7"
        img.ImageUrl = "~/images/black-favorite-16.png"
        img.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        CType(img, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control275(ByVal container As Control)
        Dim parser As IParserAccessor = container
        ' The message is wrapped in CRLF and indentation literals, which are written out with the
        ' markup as they stand.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <div>You have no Passwords tagged as favorites.</div>" & vbCrLf & "                                                            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' Each item here shares the same focused CSS class and pointer-cursor style, and only its
        ' text and icon differ.
        item.FocusedCssClass = "BaseColor"
        item.Text = "Check-In Password"
        item.ImageUrl = "~/images/black-checkin-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Email Password Permalink"
        item.ImageUrl = "~/images/black-permalink-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Move to Different Password List"
        item.ImageUrl = "~/images/black-copy-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Delete"
        item.ImageUrl = "~/images/black-delete-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Expire Password Now"
        item.ImageUrl = "~/images/black-calendar-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Remote Session Launcher with these Credentials"
        item.ImageUrl = "~/images/black-launcher-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Send Self Destruct Message"
        item.ImageUrl = "~/images/black-self-destruct-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Toggle Favorite Status"
        item.ImageUrl = "~/images/black-favorite-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View & Compare History of Changes"
        item.ImageUrl = "~/images/black-history-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Documents"
        item.ImageUrl = "~/images/black-view-document-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Individual Password Permissions"
        item.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Linked Passwords"
        item.ImageUrl = "~/images/black-link-16.png"
        ' Items with Visible = False are kept in the menu's item collection but are not rendered.
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Password Reset Dependencies"
        item.ImageUrl = "~/images/black-upgrade-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Unlink & Delete Password"
        item.ImageUrl = "~/images/black-unlink-16.png"
        ' Hidden like "View Linked Passwords" and "Unlink Password", and it uses the same icon as
        ' "Unlink Password".
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Unlink Password"
        item.ImageUrl = "~/images/black-unlink-16.png"
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control282(ByVal items As RadMenuItemCollection)
        ' Adds the fifteen action items in a fixed order, and that order is the order they show in
        ' the drop-down, hidden ones included.
        Dim checkInItem As RadMenuItem = __BuildControl__control283()
        items.Add(checkInItem)
        Dim permalinkItem As RadMenuItem = __BuildControl__control284()
        items.Add(permalinkItem)
        Dim copyItem As RadMenuItem = __BuildControl__control285()
        items.Add(copyItem)
        Dim deleteItem As RadMenuItem = __BuildControl__control286()
        items.Add(deleteItem)
        Dim expireItem As RadMenuItem = __BuildControl__control287()
        items.Add(expireItem)
        Dim launcherItem As RadMenuItem = __BuildControl__control288()
        items.Add(launcherItem)
        Dim selfDestructItem As RadMenuItem = __BuildControl__control289()
        items.Add(selfDestructItem)
        Dim favoriteItem As RadMenuItem = __BuildControl__control290()
        items.Add(favoriteItem)
        Dim historyItem As RadMenuItem = __BuildControl__control291()
        items.Add(historyItem)
        Dim documentsItem As RadMenuItem = __BuildControl__control292()
        items.Add(documentsItem)
        Dim permissionsItem As RadMenuItem = __BuildControl__control293()
        items.Add(permissionsItem)
        Dim linkedItem As RadMenuItem = __BuildControl__control294()
        items.Add(linkedItem)
        Dim dependenciesItem As RadMenuItem = __BuildControl__control295()
        items.Add(dependenciesItem)
        Dim unlinkDeleteItem As RadMenuItem = __BuildControl__control296()
        items.Add(unlinkDeleteItem)
        Dim unlinkItem As RadMenuItem = __BuildControl__control297()
        items.Add(unlinkItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As RadMenuItem
        Dim item As RadMenuItem = New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' Moves the child group 2px down and 1px right from its default position under the root
        ' icon.
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        ' With PostBack off, clicking the root only opens its group and does not post the page
        ' back.
        item.PostBack = False
        ' The negative top margin and the 18px height line the action icon up with the rest of the
        ' grid row.
        CType(item, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        ' Three image URLs give the root a normal, a hovered and an expanded look, with no text
        ' beside them.
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' The value "RootMenu" sets the root apart from the child items, which have text but no
        ' value.
        item.Value = "RootMenu"
        ' The children go into the root's own Items, which makes them a sub-group that opens from
        ' the root icon and not top-level entries.
        __BuildControl__control282(item.Items)
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control280(ByVal items As RadMenuItemCollection)
        Dim rootItem As RadMenuItem = __BuildControl__control281()
        items.Add(rootItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As RadMenu
        Dim menu As RadMenu = New RadMenu()
        ' Setting TemplateControl to the page makes the page the control that this menu, built
        ' inside a row template, belongs to.
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "FavoritePasswordsRadMenu"
        menu.Skin = "Metro"
        menu.DefaultGroupSettings.ExpandDirection = ExpandDirection.Down
        ' With boundary detection off, the group always opens downward, even close to the edge of
        ' the viewport.
        menu.EnableScreenBoundaryDetection = False
        CType(menu, IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        ' Names a client-side script function that runs when an item is clicked, before any server
        ' round trip.
        menu.OnClientItemClicking = "onGridMenuClicked"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        ' Border, background and text are all transparent, so only the root's images show.
        menu.ForeColor = System.Drawing.Color.Transparent
        ' ClickToOpen makes the menu open on a click and not on hover.
        menu.ClickToOpen = True
        ' Expand and collapse animations of 1 ms make opening and closing look instant.
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control280(menu.Items)
        ' The server click handler is attached after the items are built, and it fires only for
        ' items that post back, which leaves out the root.
        AddHandler menu.ItemClick, AddressOf FavoritePasswordsRadMenu_ItemClick
        Return menu
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control278(ByVal container As Control)
        ' Runs once for each grid row the column instantiates. Each row gets its own menu with the
        ' ID "FavoritePasswordsRadMenu", and the ID stays unique because each GridItem is a
        ' separate naming container.
        Dim menu As RadMenu
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
        menu = __BuildControl__control279()
        ' The menu goes between two whitespace literals, and the parser accessor adds all three to
        ' the cell in the order shown.
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        ' The second argument is Nothing, so the template provides no extraction of bound values
        ' for two-way binding.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control278), Nothing)
        ' UniqueName is the key used to find this column in the grid's column collection.
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and item cells both get a fixed 60px width, so the column stays the same width as
        ' the icon.
        column.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As System.Web.UI.WebControls.Image
        Dim img As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordListImage"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        ' The URL and tooltip stay empty until the row is data-bound and this handler runs.
        AddHandler img.DataBinding, AddressOf __DataBinding__control300
        Return img
    End Function

    Public Sub __DataBinding__control300(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        ' The binding container is the grid row, and its DataItem is the record for this row.
        dataItemContainer = CType(target.BindingContainer, GridItem)
        ' When the HTML-encoded PL_ImageFileName is not empty, the URL becomes the lookup-images
        ' folder plus that name, for example "server.png" gives
        ' "~/images/lookupimages/server.png". An empty value or DBNull gives "" after ToString and
        ' falls back to bullet_key.png. IIf works out both branches, so Me.Eval runs even when the
        ' fallback is chosen.
        target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "PL_ImageFileName").ToString()) <> "", "~/images/lookupimages/" & HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString()), "~/images/bullet_key.png"), CultureInfo.CurrentCulture)
        ' The tooltip is "Tree Path = " followed by what ReturnFullTreePath returns when given the
        ' HTML-encoded TreePath and PasswordList values.
        target.ToolTip = Convert.ToString("Tree Path = " & ReturnFullTreePath(HttpUtility.HtmlEncode(Me.Eval("TreePath")), HttpUtility.HtmlEncode(Me.Eval("PasswordList"))), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As DataBoundLiteralControl
        ' A literal with one static slot and one bound slot, and only bound slot 0 is filled.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control302
        Return literal
    End Function

    Public Sub __DataBind__control302(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        ' The row's Title is HTML-encoded before it goes into the link text, so markup in a title
        ' shows as text.
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As LinkButton
        Dim button As LinkButton = New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton1"
        button.CssClass = "GridHyperlink"
        ' The grid receives the LinkButton's Command event with the command name "EditPassword",
        ' which lets a row-command handler tell this click apart from other commands.
        button.CommandName = "EditPassword"
        Dim titleLiteral As DataBoundLiteralControl = __BuildControl__control302()
        Dim parser As IParserAccessor = button
        ' The bound title literal is the button's only child, so the link text is the password
        ' title.
        parser.AddParsedSubObject(titleLiteral)
        AddHandler button.DataBinding, AddressOf __DataBinding__control301
        Return button
    End Function

    Public Sub __DataBinding__control301(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As LinkButton = CType(sender, LinkButton)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        ' Joins four row fields with the "¿" character in a fixed order: PasswordID,
        ' PasswordListID, the HTML-encoded PasswordList and Permissions. For example 42, 7,
        ' "Servers" and "Edit" give "42¿7¿Servers¿Edit". Whatever reads it must split on that
        ' character and read the parts in the same order.
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("Permissions")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As System.Web.UI.WebControls.Image
        Dim img As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "NotesImage"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ' A fixed 14x14 size keeps the row layout the same whether the alert icon or the spacer
        ' image is shown.
        img.Width = New Unit(14.0R, UnitType.Pixel)
        img.Height = New Unit(14.0R, UnitType.Pixel)
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler img.DataBinding, AddressOf __DataBinding__control303
        Return img
    End Function

    Public Sub __DataBinding__control303(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        ' An empty Notes value, including DBNull, which turns into "" through ToString, picks
        ' spacer.gif. Any text picks the alert icon.
        target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), CultureInfo.CurrentCulture)
        ' The icon is hidden when Notes is empty or the session value "Notes_Visible" equals
        ' "False". For example, Notes "reset monthly" with the session value "True" gives "true",
        ' and CBool turns that into a visible icon.
        target.Visible = CBool(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) = "") Or Session("Notes_Visible") = "False", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As RadToolTip
        Dim toolTip As RadToolTip = New RadToolTip()
        toolTip.TemplateControl = Me
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "RadToolTip1"
        ' The target ID "NotesImage" is looked up next to the tooltip, so each row's tooltip
        ' attaches to that row's notes icon.
        toolTip.TargetControlID = "NotesImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer moves from the icon onto it.
        toolTip.Sticky = True
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As System.Web.UI.WebControls.Image
        Dim img As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Favorite"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        img.Width = New Unit(14.0R, UnitType.Pixel)
        img.Height = New Unit(14.0R, UnitType.Pixel)
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The title attribute gives the browser's hover text, while the image URL comes from the
        ' DataBinding handler attached below.
        CType(img, IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler img.DataBinding, AddressOf __DataBinding__control305
        Return img
    End Function

End Class
End Namespace
