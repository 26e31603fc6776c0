Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Public Class admin_backups_logging_aspx
        Inherits Global.admin_backups_logging

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/backups/logging.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/admin/backups/logging.aspx"
                dependencies(1) = "~/admin/backups/logging.aspx.vb"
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
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As RadCodeBlock
            Dim __ctrl As New RadCodeBlock()
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control4))
            Return __ctrl
        End Function

        Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As New RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 1876, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As RadCodeBlock
            Dim namedCodeBlock As RadCodeBlock
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(link)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
            title = __BuildControl__control3()
            __parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            __parser.AddParsedSubObject(headLiteral)
            codeBlock = __BuildControl__control4()
            __parser.AddParsedSubObject(codeBlock)
            namedCodeBlock = __BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(namedCodeBlock)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As AjaxClientEvents)
            __ctrl.OnRequestStart = "onRequestStart"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = __BuildControl__control9()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            __BuildControl__control8(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As AjaxUpdatedControl
            Dim __ctrl As New AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As AjaxUpdatedControlsCollection)
            Dim updated As AjaxUpdatedControl = __BuildControl__control12()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As AjaxSetting
            Dim __ctrl As New AjaxSetting()
            __ctrl.AjaxControlID = "ExportButton"
            __BuildControl__control11(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As AjaxSettingsCollection)
            Dim gridSetting As AjaxSetting = __BuildControl__control7()
            __ctrl.Add(gridSetting)
            Dim exportSetting As AjaxSetting = __BuildControl__control10()
            __ctrl.Add(exportSetting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim __ctrl As New RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            __BuildControl__control5(__ctrl.ClientEvents)
            __BuildControl__control6(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-security-groups-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDebugInformation() As TextBox
            Dim __ctrl As New TextBox()
            Me.DebugInformation = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DebugInformation"
            __ctrl.Width = New Unit(180.0R, UnitType.Pixel)
            __ctrl.MaxLength = 100
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { performSearch(); return false; }")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "Information"
            __ctrl.Selected = True
            __ctrl.Text = "Information"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "Warning"
            __ctrl.Selected = True
            __ctrl.Text = "Warning"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As ListItem
            Dim __ctrl As New ListItem()
            __ctrl.Value = "Error"
            __ctrl.Selected = True
            __ctrl.Text = "Error"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As ListItemCollection)
            Dim informationItem As ListItem = __BuildControl__control14()
            __ctrl.Add(informationItem)
            Dim warningItem As ListItem = __BuildControl__control15()
            __ctrl.Add(warningItem)
            Dim errorItem As ListItem = __BuildControl__control16()
            __ctrl.Add(errorItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlEventType() As CheckBoxList
            Dim __ctrl As New CheckBoxList()
            Me.EventType = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "EventType"
            __ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control13(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As LinkButton
            Dim __ctrl As New LinkButton()
            Me.SearchButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SearchButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Search"
            __ctrl.CausesValidation = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As GridDateTimeColumn
            Dim __ctrl As New GridDateTimeColumn()
            __ctrl.DataField = "DebugDateTime"
            __ctrl.HeaderText = "Date"
            __ctrl.SortExpression = "DebugDateTime"
            __ctrl.UniqueName = "DebugDateTime"
            __ctrl.DataType = GetType(DateTime)
            __ctrl.ItemStyle.Width = New Unit(175.0R, UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New Unit(175.0R, UnitType.Pixel)
            __ctrl.FilterControlWidth = New Unit(140.0R, UnitType.Pixel)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf __DataBind__control22
            Return __ctrl
        End Function

        Public Sub __DataBind__control22(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Category").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control22()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control21), Nothing)
            __ctrl.DataField = "Category"
            __ctrl.UniqueName = "Category"
            __ctrl.SortExpression = "Category"
            __ctrl.HeaderText = "Category"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.HeaderStyle.Width = New Unit(200.0R, UnitType.Pixel)
            __BuildControl__control23(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf __DataBind__control26
            Return __ctrl
        End Function

        Public Sub __DataBind__control26(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("DebugInformation").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control26()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control25), Nothing)
            __ctrl.DataField = "DebugInformation"
            __ctrl.UniqueName = "DebugInformation"
            __ctrl.SortExpression = "DebugInformation"
            __ctrl.HeaderText = "Event Information"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __BuildControl__control27(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Image
            Dim __ctrl As New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "InformationImage"
            __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/event-information.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 16px; height: 16px; margin-bottom: -3px;")
            AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control30
            Return __ctrl
        End Function

        Public Sub __DataBinding__control30(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As Image = CType(sender, Image)
            Container = CType(target.BindingContainer, GridItem)
            target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "EventType") = "Information", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Image
            Dim __ctrl As New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ErrorImage"
            __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/event-error.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 16px; height: 16px; margin-bottom: -3px;")
            AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control31
            Return __ctrl
        End Function

        Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As Image = CType(sender, Image)
            Container = CType(target.BindingContainer, GridItem)
            target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "EventType") = "Error", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Image
            Dim __ctrl As New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ImaWarningImage"
            __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/event-warning.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 16px; height: 16px; margin-bottom: -3px;")
            AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control32
            Return __ctrl
        End Function

        Public Sub __DataBinding__control32(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As Image = CType(sender, Image)
            Container = CType(target.BindingContainer, GridItem)
            target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "EventType") = "Warning", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "            ")
            __ctrl.SetStaticString(1, vbCrLf & "        ")
            AddHandler __ctrl.DataBinding, AddressOf __DataBind__control33
            Return __ctrl
        End Function

        Public Sub __DataBind__control33(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("EventType").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Control)
            Dim informationImage As Image
            Dim errorImage As Image
            Dim warningImage As Image
            Dim typeLiteral As DataBoundLiteralControl
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            informationImage = __BuildControl__control30()
            __parser.AddParsedSubObject(informationImage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            errorImage = __BuildControl__control31()
            __parser.AddParsedSubObject(errorImage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            warningImage = __BuildControl__control32()
            __parser.AddParsedSubObject(warningImage)
            typeLiteral = __BuildControl__control33()
            __parser.AddParsedSubObject(typeLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control34(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As GridTemplateColumn
            Dim __ctrl As New GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control29), Nothing)
            __ctrl.DataField = "EventType"
            __ctrl.UniqueName = "EventType"
            __ctrl.SortExpression = "EventType"
            __ctrl.HeaderText = "Event Type"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            __BuildControl__control34(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As GridColumnCollection)
            Dim dateColumn As GridDateTimeColumn = __BuildControl__control19()
            __ctrl.Add(dateColumn)
            Dim categoryColumn As GridTemplateColumn = __BuildControl__control20()
            __ctrl.Add(categoryColumn)
            Dim informationColumn As GridTemplateColumn = __BuildControl__control24()
            __ctrl.Add(informationColumn)
            Dim eventTypeColumn As GridTemplateColumn = __BuildControl__control28()
            __ctrl.Add(eventTypeColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As GridTableView)
            __ctrl.DataKeyNames = New String() {"DebugDateTime"}
            __ctrl.ClientDataKeyNames = New String() {"DebugDateTime"}
            __ctrl.PagerStyle.Mode = GridPagerMode.Advanced
            __BuildControl__control18(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(ByVal __ctrl As GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control37(__ctrl.Selecting)
            __BuildControl__control38(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As AnimationSettings)
            __ctrl.Type = AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control40(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As RadGrid
            Dim __ctrl As New RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.ShowStatusBar = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            __ctrl.AllowFilteringByColumn = True
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 15
            __ctrl.EnableLinqExpressions = False
            __BuildControl__control17(__ctrl.MasterTableView)
            __BuildControl__control35(__ctrl.GroupingSettings)
            __BuildControl__control36(__ctrl.ClientSettings)
            __BuildControl__control39(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlReturnButton() As LinkButton
            Dim __ctrl As New LinkButton()
            Me.ReturnButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ReturnButton"
            __ctrl.CssClass = "stLink"
            __ctrl.Text = "Return"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRefreshGridButton() As LinkButton
            Dim __ctrl As New LinkButton()
            Me.RefreshGridButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RefreshGridButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.ToolTip = "Refresh the contents of the Grid"
            __ctrl.OnClientClick = "RefreshGrid();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Refresh Grid"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportButton() As LinkButton
            Dim __ctrl As New LinkButton()
            Me.ExportButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ExportButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.ToolTip = "Export the event data to a csv file"
            __ctrl.OnClientClick = "return ShowReportLoading();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Export"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPurgeButton() As LinkButton
            Dim __ctrl As New LinkButton()
            Me.PurgeButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PurgeButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            __ctrl.ToolTip = "Purge all the event data on this screen"
            __ctrl.OnClientClick = "DataPurged();"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Purge Event Data"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Save Grid Layout"
            __ctrl.Value = "Save"
            __ctrl.ImageUrl = "/images/black-save-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/black-bars-10-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/black-bars-20-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 30 Records"
            __ctrl.Value = "30"
            __ctrl.ImageUrl = "/images/black-bars-30-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 40 Records"
            __ctrl.Value = "40"
            __ctrl.ImageUrl = "/images/black-bars-40-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 50 Records"
            __ctrl.Value = "50"
            __ctrl.ImageUrl = "/images/black-bars-50-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As RadComboBoxItem
            Dim __ctrl As New RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/black-bars-all-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As RadComboBoxItemCollection)
            Dim headerItem As RadComboBoxItem = __BuildControl__control42()
            __ctrl.Add(headerItem)
            Dim saveItem As RadComboBoxItem = __BuildControl__control43()
            __ctrl.Add(saveItem)
            Dim tenItem As RadComboBoxItem = __BuildControl__control44()
            __ctrl.Add(tenItem)
            Dim twentyItem As RadComboBoxItem = __BuildControl__control45()
            __ctrl.Add(twentyItem)
            Dim thirtyItem As RadComboBoxItem = __BuildControl__control46()
            __ctrl.Add(thirtyItem)
            Dim fortyItem As RadComboBoxItem = __BuildControl__control47()
            __ctrl.Add(fortyItem)
            Dim fiftyItem As RadComboBoxItem = __BuildControl__control48()
            __ctrl.Add(fiftyItem)
            Dim allItem As RadComboBoxItem = __BuildControl__control49()
            __ctrl.Add(allItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox() As RadComboBox
            Dim __ctrl As New RadComboBox()
            Me.GridActionsComboBox = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Unit(160.0R, UnitType.Pixel)
            __ctrl.AutoPostBack = True
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            __BuildControl__control41(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.GridActions = __ctrl
            __ctrl.ID = "GridActions"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim comboBox As RadComboBox
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            comboBox = __BuildControlGridActionsComboBox()
            __parser.AddParsedSubObject(comboBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel1() As RadAjaxLoadingPanel
            Dim __ctrl As New RadAjaxLoadingPanel()
            Me.RadAjaxLoadingPanel1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxLoadingPanel1"
            __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
            __ctrl.Height = New Unit(50.0R, UnitType.Pixel)
            __ctrl.Skin = "Metro"
            __ctrl.EnableSkinTransparency = True
            __ctrl.BackgroundTransparency = 100
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim __ctrl As New RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim gridActionsDiv As HtmlGenericControl
            Dim loadingPanel As RadAjaxLoadingPanel
            Dim debugTextBox As TextBox
            Dim eventTypeList As CheckBoxList
            Dim searchLink As LinkButton
            Dim grid As RadGrid
            Dim returnLink As LinkButton
            Dim refreshLink As LinkButton
            Dim exportLink As LinkButton
            Dim purgeLink As LinkButton
            Dim __parser As IParserAccessor
            __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            __parser = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            __parser.AddParsedSubObject(titleImage)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2665, 516, True))
            debugTextBox = __BuildControlDebugInformation()
            __parser.AddParsedSubObject(debugTextBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""vertical-align: top; width: 10px;"">&nbsp;</td>" & vbCrLf & "                    <td style=""vertical-align: top;"">" & vbCrLf & "                        "))
            eventTypeList = __BuildControlEventType()
            __parser.AddParsedSubObject(eventTypeList)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""vertical-align: top; width: 10px;"">&nbsp;</td>" & vbCrLf & "                    <td style=""vertical-align: middle;"">" & vbCrLf & "                        "))
            searchLink = __BuildControlSearchButton()
            __parser.AddParsedSubObject(searchLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & "    </fieldset>" & vbCrLf & "    <br />" & vbCrLf & "    <div>" & vbCrLf & "    </div>" & vbCrLf & "     "))
            grid = __BuildControlRadGrid1()
            __parser.AddParsedSubObject(grid)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div style=""margin-top: 8px;"">" & vbCrLf & "    "))
            returnLink = __BuildControlReturnButton()
            __parser.AddParsedSubObject(returnLink)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            refreshLink = __BuildControlRefreshGridButton()
            __parser.AddParsedSubObject(refreshLink)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            exportLink = __BuildControlExportButton()
            __parser.AddParsedSubObject(exportLink)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            purgeLink = __BuildControlPurgeButton()
            __parser.AddParsedSubObject(purgeLink)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "    "))
            gridActionsDiv = __BuildControlGridActions()
            __parser.AddParsedSubObject(gridActionsDiv)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    </div>" & vbCrLf & "            </div>" & vbCrLf & "    "))
            loadingPanel = __BuildControlRadAjaxLoadingPanel1()
            __parser.AddParsedSubObject(loadingPanel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.PopUpMessage = __ctrl
            __ctrl.ID = "PopUpMessage"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim panel As RadAjaxPanel
            Dim popUp As HtmlGenericControl
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = __BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            ajaxManager = __BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(ajaxManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            __parser.AddParsedSubObject(panel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "    "))
            popUp = __BuildControlPopUpMessage()
            __parser.AddParsedSubObject(popUp)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_backups_logging_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            __parser.AddParsedSubObject(head)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            __parser.AddParsedSubObject(form)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1953513329
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
