Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Public Class admin_passwords_folders_aspx
    Inherits Global.admin_passwords_folders

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/passwords/folders.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/admin/passwords/folders.aspx"
            dependencies(1) = "~/admin/passwords/folders.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlControls.HtmlLink
        Dim __ctrl As HtmlControls.HtmlLink = New HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlControls.HtmlLink
        Dim __ctrl As HtmlControls.HtmlLink = New HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/Menu.Metro.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlControls.HtmlTitle
        Dim __ctrl As HtmlControls.HtmlTitle = New HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As WebControls.Literal
        Dim __ctrl As WebControls.Literal = New WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As RadCodeBlock
        Dim __ctrl As RadCodeBlock = New RadCodeBlock()
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control5))
        Return __ctrl
    End Function

    Private Sub __Render__control5(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim __ctrl As RadCodeBlock = New RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 4837, False))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlControls.HtmlHead
        Dim __ctrl As HtmlControls.HtmlHead = New HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim stylesheetLink As HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim menuLink As HtmlControls.HtmlLink
        Dim title As HtmlControls.HtmlTitle
        Dim headLiteral As WebControls.Literal
        Dim renderBlock As RadCodeBlock
        Dim codeBlock As RadCodeBlock
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(stylesheetLink)
        menuLink = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(menuLink)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
        title = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(title)
        headLiteral = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(headLiteral)
        renderBlock = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(renderBlock)
        codeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(codeBlock)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As AjaxClientEvents)
        __ctrl.OnRequestStart = "onRequestStart"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "RadGrid1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(updatedControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control9(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting As AjaxSetting = Me.__BuildControl__control8()
        __ctrl.Add(setting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim __ctrl As RadAjaxManager = New RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control6(__ctrl.ClientEvents)
        Me.__BuildControl__control7(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-password-folders-16.png"
        __ctrl.ImageAlign = WebControls.ImageAlign.Baseline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As RadMenuItem
        Dim __ctrl As RadMenuItem = New RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Nested Password Lists"
        __ctrl.ImageUrl = "~/images/black-active-directory-16.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As RadMenuItem
        Dim __ctrl As RadMenuItem = New RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Export All Passwords In Folder"
        __ctrl.ImageUrl = "~/images/black-export-16.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As RadMenuItem
        Dim __ctrl As RadMenuItem = New RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete Folder"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As RadMenuItem
        Dim __ctrl As RadMenuItem = New RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete Folder and all Nested Items"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As RadMenuItemCollection)
        Dim viewNestedItem As RadMenuItem = Me.__BuildControl__control19()
        __ctrl.Add(viewNestedItem)
        Dim exportItem As RadMenuItem = Me.__BuildControl__control20()
        __ctrl.Add(exportItem)
        Dim deleteItem As RadMenuItem = Me.__BuildControl__control21()
        __ctrl.Add(deleteItem)
        Dim deleteNestedItem As RadMenuItem = Me.__BuildControl__control22()
        __ctrl.Add(deleteNestedItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As RadMenuItem
        Dim __ctrl As RadMenuItem = New RadMenuItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.PostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        __ctrl.Value = "RootMenu"
        Me.__BuildControl__control18(__ctrl.Items)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As RadMenuItemCollection)
        Dim rootItem As RadMenuItem = Me.__BuildControl__control17()
        __ctrl.Add(rootItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As RadMenu
        Dim __ctrl As RadMenu = New RadMenu()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMenu1"
        __ctrl.Skin = "Metro"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        __ctrl.ClickToOpen = True
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control16(__ctrl.Items)
        AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Control)
        Dim menu As RadMenu
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        menu = Me.__BuildControl__control15()
        __parser.AddParsedSubObject(menu)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control14), Nothing)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        __ctrl.HeaderStyle.Width = New WebControls.Unit(60, WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New WebControls.Unit(60, WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control25
        Return __ctrl
    End Function

    Public Sub __DataBind__control25(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("PasswordListID"), Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control25()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control24), Nothing)
        __ctrl.DataField = "PasswordListID"
        __ctrl.UniqueName = "PasswordListID"
        __ctrl.SortExpression = "PasswordListID"
        __ctrl.HeaderText = "FolderID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.HeaderStyle.Width = New WebControls.Unit(50, WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New WebControls.Unit(50, WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.ItemStyle.ForeColor = System.Drawing.Color.FromArgb(255, 51, 51)
        __ctrl.Visible = False
        Me.__BuildControl__control26(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 14px; height: 14px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control31
        Return __ctrl
    End Function

    Public Sub __DataBind__control31(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("CombinedTreePath").ToString()), Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As WebControls.LinkButton
        Dim __ctrl As WebControls.LinkButton = New WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditFolder"
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control31()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(literal)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control30
        Return __ctrl
    End Function

    Public Sub __DataBinding__control30(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
        Container = CType(target.BindingContainer, GridItem)
        target.CommandArgument = Convert.ToString(Me.Eval("PasswordListID").ToString(), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal __ctrl As Control)
        Dim listImage As WebControls.Image
        Dim listLink As WebControls.LinkButton
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        listImage = Me.__BuildControl__control29()
        __parser.AddParsedSubObject(listImage)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             "))
        listLink = Me.__BuildControl__control30()
        __parser.AddParsedSubObject(listLink)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control28), Nothing)
        __ctrl.UniqueName = "PasswordList"
        __ctrl.DataField = "PasswordList"
        __ctrl.SortExpression = "PasswordList"
        __ctrl.HeaderText = "Password Folder"
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As DataBoundLiteralControl
        Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control34
        Return __ctrl
    End Function

    Public Sub __DataBind__control34(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Description")), Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control34()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control33), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Me.__BuildControl__control35(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NestedNodesImage"
        __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control38
        Return __ctrl
    End Function

    Public Sub __DataBinding__control38(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Container = CType(target.BindingContainer, GridItem)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "NestedNodes") <> "0", "/images/yes.png", "/images/no.png"), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As Control)
        Dim nestedImage As WebControls.Image = Me.__BuildControl__control38()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(nestedImage)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control37), Nothing)
        __ctrl.DataField = "NestedNodes"
        __ctrl.UniqueName = "NestedNodes"
        __ctrl.SortExpression = "NestedNodes"
        __ctrl.HeaderText = "Nested Password Lists or Folders"
        __ctrl.DataType = GetType(String)
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New WebControls.Unit(190, WebControls.UnitType.Pixel)
        Me.__BuildControl__control39(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventDragDropImage"
        __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control42
        Return __ctrl
    End Function

    Public Sub __DataBinding__control42(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Container = CType(target.BindingContainer, GridItem)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "PreventDragDrop") = "True", "/images/yes.png", "/images/no.png"), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As Control)
        Dim dragDropImage As WebControls.Image = Me.__BuildControl__control42()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(dragDropImage)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control41), Nothing)
        __ctrl.DataField = "PreventDragDrop"
        __ctrl.UniqueName = "PreventDragDrop"
        __ctrl.SortExpression = "PreventDragDrop"
        __ctrl.HeaderText = "Prevent Drag Drop"
        __ctrl.DataType = GetType(String)
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New WebControls.Unit(190, WebControls.UnitType.Pixel)
        Me.__BuildControl__control43(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ManualFolderPermissionsImage"
        __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control46
        Return __ctrl
    End Function

    Public Sub __DataBinding__control46(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Container = CType(target.BindingContainer, GridItem)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "ManualFolderPermissions") = "True", "/images/yes.png", "/images/no.png"), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal __ctrl As Control)
        Dim permissionsImage As WebControls.Image = Me.__BuildControl__control46()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(permissionsImage)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control45), Nothing)
        __ctrl.DataField = "ManualFolderPermissions"
        __ctrl.UniqueName = "ManualFolderPermissions"
        __ctrl.SortExpression = "ManualFolderPermissions"
        __ctrl.HeaderText = "Manual Permissions"
        __ctrl.DataType = GetType(String)
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New WebControls.Unit(190, WebControls.UnitType.Pixel)
        Me.__BuildControl__control47(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As WebControls.Image
        Dim __ctrl As WebControls.Image = New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PropagatePermissionsImage"
        __ctrl.BorderWidth = New WebControls.Unit(0, WebControls.UnitType.Pixel)
        CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control50
        Return __ctrl
    End Function

    Public Sub __DataBinding__control50(ByVal sender As Object, ByVal e As EventArgs)
        Dim Container As GridItem
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Container = CType(target.BindingContainer, GridItem)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "PropagatePermissions") = "True", "/images/yes.png", "/images/no.png"), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As Control)
        Dim propagateImage As WebControls.Image = Me.__BuildControl__control50()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(propagateImage)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal __ctrl As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As GridTemplateColumn
        Dim __ctrl As GridTemplateColumn = New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control49), Nothing)
        __ctrl.DataField = "PropagatePermissions"
        __ctrl.UniqueName = "PropagatePermissions"
        __ctrl.SortExpression = "PropagatePermissions"
        __ctrl.HeaderText = "Propagating Permissions"
        __ctrl.DataType = GetType(String)
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New WebControls.Unit(190, WebControls.UnitType.Pixel)
        Me.__BuildControl__control51(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As GridColumnCollection)
        Dim actionsColumn As GridTemplateColumn = Me.__BuildControl__control13()
        __ctrl.Add(actionsColumn)
        Dim idColumn As GridTemplateColumn = Me.__BuildControl__control23()
        __ctrl.Add(idColumn)
        Dim folderColumn As GridTemplateColumn = Me.__BuildControl__control27()
        __ctrl.Add(folderColumn)
        Dim descriptionColumn As GridTemplateColumn = Me.__BuildControl__control32()
        __ctrl.Add(descriptionColumn)
        Dim nestedColumn As GridTemplateColumn = Me.__BuildControl__control36()
        __ctrl.Add(nestedColumn)
        Dim dragDropColumn As GridTemplateColumn = Me.__BuildControl__control40()
        __ctrl.Add(dragDropColumn)
        Dim manualPermissionsColumn As GridTemplateColumn = Me.__BuildControl__control44()
        __ctrl.Add(manualPermissionsColumn)
        Dim propagateColumn As GridTemplateColumn = Me.__BuildControl__control48()
        __ctrl.Add(propagateColumn)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As GridTableView)
        __ctrl.DataKeyNames = New String() {"PasswordListID", "PasswordList", "PropagatePermissions", "NestedNodes", "ManualFolderPermissions"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordListID", "PasswordList", "PropagatePermissions", "NestedNodes", "ManualFolderPermissions"}
        __ctrl.PagerStyle.Mode = GridPagerMode.Advanced
        Me.__BuildControl__control12(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal __ctrl As GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control54(__ctrl.Selecting)
        Me.__BuildControl__control55(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control56(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control57(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As RadGrid
        Dim __ctrl As RadGrid = New RadGrid()
        Me.RadGrid1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.AutoGenerateColumns = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        __ctrl.EnableLinqExpressions = False
        __ctrl.AllowFilteringByColumn = True
        Me.__BuildControl__control11(__ctrl.MasterTableView)
        Me.__BuildControl__control52(__ctrl.GroupingSettings)
        Me.__BuildControl__control53(__ctrl.ClientSettings)
        Me.__BuildControl__control56(__ctrl.FilterMenu)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlToggleIDsButton() As WebControls.LinkButton
        Dim __ctrl As WebControls.LinkButton = New WebControls.LinkButton()
        Me.ToggleIDsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ToggleIDsButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.ToolTip = "Show/Hide the FolderID values for each of the Folders"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Toggle ID Column Visibility"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAdd_Div() As HtmlControls.HtmlGenericControl
        Dim __ctrl As HtmlControls.HtmlGenericControl = New HtmlControls.HtmlGenericControl("div")
        Me.Add_Div = __ctrl
        __ctrl.ID = "Add_Div"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim toggleButton As WebControls.LinkButton
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        toggleButton = Me.__BuildControlToggleIDsButton()
        __parser.AddParsedSubObject(toggleButton)
        __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Grid Layout Actions..."
        __ctrl.Font.Italic = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/black-save-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 30 Records"
        __ctrl.Value = "30"
        __ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 40 Records"
        __ctrl.Value = "40"
        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 50 Records"
        __ctrl.Value = "50"
        __ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to All Records"
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As RadComboBoxItemCollection)
        Dim headerItem As RadComboBoxItem = Me.__BuildControl__control59()
        __ctrl.Add(headerItem)
        Dim saveItem As RadComboBoxItem = Me.__BuildControl__control60()
        __ctrl.Add(saveItem)
        Dim tenItem As RadComboBoxItem = Me.__BuildControl__control61()
        __ctrl.Add(tenItem)
        Dim twentyItem As RadComboBoxItem = Me.__BuildControl__control62()
        __ctrl.Add(twentyItem)
        Dim thirtyItem As RadComboBoxItem = Me.__BuildControl__control63()
        __ctrl.Add(thirtyItem)
        Dim fortyItem As RadComboBoxItem = Me.__BuildControl__control64()
        __ctrl.Add(fortyItem)
        Dim fiftyItem As RadComboBoxItem = Me.__BuildControl__control65()
        __ctrl.Add(fiftyItem)
        Dim allItem As RadComboBoxItem = Me.__BuildControl__control66()
        __ctrl.Add(allItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As RadComboBox
        Dim __ctrl As RadComboBox = New RadComboBox()
        Me.GridActionsComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GridActionsComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New WebControls.Unit(160, WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        Me.__BuildControl__control58(__ctrl.Items)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As HtmlControls.HtmlGenericControl
        Dim __ctrl As HtmlControls.HtmlGenericControl = New HtmlControls.HtmlGenericControl("div")
        Me.GridActions = __ctrl
        __ctrl.ID = "GridActions"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim actionsComboBox As RadComboBox
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        actionsComboBox = Me.__BuildControlGridActionsComboBox()
        __parser.AddParsedSubObject(actionsComboBox)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim __ctrl As RadAjaxPanel = New RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim titleImage As WebControls.Image
        Dim grid As RadGrid
        Dim addDiv As HtmlControls.HtmlGenericControl
        Dim actionsDiv As HtmlControls.HtmlGenericControl
        Dim __parser As IParserAccessor
        __ctrl.Width = New WebControls.Unit(100, WebControls.UnitType.Percentage)
        __ctrl.Height = New WebControls.Unit(100, WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        titleImage = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(titleImage)
        __parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Folders</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px;""></div> " & vbCrLf & "    Listed below are all the Password Folders within Passwordstate. You can select multiple actions from the 'Actions' column in the grid." & vbCrLf & "    <br /><br />" & vbCrLf & "     "))
        grid = Me.__BuildControlRadGrid1()
        __parser.AddParsedSubObject(grid)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "        "))
        addDiv = Me.__BuildControlAdd_Div()
        __parser.AddParsedSubObject(addDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        actionsDiv = Me.__BuildControlGridActions()
        __parser.AddParsedSubObject(actionsDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </div>" & vbCrLf & "            </div>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListID() As HtmlControls.HtmlInputHidden
        Dim __ctrl As HtmlControls.HtmlInputHidden = New HtmlControls.HtmlInputHidden()
        Me.PasswordListID = __ctrl
        __ctrl.ID = "PasswordListID"
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFolderName() As HtmlControls.HtmlInputHidden
        Dim __ctrl As HtmlControls.HtmlInputHidden = New HtmlControls.HtmlInputHidden()
        Me.FolderName = __ctrl
        __ctrl.ID = "FolderName"
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordsButton() As WebControls.LinkButton
        Dim __ctrl As WebControls.LinkButton = New WebControls.LinkButton()
        Me.ExportPasswordsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExportPasswordsButton"
        __ctrl.CausesValidation = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl("Export"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlControls.HtmlGenericControl
        Dim __ctrl As HtmlControls.HtmlGenericControl = New HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlControls.HtmlForm
        Dim __ctrl As HtmlControls.HtmlForm = New HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim scriptManager As RadScriptManager
        Dim ajaxManager As RadAjaxManager
        Dim panel As RadAjaxPanel
        Dim listIdField As HtmlControls.HtmlInputHidden
        Dim folderNameField As HtmlControls.HtmlInputHidden
        Dim exportButton As WebControls.LinkButton
        Dim popUp As HtmlControls.HtmlGenericControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(scriptManager)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(ajaxManager)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        panel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "     "))
        listIdField = Me.__BuildControlPasswordListID()
        __parser.AddParsedSubObject(listIdField)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        folderNameField = Me.__BuildControlFolderName()
        __parser.AddParsedSubObject(folderNameField)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        exportButton = Me.__BuildControlExportPasswordsButton()
        __parser.AddParsedSubObject(exportButton)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        popUp = Me.__BuildControlPopUpMessage()
        __parser.AddParsedSubObject(popUp)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_passwords_folders_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlControls.HtmlHead
        Dim form As HtmlControls.HtmlForm
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(head)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        __parser.AddParsedSubObject(form)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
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
        Return 1046457051
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
