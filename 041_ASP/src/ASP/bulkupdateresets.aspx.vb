' Builds the search tab of a bulk-update page: a Telerik page view holding search inputs, a Search
' and a Clear button, a checkbox, and a paged RadGrid. The grid lists rows with user name, account
' type, description and expiry date. __BuildControlSearchPage creates the tab and adds static
' markup from the page's string resource and child controls in a fixed order, which is the order
' they render in. __BuildControlRadGrid1 sets up the grid through small helpers for columns, keys,
' grouping, client behaviour and filter menu. Each template column's DataBinding handler fills its
' cell from the row's DataItem when the grid binds. The render method for the account type cell
' reads a session flag on every render to decide whether the text label appears next to the icon.
Imports Telerik.Web
Imports Telerik.Web.UI
Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

#Region "SearchPage Designer"

    ''' <summary>
    ''' Builds the user name column as a template column. The cell content comes from the template
    ''' built by __BuildControl__control30. DataField and SortExpression both name "UserName", so
    ''' sorting this column orders rows by that field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' The template builder is given a method, not a control, so the grid calls
        ' __BuildControl__control30 again for every row it creates. Each row therefore gets its
        ' own copy of the cell controls.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control30), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' With AutoPostBackOnFilter, typing in this column's filter box posts back and filters as
        ' soon as the box loses focus or Enter is pressed. The filter row only shows if the grid
        ' allows filtering.
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the account type icon for a grid cell. The image has no URL until its DataBinding
    ''' handler runs for the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        ' Applying the stylesheet skin before the other settings lets the explicit values set
        ' below win over skin values.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The style attribute goes through IAttributeAccessor, so it is written out as a raw HTML
        ' attribute rather than parsed into the control's Style collection.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        ' The URL and tooltip are set per row in __DataBinding__control34, so this image shows
        ' nothing useful until the grid data-binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control34
        Return __ctrl

    End Function

    ''' <summary>
    ''' Picks the icon and tooltip for one grid row. It reads ImageFileName and AccountType from the
    ''' row's DataItem through the GridItem that contains the image.
    ''' </summary>
    Public Sub __DataBinding__control34(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        ' BindingContainer is cast straight to GridItem, so this handler only works while the
        ' image sits inside a grid row template.
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' If ImageFileName encodes to an empty string, a spacer image keeps the cell layout.
        ' Otherwise the encoded name is appended to the lookup images folder, for example "a.png"
        ' gives "~/images/LookupImages/a.png". Because IIf evaluates both branches, ImageFileName
        ' is read twice for each row.
        target.ImageUrl = Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is the raw AccountType text. Calling ToString on the result of Eval means a
        ' row without that field, or with a null value, throws here.
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Creates the account type text shown next to the icon. It has two static slots and one
    ''' data-bound slot; these render as static 0, bound 0, static 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Two static strings and one bound string; the bound value goes in slot 0 and renders
        ' between the two static slots.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Only static slot 1 is set, so the bound text starts the output and is followed by a line
        ' break and indentation.
        __ctrl.SetStaticString(1, " " & vbCrLf & "                                                    ")
        ' The text is filled in per row by __DataBind__control35.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control35
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the account type text for one row with its HTML-encoded value. The rule for an empty
    ''' value is given in the comment inside.
    ''' </summary>
    Public Sub __DataBind__control35(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' An empty account type renders as &nbsp; so the cell does not collapse. IIf evaluates
        ' both branches, so Me.Eval runs for every row, even an empty one.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("AccountType"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Builds the contents of one account type cell. The image goes in as child 0 and the text as
    ''' child 1, and a custom render method replaces normal child rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control34
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl

        Dim parser As Global.System.Web.UI.IParserAccessor
        ' AddParsedSubObject appends in call order. __Render__control33 reads children by index,
        ' so swapping these two additions would swap what the session flag hides.
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control35
        parser.AddParsedSubObject(__ctrl2)
        ' With a render method delegate set, the container no longer renders its children itself.
        ' Only what __Render__control33 writes reaches the page.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control33))

    End Sub

    ''' <summary>
    ''' Renders one account type cell. The icon always appears; the text label appears only when the
    ''' session flag allows it.
    ''' </summary>
    Private Sub __Render__control33(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

        __w.Write(vbCrLf & "                                                    ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "                                                    ")
        ' Session is read on every render, so changing ShowAccountTypeLabel affects the next
        ' render without rebinding. Any value that does not compare equal to True hides the label,
        ' while its data binding still runs.
        If Session("ShowAccountTypeLabel") = True Then
            parameterContainer.Controls(1).RenderControl(__w)
        End If

    End Sub

    ''' <summary>
    ''' Builds the account type column from the icon-plus-label template. The column is sortable on
    ''' AccountType, and typing it as String sets how the grid handles its values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' Each row gets a fresh icon and label from __BuildControl__control33.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control33), Nothing)
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        ' Filtering is turned off for this column, so AutoPostBackOnFilter above has no visible
        ' effect on it.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the description text for a grid cell. Both static slots hold a line break and
    ''' indentation, which puts the bound text between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                        ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control38
        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the description text for one row with its HTML-encoded value.
    ''' </summary>
    Public Sub __DataBind__control38(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Same rule as the account type cell: an empty description becomes &nbsp;, and Me.Eval
        ' runs whether or not the value is empty.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Builds one description cell as a single literal, with no custom render method. The cell
    ''' renders its child normally.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control38

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(__ctrl1)

    End Sub

    ''' <summary>
    ''' Takes the description column's item style and changes nothing, so the column keeps the
    ''' grid's default item style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    ''' <summary>
    ''' Builds the description column. It is sortable on Description, typed as String, and its cells
    ''' come from __BuildControl__control37.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control37), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Me.__BuildControl__control39(__ctrl.ItemStyle)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the expiry date column as a date-time column with no template. The grid formats
    ''' ExpiryDate itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(Global.System.DateTime)
        ' Cell and header are both fixed at 140 pixels, and the filter input inside is 110 pixels
        ' wide.
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' This column cannot be dragged to a new position, even though column reordering is on for
        ' the grid.
        __ctrl.Reorderable = False
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the six columns in display order. The two template columns from
    ''' __BuildControl__control22 and __BuildControl__control26 come first, then user name, account
    ''' type, description and expiry date.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl1 = Me.__BuildControl__control22
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control26
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl3 = Me.__BuildControl__control29
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl4 = Me.__BuildControl__control32
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl5 = Me.__BuildControl__control36
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl6 = Me.__BuildControl__control40
        __ctrl.Add(__ctrl6)

    End Sub

    ''' <summary>
    ''' Sets the master table's keys, its pager and its columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.GridTableView)

        ' These five fields are kept as row keys on the server. A postback handler can read
        ' PasswordID or PasswordListID for a row without showing them in a column.
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "Description", "ExpiryDate", "PasswordListID"}
        ' The same five keys are also sent to the browser, so client script can read them per row
        ' through the grid's client API.
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "Description", "ExpiryDate", "PasswordListID"}
        ' The pager shows previous and next links plus page numbers. With a page size of 10, a
        ' list of 25 rows gives pages 1 to 3.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        Me.__BuildControl__control21(__ctrl.Columns)

    End Sub

    ''' <summary>
    ''' Grid comparisons ignore case, so a filter of "abc" matches "ABC".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = False

    End Sub

    ''' <summary>
    ''' Row selection by clicking is off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As Telerik.Web.UI.GridSelecting)

        __ctrl.AllowRowSelect = False

    End Sub

    ''' <summary>
    ''' Users can drag column widths but not row heights. EnableRealTimeResize is false, so the new
    ''' width is applied when the drag ends. The grid's overall width does not change with a column,
    ''' and content is not clipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control44(ByVal __ctrl As Telerik.Web.UI.GridResizing)

        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False

    End Sub

    ''' <summary>
    ''' Columns can be reordered. ReorderColumnsOnClient is false, so each reorder is done on the
    ''' server, and the Reorder method shifts the other columns rather than swapping two.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        ' The selecting and resizing helpers must run against this ClientSettings instance,
        ' because they set its nested objects.
        Me.__BuildControl__control43(__ctrl.Selecting)
        Me.__BuildControl__control44(__ctrl.Resizing)

    End Sub

    ''' <summary>
    ''' The filter menu closes with an OutQuint easing over 200 milliseconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)

        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200

    End Sub

    ''' <summary>
    ''' The filter menu uses the Metro skin, matching the grid, and its collapse animation is set by
    ''' __BuildControl__control46.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control46(__ctrl.CollapseAnimation)

    End Sub

    ''' <summary>
    ''' Builds the search tab. The page field SearchPage is assigned before its ID is set, and the
    ''' children are added in page order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.SearchPage = __ctrl
        Me.SearchPage.ApplyStyleSheetSkin(Me.Page)
        Me.SearchPage.ID = "SearchPage"

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Static markup between controls comes from the page's stored string resource, read by
        ' offset and length. Each call inserts one segment of HTML at this position in the child
        ' list.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2400, 725, True))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.TextBox
        ' __BuildControlSearchFields returns a TextBox, which is the first input on the tab.
        __ctrl1 = Me.__BuildControlSearchFields
        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3125, 302, True))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlAccountTypeDiv2
        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3427, 406, True))

        Dim __ctrl3 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl3 = Me.__BuildControlBeginDatePicker
        parser.AddParsedSubObject(__ctrl3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3833, 363, True))

        Dim __ctrl4 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl4 = Me.__BuildControlEndDatePicker
        parser.AddParsedSubObject(__ctrl4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4196, 340, True))

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBox
        __ctrl5 = Me.__BuildControlPrivilegedAccountSearch
        parser.AddParsedSubObject(__ctrl5)
        ' This markup is written inline rather than from the resource. It closes the current table
        ' cell and opens a new one with a line break before the Search button.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <br />" & vbCrLf & "                                            "))

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlSearchButton
        parser.AddParsedSubObject(__ctrl6)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4536, 275, True))

        Dim __ctrl7 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl7 = Me.__BuildControlClearButton
        parser.AddParsedSubObject(__ctrl7)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4811, 299, True))

        Dim __ctrl8 As Global.System.Web.UI.WebControls.CheckBox
        __ctrl8 = Me.__BuildControlSearchPasswordResetEnabled
        parser.AddParsedSubObject(__ctrl8)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5110, 321, True))

        Dim __ctrl9 As Global.Telerik.Web.UI.RadGrid
        ' The grid is added last, so it renders below every search control.
        __ctrl9 = Me.__BuildControlRadGrid1
        parser.AddParsedSubObject(__ctrl9)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5431, 268, True))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the search results grid and stores it in the RadGrid1 field, then sets it up through
    ''' the helpers below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid
        Me.RadGrid1 = __ctrl
        Me.RadGrid1.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        ' AutoGenerateColumns is false, so only the six columns added by __BuildControl__control21
        ' appear. Other fields in the data, such as PasswordID, stay hidden.
        __ctrl.AutoGenerateColumns = False
        __ctrl.Attributes("AllowColumnResize") = "True"
        ' Ten rows per page, and the status bar below the grid is shown.
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        ' With LINQ expressions off, the grid builds its filter and sort expressions as plain
        ' strings rather than LINQ.
        __ctrl.EnableLinqExpressions = False
        __ctrl.AllowFilteringByColumn = False

        ' The master table must be set up before binding, because it supplies the keys and columns
        ' that each row template uses.
        Me.__BuildControl__control20(__ctrl.MasterTableView)
        Me.__BuildControl__control41(__ctrl.GroupingSettings)
        Me.__BuildControl__control42(__ctrl.ClientSettings)
        Me.__BuildControl__control45(__ctrl.FilterMenu)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Account Type" caption label used by __BuildControlAccountTypeDiv.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label14 = __ctrl
        Me.Label14.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label14"
        __ctrl.Text = "Account Type"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates an image beside the account type picker. It starts hidden and aligned to the middle
    ''' of the text line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeImage() As System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.NodeImage = __ctrl
        Me.NodeImage.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NodeImage"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.Visible = False
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the placeholder entry for the account type picker. Its empty Value tells it apart
    ''' from a real account type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "- Select Account Type -"
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control48
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the account type picker. Filter Contains narrows items to those whose text contains
    ''' what is typed, and AllowCustomText false means only listed items can be chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImageComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.ImageComboBox = __ctrl
        Me.ImageComboBox.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ImageComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(414.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Every change of selection posts back. CausesValidation is false, so validators on the
        ' page do not block that postback.
        __ctrl.AutoPostBack = True
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        __ctrl.EmptyMessage = "- Select Account Type -"
        __ctrl.Filter = Global.Telerik.Web.UI.RadComboBoxFilter.Contains
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        ' These are names of client-side JavaScript functions. The page's script must define
        ' OnClientFocus, onItemsRequested and onDropDownClosing, or the picker raises script
        ' errors when those events fire.
        __ctrl.OnClientFocus = "OnClientFocus"
        __ctrl.OnClientItemsRequested = "onItemsRequested"
        __ctrl.OnClientDropDownClosing = "onDropDownClosing"
        ' The placeholder item is the only item added here. Any other items must be loaded
        ' elsewhere.
        Me.__BuildControl__control47(__ctrl.Items)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a 30-pixel-high div holding the caption on the left, in a 140-pixel float, and the
    ''' image and account type picker in a second float beside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AccountTypeDiv = __ctrl
        __ctrl.ID = "AccountTypeDiv"
        __ctrl.Attributes("style") = "height: 30px;"

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The 140-pixel caption column matches the one in __BuildControlExpiryDateDiv, so the two
        ' captions line up when both are shown.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                <div style=""float: left; width: 140px;"">"))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlLabel14
        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                                <div style=""float: left;"">" & vbCrLf & "                                                    "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlNodeImage
        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBox
        __ctrl3 = Me.__BuildControlImageComboBox
        parser.AddParsedSubObject(__ctrl3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                 </div>" & vbCrLf & "                                            "))

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel18() As System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label18 = __ctrl
        Me.Label18.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label18"
        __ctrl.Text = "Expiry Date"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Sets up the text part of the date picker. Clicking it calls the page's TogglePopup script
    ''' function, which must exist on the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As Telerik.Web.UI.RadDateInput)

        __ctrl.ID = "DateInput1"
        __ctrl.Attributes("onclick") = "TogglePopup()"

    End Sub

    ''' <summary>
    ''' Creates a 440-pixel date picker with the Metro skin, vertically centred. Its input opens the
    ''' popup through __BuildControl__control49.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRaddatepicker1() As Telerik.Web.UI.RadDatePicker

        Dim __ctrl As Global.Telerik.Web.UI.RadDatePicker
        __ctrl = New Global.Telerik.Web.UI.RadDatePicker
        Me.Raddatepicker1 = __ctrl
        Me.Raddatepicker1.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Raddatepicker1"
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(440.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        Me.__BuildControl__control49(__ctrl.DateInput)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the expiry date row: a caption in a 140-pixel float and the date picker in a
    ''' 440-pixel float, which matches the picker's own width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDateDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ExpiryDateDiv = __ctrl
        __ctrl.ID = "ExpiryDateDiv"
        __ctrl.Attributes("style") = "height: 30px;"

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                <div style=""float: left; width: 140px;"">"))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlLabel18
        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                                                <div style=""float: left; width: 440px;"">" & vbCrLf & "                                                    "))

        Dim __ctrl2 As Global.Telerik.Web.UI.RadDatePicker
        __ctrl2 = Me.__BuildControlRaddatepicker1
        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the "Managed Account" caption label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.Label5 = __ctrl
        Me.Label5.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label5"
        __ctrl.Text = "Managed Account"
        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates a checkbox that starts checked and posts back each time it is toggled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetEnabled() As System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox
        __ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordResetEnabled = __ctrl
        Me.PasswordResetEnabled.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordResetEnabled"
        __ctrl.AutoPostBack = True
        __ctrl.Checked = True
        Return __ctrl

    End Function

#End Region

End Class
End Namespace
