' Builds the whole linked-passwords page in code. The head holds stylesheets, scripts and Telerik
' code blocks. The form holds the script and AJAX managers, a panel with a title heading and a
' RadGrid of password lists, a Close button and a message div. FrameworkInitialize points the page
' at the shared string resource, then __BuildControlTree calls the __BuildControl functions,
' adding each result to its parent in markup order, so that order is also render order. Grid cells
' are filled during data binding, when each template column's handlers read PasswordListID,
' ImageFileName, PasswordList and TreePath from the row being bound. The shared fields are filled
' by the first constructor call and reused by every later instance.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Page class that layers the built control tree over passwords_shared_viewlinkedpasswords. The
    ''' Build functions also store each control that has an ID in its page field (Head1, RadGrid1,
    ''' CloseButton and the rest), so other page code can reach it.
    ''' </summary>
    Public Class passwords_shared_viewlinkedpasswords_aspx
        Inherits Global.passwords_shared_viewlinkedpasswords

        ''' <summary>
        ''' Becomes True once the first constructor has filled the two fields below; every later
        ''' instance skips that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Resource block whose byte ranges feed CreateResourceBasedLiteralControl and
        ''' WriteUTF8ResourceString; FrameworkInitialize must point the page at it before any of
        ''' those calls run.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the .aspx and .vb paths, wrapped once here and added again to each request by
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, unlike the shared fields, because each page object carries
            ' its own path.
            Me.AppRelativeVirtualPath = "~/passwords/shared/viewlinkedpasswords.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two slots, one for each file listed below.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/viewlinkedpasswords.aspx"
                dependencies(1) = "~/passwords/shared/viewlinkedpasswords.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' False means handlers such as Page_Load are not wired up by their names, so any page
        ''' event handler has to be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            ' The "~" is resolved against the application root when the link renders, so the
            ' stylesheet path follows wherever the application is hosted.
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.Metro.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim literal As New Literal()
            ' Stored in the page field before the ID is set; the head gets an empty Literal that
            ' other page code can fill.
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' The delegate below does the rendering instead of child controls, so this block gets
            ' no children of its own.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control5))
            Return codeBlock
        End Function

        Private Sub __Render__control5(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Bytes 0 to 349 and 349 to 789 of the string resource surround the written URL. The
            ' slices are contiguous: the next block starts at 789, and 789 + 1664 = 2453, where
            ' the head's opening slice begins.
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            ' The sprite URL comes from Telerik's web resource handling at request time, so it
            ' cannot be part of the static resource text.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            Dim parser As IParserAccessor = codeBlock
            ' Static content from resource bytes 789 to 2453, added as a literal child rather than
            ' written by a render delegate.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 1664, True))
            Return codeBlock
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim styleLink As HtmlLink, menuLink As HtmlLink
            Dim title As HtmlTitle
            Dim literal As Literal
            Dim resourceBlock As Telerik.Web.UI.RadCodeBlock, codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children are added in markup order; moving a call here moves that element in the
            ' rendered head.
            Dim parser As IParserAccessor = head
            ' Resource bytes 2453 to 2998 (2453 + 545) open the head, ahead of the stylesheet
            ' links.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2453, 545, True))
            styleLink = __BuildControl__control2()
            parser.AddParsedSubObject(styleLink)
            menuLink = __BuildControl__control3()
            parser.AddParsedSubObject(menuLink)
            ' These script paths start with "/" and are not app-relative, so they resolve against
            ' the site root wherever the application lives.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            literal = __BuildControllitHead()
            parser.AddParsedSubObject(literal)
            resourceBlock = __BuildControl__control5()
            parser.AddParsedSubObject(resourceBlock)
            codeBlock = __BuildControlRadCodeBlock2()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnBtnPostback() As HiddenField
            Dim hidden As New HiddenField()
            hdnBtnPostback = hidden
            hidden.ID = "hdnBtnPostback"
            Return hidden
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            ' Stored in the page field so page code can reach the script manager.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' The timeout is in seconds, so a partial postback may run for up to an hour (3600 s)
            ' before the client gives up.
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' Passed as an untyped attribute string, not through a typed timeout property as on
            ' RadScriptManager1.
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim img As New WebControls.Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            ' App-relative icon shown before the "Linked Passwords" title text in the panel.
            img.ImageUrl = "~/images/black-link-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & vbTab & vbTab & "<div style=""text-overflow:ellipsis; overflow:hidden; white-space:nowrap;"">" & vbCrLf & vbTab & vbTab & vbTab & "<h3 class=""passwordList"">")
            ' The session title is HTML-encoded before writing. Session("Title") must be set when
            ' this block renders, because ToString is called on it directly.
            __w.Write(HttpUtility.HtmlEncode(Session("Title").ToString()))
            __w.Write("</h3>" & vbCrLf & vbTab & vbTab & "</div>" & vbCrLf & vbTab & vbTab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As DataBoundLiteralControl
            ' One static slot and one bound slot render as static 0 then bound 0, so the
            ' whitespace comes before the ID.
            Dim literal As New DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control10
            Return literal
        End Function

        Public Sub __DataBind__control10(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' Me.Eval reads PasswordListID from the row being bound and formats it with the
            ' current culture, so 42 becomes "42".
            literal.SetDataBoundString(0, Convert.ToString(Me.Eval("PasswordListID"), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control10()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            ' The builder runs __BuildControl__control9 for each grid item, so every row gets its
            ' own literal.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control9), Nothing)
            column.DataField = "PasswordListID"
            column.UniqueName = "PasswordListID"
            column.SortExpression = "PasswordListID"
            column.HeaderText = "PasswordListID"
            column.DataType = GetType(Integer)
            ' The column is hidden from view, while the same field is still exposed as the table's
            ' server and client data key.
            column.Visible = False
            __BuildControl__control11(column.ItemStyle)
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As WebControls.Image
            Dim img As New WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "PasswordListImage"
            img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control14
            Return img
        End Function

        Public Sub __DataBinding__control14(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim img As WebControls.Image = DirectCast(sender, WebControls.Image)
            container = DirectCast(img.BindingContainer, Telerik.Web.UI.GridItem)
            ' When the row's ImageFileName is non-empty after encoding, the URL is
            ' "~/images/lookupimages/" plus the encoded name, so "lock.png" gives
            ' "~/images/lookupimages/lock.png". An empty name, including a DBNull value whose
            ' ToString is empty, falls back to "~/images/bullet_key.png". IIf evaluates both
            ' branches before choosing, so the lookup path is built for every row, even rows that
            ' use the fallback.
            img.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) <> "", "~/images/lookupimages/" & HttpUtility.HtmlEncode(Me.Eval("ImageFileName").ToString()), "~/images/bullet_key.png"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As DataBoundLiteralControl
            ' Two static slots and one bound slot render as static 0, bound 0, static 1, which
            ' places the list name between the two whitespace runs.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                ")
            literal.SetStaticString(1, vbCrLf & "                " & vbCrLf & "                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control15
            Return literal
        End Function

        Public Sub __DataBind__control15(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' The list name is HTML-encoded before it goes into the cell.
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordList")), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Control)
            Dim img As WebControls.Image
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' Each cell renders whitespace first, then the icon image, then the name literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            img = __BuildControl__control14()
            parser.AddParsedSubObject(img)
            literal = __BuildControl__control15()
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            ' Follows the same per-item template pattern as the ID column, with
            ' __BuildControl__control13 building each cell.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control13), Nothing)
            column.UniqueName = "PasswordList"
            column.DataField = "PasswordList"
            column.SortExpression = "PasswordList"
            column.HeaderText = "Password List"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As DataBoundLiteralControl
            ' No static strings are set, so the cell renders only the encoded TreePath.
            Dim literal As New DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            AddHandler literal.DataBinding, AddressOf __DataBind__control18
            Return literal
        End Function

        Public Sub __DataBind__control18(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' TreePath is HTML-encoded and formatted with the current culture before display.
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("TreePath")), CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control18()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As TableItemStyle)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control17), Nothing)
            column.DataField = "TreePath"
            column.UniqueName = "TreePath"
            column.SortExpression = "TreePath"
            column.HeaderText = "Tree Path"
            column.DataType = GetType(String)
            __BuildControl__control19(column.ItemStyle)
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            ' Columns are added in display order: the hidden ID, then the list name with its icon,
            ' then the tree path.
            Dim idColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control8()
            __ctrl.Add(idColumn)
            Dim listColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control12()
            __ctrl.Add(listColumn)
            Dim pathColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control16()
            __ctrl.Add(pathColumn)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            Dim keyNames(0) As String
            keyNames(0) = "PasswordListID"
            ' DataKeyNames makes PasswordListID available per row on the server. A new array is
            ' then made for ClientDataKeyNames, so each property is given its own array.
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(0) {}
            keyNames(0) = "PasswordListID"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.HierarchyLoadMode = Telerik.Web.UI.GridChildLoadMode.ServerBind
            __BuildControl__control7(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            ' Grouping compares values without regard to case.
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            ' Columns can be resized and fitted to content, but rows cannot. The grid keeps its
            ' own width when a column changes, and resizing is applied only when the drag ends,
            ' not while it is under way.
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            ' Reordering is allowed but not done on the client, so dropping a column in a new
            ' place goes back to the server to apply the order.
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control22(__ctrl.Selecting)
            __BuildControl__control23(__ctrl.Resizing)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            ' The filter menu collapses with OutQuint easing over 200 milliseconds.
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control25(__ctrl.CollapseAnimation)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim grid As New Telerik.Web.UI.RadGrid()
            RadGrid1 = grid
            ' The theme skin is applied first, so the explicit settings below override it.
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "RadGrid1"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.AutoGenerateColumns = False
            CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            ' Shows five rows per page, with the Advanced pager.
            grid.PageSize = 5
            grid.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            ' The table view, grouping, client settings and filter menu each get their own
            ' builder, called after the grid's own properties are set.
            __BuildControl__control6(grid.MasterTableView)
            __BuildControl__control20(grid.GroupingSettings)
            __BuildControl__control21(grid.ClientSettings)
            __BuildControl__control24(grid.FilterMenu)
            Return grid
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim img As WebControls.Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim grid As Telerik.Web.UI.RadGrid
            Dim parser As IParserAccessor
            ' The panel fills its container and scrolls its own overflow, while the inner
            ' container below is left visible.
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = panel
            ' Panel content in order: container divs and title, icon, title text, heading code
            ' block, grid, closing divs.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "<div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbTab & "<div class=""title"">"))
            img = __BuildControlImage2()
            parser.AddParsedSubObject(img)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Linked Passwords</div> " & vbCrLf & vbTab & "<div class=""line"" style=""width: 220px;""></div>  " & vbCrLf & vbCrLf & vbTab & "Below are all the Password Lists this Password is linked to.<br /><br />" & vbCrLf & vbCrLf & vbTab & "<table cellpadding=""0"" cellspacing=""0"" width=""100%;"">" & vbCrLf & vbTab & "<tr>" & vbCrLf & vbTab & "<td>" & vbCrLf & vbTab & vbTab))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "</td>" & vbCrLf & vbTab & "</tr>" & vbCrLf & vbTab & "</table>" & vbCrLf & vbTab & " <!-- HierarchyLoadMode is required as part of MasterTableView so the expand/collapse images show for the Security Groups rows -->" & vbCrLf & vbTab))
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "</div>" & vbCrLf & "            </div>" & vbCrLf & vbTab & vbTab))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As LinkButton
            Dim button As New LinkButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.CssClass = "stLink2"
            ' Clicking Close posts back without running any validators on the page.
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 22px;")
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Close"))
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlpopupmessage() As HtmlGenericControl
            ' An empty div styled by the "popupmessage" class; nothing is added to it here.
            Dim div As New HtmlGenericControl("div")
            popupmessage = div
            div.ID = "popupmessage"
            CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim hidden As HiddenField
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim button As LinkButton
            Dim message As HtmlGenericControl
            Dim parser As IParserAccessor = form
            ' Form order: hidden field, script manager, AJAX manager, outer container with the
            ' main panel, footer with Close, then the message div.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            hidden = __BuildControlhdnBtnPostback()
            parser.AddParsedSubObject(hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & " <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & vbTab & vbTab))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         " & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "          "))
            button = __BuildControlCloseButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->" & vbCrLf & vbTab & vbTab))
            message = __BuildControlpopupmessage()
            parser.AddParsedSubObject(message)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "</div>" & vbCrLf))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewlinkedpasswords_aspx)
            ' View state for this page is always encrypted, whether or not any control asks for
            ' it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' Literal markup around the head and form supplies the doctype, html and body tags.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & vbTab))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree, because the resource-based literals and the
            ' render delegate read their byte ranges through this pointer.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the two files from the constructor with this request.
            AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for form, query string and cookie values when they are
            ' read.
            Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed value that the framework uses to identify this page type, for
            ' example when checking posted view state.
            Return -1739023631
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            ' Adds nothing to the base request handling.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
