Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As RadMenuItem
        Dim menuItem As New RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.FocusedCssClass = "BaseColor"
        menuItem.Text = "View Password Reset Dependencies"
        menuItem.ImageUrl = "~/images/black-upgrade-16.png"
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As RadMenuItem
        Dim menuItem As New RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.FocusedCssClass = "BaseColor"
        menuItem.Text = "Unlink & Delete Password"
        menuItem.ImageUrl = "~/images/black-unlink-16.png"
        menuItem.Visible = False
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As RadMenuItem
        Dim menuItem As New RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.FocusedCssClass = "BaseColor"
        menuItem.Text = "Unlink Password"
        menuItem.ImageUrl = "~/images/black-unlink-16.png"
        menuItem.Visible = False
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control150(ByVal items As RadMenuItemCollection)
        Dim menuItem1 As RadMenuItem = __BuildControl__control151()
        items.Add(menuItem1)
        Dim menuItem2 As RadMenuItem = __BuildControl__control152()
        items.Add(menuItem2)
        Dim menuItem3 As RadMenuItem = __BuildControl__control153()
        items.Add(menuItem3)
        Dim menuItem4 As RadMenuItem = __BuildControl__control154()
        items.Add(menuItem4)
        Dim menuItem5 As RadMenuItem = __BuildControl__control155()
        items.Add(menuItem5)
        Dim menuItem6 As RadMenuItem = __BuildControl__control156()
        items.Add(menuItem6)
        Dim menuItem7 As RadMenuItem = __BuildControl__control157()
        items.Add(menuItem7)
        Dim menuItem8 As RadMenuItem = __BuildControl__control158()
        items.Add(menuItem8)
        Dim menuItem9 As RadMenuItem = __BuildControl__control159()
        items.Add(menuItem9)
        Dim menuItem10 As RadMenuItem = __BuildControl__control160()
        items.Add(menuItem10)
        Dim menuItem11 As RadMenuItem = __BuildControl__control161()
        items.Add(menuItem11)
        Dim menuItem12 As RadMenuItem = __BuildControl__control162()
        items.Add(menuItem12)
        Dim menuItem13 As RadMenuItem = __BuildControl__control163()
        items.Add(menuItem13)
        Dim menuItem14 As RadMenuItem = __BuildControl__control164()
        items.Add(menuItem14)
        Dim menuItem15 As RadMenuItem = __BuildControl__control165()
        items.Add(menuItem15)
        Dim menuItem16 As RadMenuItem = __BuildControl__control166()
        items.Add(menuItem16)
        Dim menuItem17 As RadMenuItem = __BuildControl__control167()
        items.Add(menuItem17)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As RadMenuItem
        Dim menuItem As New RadMenuItem()
        menuItem.ApplyStyleSheetSkin(Me)
        menuItem.GroupSettings.OffsetY = 2
        menuItem.GroupSettings.OffsetX = 1
        menuItem.PostBack = False
        DirectCast(menuItem, IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        menuItem.ImageUrl = "~/images/action3.png"
        menuItem.HoveredImageUrl = "~/images/action3_hover.png"
        menuItem.ExpandedImageUrl = "~/images/action3_expanded.png"
        menuItem.Value = "RootMenu"
        __BuildControl__control150(menuItem.Items)
        Return menuItem
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control148(ByVal items As RadMenuItemCollection)
        Dim rootItem As RadMenuItem = __BuildControl__control149()
        items.Add(rootItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As RadMenu
        Dim menu As New RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        menu.OnClientItemClicking = "onGridMenuClicked"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        DirectCast(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        __BuildControl__control148(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control146(ByVal container As System.Web.UI.Control)
        Dim menu As RadMenu
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                         " & vbCrLf & "                                            "))
        menu = __BuildControl__control147()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control146), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New WebControls.Unit(60.0, WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New WebControls.Unit(60.0, WebControls.UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control170
        Return literal
    End Function

    Public Sub __DataBind__control170(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("PasswordID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control169(ByVal container As System.Web.UI.Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control170()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control171(ByVal style As WebControls.TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control169), Nothing)
        column.DataField = "PasswordID"
        column.UniqueName = "PasswordID"
        column.SortExpression = "PasswordID"
        column.HeaderText = "PasswordID"
        column.DataType = GetType(Integer)
        column.HeaderStyle.Width = New WebControls.Unit(60.0, WebControls.UnitType.Pixel)
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        column.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        column.Visible = False
        __BuildControl__control171(column.ItemStyle)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control175
        Return literal
    End Function

    Public Sub __DataBind__control175(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As WebControls.LinkButton
        Dim link As New WebControls.LinkButton()
        link.TemplateControl = Me
        link.ApplyStyleSheetSkin(Me)
        link.ID = "LinkButton1"
        link.CssClass = "GridHyperlink"
        link.CommandName = "EditPassword"
        Dim literal As DataBoundLiteralControl = __BuildControl__control175()
        Dim parser As IParserAccessor = link
        parser.AddParsedSubObject(literal)
        AddHandler link.DataBinding, AddressOf __DataBinding__control174
        Return link
    End Function

    Public Sub __DataBinding__control174(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim link As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
        container = CType(link.BindingContainer, GridItem)
        link.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As WebControls.Image
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "NotesImage"
        image.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
        image.Width = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        image.Height = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        DirectCast(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler image.DataBinding, AddressOf __DataBinding__control176
        Return image
    End Function

    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim image As WebControls.Image = CType(sender, WebControls.Image)
        container = CType(image.BindingContainer, GridItem)
        image.ImageUrl = Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        image.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.TemplateControl = Me
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "RadToolTip1"
        toolTip.TargetControlID = "NotesImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Return toolTip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As WebControls.Image
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Favorite"
        image.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
        image.Width = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        image.Height = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        DirectCast(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        DirectCast(image, IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler image.DataBinding, AddressOf __DataBinding__control178
        Return image
    End Function

    Public Sub __DataBinding__control178(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim image As WebControls.Image = CType(sender, WebControls.Image)
        container = CType(image.BindingContainer, GridItem)
        image.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        image.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DocumentButton"
        button.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
        button.CommandName = "ViewDocuments"
        button.Width = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        button.Height = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler button.DataBinding, AddressOf __DataBinding__control179
        Return button
    End Function

    Public Sub __DataBinding__control179(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.ImageButton = CType(sender, WebControls.ImageButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        button.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "false", "true"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkedPasswordButton"
        button.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
        button.CommandName = "LinkedPasswords"
        button.Width = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        button.Height = New WebControls.Unit(14.0, WebControls.UnitType.Pixel)
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control180
        Return button
    End Function

    Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.ImageButton = CType(sender, WebControls.ImageButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        DirectCast(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID"), Me.Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
        button.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "false", "true"))
    End Sub
End Class
End Namespace
