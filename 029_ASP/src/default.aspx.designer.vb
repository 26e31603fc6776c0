Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Globalization
Imports System.Collections.Specialized

Namespace ASP

    Public Class admin_hostsoperatingsystems_default_aspx
        Inherits Global.admin_hostsoperatingsystems_default

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/hostsoperatingsystems/default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String = New String(1) {}
                dependencies(0) = "~/admin/hostsoperatingsystems/default.aspx"
                dependencies(1) = "~/admin/hostsoperatingsystems/default.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control5))
            Return __ctrl
        End Function

        Private Sub __Render__control5(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 1882, False))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim stylesheetLink As HtmlLink = Me.__BuildControl__control2()
            Dim menuLink As HtmlLink
            Dim pageTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim styleBlock As Telerik.Web.UI.RadCodeBlock
            Dim scriptBlock As Telerik.Web.UI.RadCodeBlock
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(stylesheetLink)
            menuLink = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(menuLink)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
            pageTitle = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(pageTitle)
            headLiteral = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(headLiteral)
            styleBlock = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(styleBlock)
            scriptBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(scriptBlock)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxClientEvents)
            __ctrl.OnRequestStart = "onRequestStart"
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
            __ctrl.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadGrid1"
            Me.__BuildControl__control9(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "ExportButton"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim gridSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
            __ctrl.Add(gridSetting)
            Dim exportSetting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
            __ctrl.Add(exportSetting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control6(__ctrl.ClientEvents)
            Me.__BuildControl__control7(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As Image = New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-hosts-os-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Label
            Dim __ctrl As Label = New Label()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label1"
            __ctrl.Visible = False
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control16
            Return __ctrl
        End Function

        Public Sub __DataBinding__control16(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            If Me.Page.GetDataItem() IsNot Nothing Then
                target.Text = Convert.ToString(Me.Eval("HostTypeID"), CultureInfo.CurrentCulture)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "             " & vbCrLf & "                                     <div style=""padding-left: 83px; padding-bottom: 5px;"">" & vbCrLf & "                                         ")
            __ctrl.SetStaticString(1, " " & vbCrLf & "                                         <br />" & vbCrLf & "                                    </div>" & vbCrLf & vbCrLf & "                              ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control19
            Return __ctrl
        End Function

        Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "OperatingSystem")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Control)
            Dim osLiteral As DataBoundLiteralControl = Me.__BuildControl__control19()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(osLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Repeater
            Dim __ctrl As Repeater = New Repeater()
            __ctrl.TemplateControl = Me
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control18))
            __ctrl.ID = "Repeater1"
            __ctrl.DataSourceID = "SqlDataSource2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim hostTypeLabel As Label
            Dim osRepeater As Repeater
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->" & vbCrLf & "                            "))
            hostTypeLabel = Me.__BuildControl__control16()
            __parser.AddParsedSubObject(hostTypeLabel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "                            "))
            osRepeater = Me.__BuildControl__control17()
            __parser.AddParsedSubObject(osRepeater)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        End Sub

        <DebuggerNonUserCode()>
        Public Function __ExtractValues__control15(ByVal __container As Control) As IOrderedDictionary
            Dim hostTypeLabel As Label = CType(__container.FindControl("Label1"), Label)
            Dim values As OrderedDictionary = New OrderedDictionary()
            If hostTypeLabel IsNot Nothing Then
                values("HostTypeID") = hostTypeLabel.Text
            End If
            Return values
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control23
            Return __ctrl
        End Function

        Public Sub __DataBind__control23(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("HostTypeID"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Control)
            Dim idLiteral As DataBoundLiteralControl = Me.__BuildControl__control23()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(idLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control22), Nothing)
            __ctrl.DataField = "HostTypeID"
            __ctrl.UniqueName = "HostTypeID"
            __ctrl.SortExpression = "HostTypeID"
            __ctrl.HeaderText = "HostTypeID"
            __ctrl.DataType = GetType(Short)
            __ctrl.Visible = False
            Me.__BuildControl__control24(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.FocusedCssClass = "BaseColor"
            __ctrl.Text = "Delete"
            __ctrl.ImageUrl = "~/images/black-delete-16.png"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim deleteItem As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control31()
            __ctrl.Add(deleteItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As Telerik.Web.UI.RadMenuItem
            Dim __ctrl As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.GroupSettings.OffsetY = 2
            __ctrl.GroupSettings.OffsetX = 1
            __ctrl.PostBack = False
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
            __ctrl.ImageUrl = "~/images/action3.png"
            __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
            __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
            Me.__BuildControl__control30(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim actionsItem As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control29()
            __ctrl.Add(actionsItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.RadMenu
            Dim __ctrl As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadMenu1"
            __ctrl.Skin = "Metro"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            __ctrl.OnClientItemClicking = "onGridMenuClicked1"
            __ctrl.BorderColor = System.Drawing.Color.Transparent
            __ctrl.BackColor = System.Drawing.Color.Transparent
            __ctrl.ForeColor = System.Drawing.Color.Transparent
            __ctrl.ClickToOpen = True
            __ctrl.ExpandAnimation.Duration = 1
            __ctrl.CollapseAnimation.Duration = 1
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("Value", "RootMenu")
            Me.__BuildControl__control28(__ctrl.Items)
            AddHandler __ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Control)
            Dim actionsMenu As Telerik.Web.UI.RadMenu
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            actionsMenu = Me.__BuildControl__control27()
            __parser.AddParsedSubObject(actionsMenu)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control26), Nothing)
            __ctrl.UniqueName = "ActionsColumn"
            __ctrl.HeaderText = "Actions"
            __ctrl.AllowFiltering = False
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.HeaderStyle.Width = New Unit(60, UnitType.Pixel)
            __ctrl.ItemStyle.Width = New Unit(60, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As DataBoundLiteralControl
            Dim __ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control34
            Return __ctrl
        End Function

        Public Sub __DataBind__control34(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "HostType").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("HostType").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control33(ByVal __ctrl As Control)
            Dim hostTypeLiteral As DataBoundLiteralControl = Me.__BuildControl__control34()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(hostTypeLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control33), Nothing)
            __ctrl.UniqueName = "HostType"
            __ctrl.DataField = "HostType"
            __ctrl.SortExpression = "HostType"
            __ctrl.HeaderText = "Host Type"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim idColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control21()
            __ctrl.Add(idColumn)
            Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control25()
            __ctrl.Add(actionsColumn)
            Dim hostTypeColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control32()
            __ctrl.Add(hostTypeColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.GridRelationFields
            Dim __ctrl As Telerik.Web.UI.GridRelationFields = New Telerik.Web.UI.GridRelationFields()
            __ctrl.DetailKeyField = "HostTypeID"
            __ctrl.MasterKeyField = "HostTypeID"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As Telerik.Web.UI.GridTableViewRelation)
            Dim relationFields As Telerik.Web.UI.GridRelationFields = Me.__BuildControl__control37()
            __ctrl.Add(relationFields)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.GridNestedViewSettings)
            __ctrl.DataSourceID = "SqlDataSource2"
            Me.__BuildControl__control36(__ctrl.ParentTableRelation)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NestedViewTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control15), New ExtractTemplateValuesMethod(AddressOf Me.__ExtractValues__control15))
            Dim keyNames() As String = New String(1) {}
            keyNames(0) = "HostTypeID"
            keyNames(1) = "Inbuilt"
            __ctrl.DataKeyNames = keyNames
            keyNames = New String(1) {}
            keyNames(0) = "HostTypeID"
            keyNames(1) = "Inbuilt"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
            __ctrl.HierarchyLoadMode = Telerik.Web.UI.GridChildLoadMode.ServerBind
            Me.__BuildControl__control20(__ctrl.Columns)
            Me.__BuildControl__control35(__ctrl.NestedViewSettings)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control40(__ctrl.Selecting)
            Me.__BuildControl__control41(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control43(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim __ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 10
            __ctrl.ShowStatusBar = True
            __ctrl.EnableLinqExpressions = False
            Me.__BuildControl__control14(__ctrl.MasterTableView)
            Me.__BuildControl__control38(__ctrl.GroupingSettings)
            Me.__BuildControl__control39(__ctrl.ClientSettings)
            Me.__BuildControl__control42(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Parameter
            Dim __ctrl As Parameter = New Parameter()
            __ctrl.Name = "HostTypeID"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(ByVal __ctrl As ParameterCollection)
            Dim hostTypeParameter As Parameter = Me.__BuildControl__control45()
            __ctrl.Add(hostTypeParameter)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSqlDataSource2() As SqlDataSource
            Dim __ctrl As SqlDataSource = New SqlDataSource()
            Me.SqlDataSource2 = __ctrl
            __ctrl.ID = "SqlDataSource2"
            __ctrl.ProviderName = "System.Data.SqlClient"
            __ctrl.SelectCommand = "SELECT OperatingSystems.HostTypeID, OperatingSystems.OperatingSystem FROM [OperatingSystems] INNER JOIN [HostTypes] ON HostTypes.HostTypeID = OperatingSystems.HostTypeID WHERE OperatingSystems.HostTypeID=@HostTypeID ORDER BY OperatingSystems.OperatingSystem"
            Me.__BuildControl__control44(__ctrl.SelectParameters)
            __ctrl.ConnectionString = Convert.ToString(System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("PasswordstateConnectionString"), CultureInfo.CurrentCulture)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAddButton1() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.AddButton1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AddButton1"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Add Host Type"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlViewOSButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.ViewOSButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ViewOSButton"
            __ctrl.CssClass = "stLink"
            __ctrl.CausesValidation = False
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("View Operating Systems"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Grid Layout Actions..."
            __ctrl.Font.Italic = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Save Grid Layout"
            __ctrl.Value = "Save"
            __ctrl.ImageUrl = "/images/black-save-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 10 Records"
            __ctrl.Value = "10"
            __ctrl.ImageUrl = "/images/black-bars-10-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 20 Records"
            __ctrl.Value = "20"
            __ctrl.ImageUrl = "/images/black-bars-20-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 30 Records"
            __ctrl.Value = "30"
            __ctrl.ImageUrl = "/images/black-bars-30-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 40 Records"
            __ctrl.Value = "40"
            __ctrl.ImageUrl = "/images/black-bars-40-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to 50 Records"
            __ctrl.Value = "50"
            __ctrl.ImageUrl = "/images/black-bars-50-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Reset to All Records"
            __ctrl.Value = "0"
            __ctrl.ImageUrl = "/images/black-bars-all-16.png"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control46(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim headerItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control47()
            __ctrl.Add(headerItem)
            Dim saveItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control48()
            __ctrl.Add(saveItem)
            Dim reset10Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control49()
            __ctrl.Add(reset10Item)
            Dim reset20Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control50()
            __ctrl.Add(reset20Item)
            Dim reset30Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control51()
            __ctrl.Add(reset30Item)
            Dim reset40Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control52()
            __ctrl.Add(reset40Item)
            Dim reset50Item As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control53()
            __ctrl.Add(reset50Item)
            Dim resetAllItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control54()
            __ctrl.Add(resetAllItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActionsComboBox1() As Telerik.Web.UI.RadComboBox
            Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            Me.GridActionsComboBox1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GridActionsComboBox1"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Unit(160, UnitType.Pixel)
            __ctrl.AutoPostBack = True
            __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
            Me.__BuildControl__control46(__ctrl.Items)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridActions() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.GridActions = __ctrl
            __ctrl.ID = "GridActions"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
            Dim actionsComboBox As Telerik.Web.UI.RadComboBox
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            actionsComboBox = Me.__BuildControlGridActionsComboBox1()
            __parser.AddParsedSubObject(actionsComboBox)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim grid As Telerik.Web.UI.RadGrid
            Dim dataSource As SqlDataSource
            Dim addButton As LinkButton
            Dim viewButton As LinkButton
            Dim gridActionsDiv As HtmlGenericControl
            Dim __parser As IParserAccessor
            __ctrl.Width = New Unit(100, UnitType.Percentage)
            __ctrl.Height = New Unit(100, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            __parser = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "     <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(titleImage)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2671, 521, True))
            grid = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(grid)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                  "))
            dataSource = Me.__BuildControlSqlDataSource2()
            __parser.AddParsedSubObject(dataSource)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                     <div style=""margin-top: 8px;"">" & vbCrLf & "                        "))
            addButton = Me.__BuildControlAddButton1()
            __parser.AddParsedSubObject(addButton)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                        "))
            viewButton = Me.__BuildControlViewOSButton()
            __parser.AddParsedSubObject(viewButton)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                        "))
            gridActionsDiv = Me.__BuildControlGridActions()
            __parser.AddParsedSubObject(gridActionsDiv)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                   </div>" & vbCrLf & "             </td>" & vbCrLf & "         </tr>" & vbCrLf & "     </table>" & vbCrLf & "    </div>" & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.PopUpMessage = __ctrl
            __ctrl.ID = "PopUpMessage"
            DirectCast(__ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim mainAjaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim popUp As HtmlGenericControl
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(ajaxManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            mainAjaxPanel = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(mainAjaxPanel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            popUp = Me.__BuildControlPopUpMessage()
            __parser.AddParsedSubObject(popUp)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_hostsoperatingsystems_default_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(head)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            __parser.AddParsedSubObject(form)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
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
            Return -138585778
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
