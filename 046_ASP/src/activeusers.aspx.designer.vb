Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class admin_activeusers_aspx
        Inherits Global.admin_activeusers

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/activeusers.aspx"
            If Not admin_activeusers_aspx.__initialized Then
                admin_activeusers_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/activeusers.aspx"
                dependencies(1) = "~/admin/activeusers.aspx.vb"
                admin_activeusers_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                admin_activeusers_aspx.__initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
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
        Private Function __BuildControl__control4() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control4))
            Return __ctrl
        End Function

        Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __link As HtmlLink = Me.__BuildControl__control2()
            Dim __title As HtmlTitle
            Dim __literal As Literal
            Dim __codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__link)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            __title = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__title)
            __literal = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__literal)
            __codeBlock = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__codeBlock)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 907, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
            Dim __ctrl As New Global.System.Web.UI.Timer()
            Me.Timer1 = __ctrl
            __ctrl.ID = "Timer1"
            __ctrl.Interval = 11000
            __ctrl.Enabled = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadFilter1() As Telerik.Web.UI.RadFilter
            Dim __ctrl As New Telerik.Web.UI.RadFilter()
            Me.RadFilter1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadFilter1"
            __ctrl.FilterContainerID = "RadGrid1"
            __ctrl.Visible = False
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadGrid2"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(__first)
            Dim __second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
            __ctrl.Add(__second)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "Timer1"
            Me.__BuildControl__control7(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(__setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control5(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage6() As Image
            Dim __ctrl As New Image()
            Me.Image6 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image6"
            __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim __ctrl As New Image()
            Me.Image1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image1"
            __ctrl.ImageUrl = "~/images/black-clock-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            __ctrl.Width = New Unit(13, UnitType.Pixel)
            __ctrl.Height = New Unit(13, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltimerLabel1() As Label
            Dim __ctrl As New Label()
            Me.timerLabel1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "timerLabel1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("10"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div>No Active Users Found.</div>" & vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                             ")
            __ctrl.SetStaticString(1, vbCrLf & "                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control15
            Return __ctrl
        End Function

        Public Sub __DataBind__control15(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("UserID").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control15()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control14), Nothing)
            __ctrl.UniqueName = "UserID"
            __ctrl.DataField = "UserID"
            __ctrl.SortExpression = "UserID"
            __ctrl.HeaderText = "UserID"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Image
            Dim __ctrl As New Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "UserImage"
            __ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/useraccount.png"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; width: 12px; height: 12px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                 ")
            __ctrl.SetStaticString(1, vbCrLf & "                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control19
            Return __ctrl
        End Function

        Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UsersName").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("UsersName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Control)
            Dim __image As Image
            Dim __literal As DataBoundLiteralControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                 "))
            __image = Me.__BuildControl__control18()
            __parser.AddParsedSubObject(__image)
            __literal = Me.__BuildControl__control19()
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control17), Nothing)
            __ctrl.UniqueName = "UsersName"
            __ctrl.DataField = "UsersName"
            __ctrl.SortExpression = "UsersName"
            __ctrl.HeaderText = "User Name"
            __ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                             <a href=""mailto:")
            __ctrl.SetStaticString(1, ";"" onmouseover=""status=''; return true;"" class=""GridHyperlink"" >")
            __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control22
            Return __ctrl
        End Function

        Public Sub __DataBind__control22(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("EmailAddress").ToString()), CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("EmailAddress").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control22()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control21), Nothing)
            __ctrl.UniqueName = "EmailAddress"
            __ctrl.DataField = "EmailAddress"
            __ctrl.SortExpression = "EmailAddress"
            __ctrl.HeaderText = "Email Addess"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "LastActive"
            __ctrl.HeaderText = "Last Active"
            __ctrl.SortExpression = "LastActive"
            __ctrl.UniqueName = "LastActive"
            __ctrl.DataType = GetType(DateTime)
            __ctrl.FilterControlWidth = New Unit(100, UnitType.Pixel)
            __ctrl.AllowFiltering = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim __userIdColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control13()
            __ctrl.Add(__userIdColumn)
            Dim __userNameColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control16()
            __ctrl.Add(__userNameColumn)
            Dim __emailColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control20()
            __ctrl.Add(__emailColumn)
            Dim __lastActiveColumn As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control23()
            __ctrl.Add(__lastActiveColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NoRecordsTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            __ctrl.DataKeyNames = New String() {"UserID"}
            __ctrl.ClientDataKeyNames = New String() {"UserID"}
            Me.__BuildControl__control12(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = False
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control26(__ctrl.Selecting)
            Me.__BuildControl__control27(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 300
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control29(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim __ctrl As New Telerik.Web.UI.RadGrid()
            Me.RadGrid1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid1"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.EnableLinqExpressions = False
            __ctrl.PageSize = 10
            __ctrl.ShowStatusBar = True
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
            __ctrl.Width = New Unit(99, UnitType.Percentage)
            Me.__BuildControl__control10(__ctrl.MasterTableView)
            Me.__BuildControl__control24(__ctrl.GroupingSettings)
            Me.__BuildControl__control25(__ctrl.ClientSettings)
            Me.__BuildControl__control28(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlActiveUsers_Div() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.ActiveUsers_Div = __ctrl
            __ctrl.ID = "ActiveUsers_Div"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; width: 49%;")
            Dim __titleImage As Image
            Dim __clockImage As Image
            Dim __label As Label
            Dim __grid As Telerik.Web.UI.RadGrid
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                " & vbCrLf & "                <table border=""0"" cellpadding=""0"" cellspacing=""0"" style=""width: 100%;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                        <div class=""homePageTitle"" style=""float: left;"">"))
            __titleImage = Me.__BuildControlImage6()
            __parser.AddParsedSubObject(__titleImage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            &nbsp;&nbsp;Active Users&nbsp;" & vbCrLf & "                            </div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 120px; text-align: right; padding-right: 10px;"">" & vbCrLf & "                        "))
            __clockImage = Me.__BuildControlImage1()
            __parser.AddParsedSubObject(__clockImage)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;Refreshing in "))
            __label = Me.__BuildControltimerLabel1()
            __parser.AddParsedSubObject(__label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & vbCrLf & "                "))
            __grid = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(__grid)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage7() As Image
            Dim __ctrl As New Image()
            Me.Image7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image7"
            __ctrl.ImageUrl = "~/images/black-auditing-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim __ctrl As New Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            __ctrl.ImageUrl = "~/images/black-clock-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            __ctrl.Width = New Unit(13, UnitType.Pixel)
            __ctrl.Height = New Unit(13, UnitType.Pixel)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltimerLabel2() As Label
            Dim __ctrl As New Label()
            Me.timerLabel2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "timerLabel2"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("10"))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div>You do not have the required permissions to view Auditing data.</div>" & vbCrLf & "                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()
            __ctrl.DataField = "AuditDate"
            __ctrl.HeaderText = "Date"
            __ctrl.SortExpression = "AuditDate"
            __ctrl.UniqueName = "AuditDate"
            __ctrl.DataType = GetType(DateTime)
            __ctrl.ItemStyle.Width = New Unit(175, UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New Unit(175, UnitType.Pixel)
            __ctrl.FilterControlWidth = New Unit(140, UnitType.Pixel)
            __ctrl.AutoPostBackOnFilter = True
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control36
            Return __ctrl
        End Function

        Public Sub __DataBind__control36(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("FirstName").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control36()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control35), Nothing)
            __ctrl.DataField = "FirstName"
            __ctrl.UniqueName = "FirstName"
            __ctrl.SortExpression = "FirstName"
            __ctrl.HeaderText = "First Name"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control37(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control40
            Return __ctrl
        End Function

        Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Surname").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control40()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control39), Nothing)
            __ctrl.DataField = "Surname"
            __ctrl.UniqueName = "Surname"
            __ctrl.SortExpression = "Surname"
            __ctrl.HeaderText = "Surname"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control41(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control44
            Return __ctrl
        End Function

        Public Sub __DataBind__control44(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("IPAddress").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control44()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control43), Nothing)
            __ctrl.DataField = "IPAddress"
            __ctrl.UniqueName = "IPAddress"
            __ctrl.SortExpression = "IPAddress"
            __ctrl.HeaderText = "IP Address"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control45(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As DataBoundLiteralControl
            Dim __ctrl As New DataBoundLiteralControl(1, 1)
            __ctrl.TemplateControl = Me
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control48
            Return __ctrl
        End Function

        Public Sub __DataBind__control48(ByVal sender As Object, ByVal e As EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Activity").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control47(ByVal __ctrl As Control)
            Dim __literal As DataBoundLiteralControl = Me.__BuildControl__control48()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control49(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control47), Nothing)
            __ctrl.DataField = "Activity"
            __ctrl.UniqueName = "Activity"
            __ctrl.SortExpression = "Activity"
            __ctrl.HeaderText = "Activity"
            __ctrl.DataType = GetType(String)
            __ctrl.AutoPostBackOnFilter = True
            Me.__BuildControl__control49(__ctrl.ItemStyle)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim __dateColumn As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control33()
            __ctrl.Add(__dateColumn)
            Dim __firstNameColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control34()
            __ctrl.Add(__firstNameColumn)
            Dim __surnameColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control38()
            __ctrl.Add(__surnameColumn)
            Dim __ipAddressColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control42()
            __ctrl.Add(__ipAddressColumn)
            Dim __activityColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control46()
            __ctrl.Add(__activityColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NoRecordsTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control31))
            __ctrl.DataKeyNames = New String() {"AuditDate"}
            __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
            Me.__BuildControl__control32(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control53(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control51(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            Me.__BuildControl__control52(__ctrl.Selecting)
            Me.__BuildControl__control53(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control55(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control54(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            Me.__BuildControl__control55(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid2() As Telerik.Web.UI.RadGrid
            Dim __ctrl As New Telerik.Web.UI.RadGrid()
            Me.RadGrid2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadGrid2"
            __ctrl.AllowPaging = True
            __ctrl.AllowSorting = True
            __ctrl.ShowStatusBar = True
            __ctrl.Skin = "Metro"
            __ctrl.AutoGenerateColumns = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            __ctrl.PageSize = 10
            __ctrl.EnableLinqExpressions = False
            __ctrl.AllowFilteringByColumn = False
            Me.__BuildControl__control30(__ctrl.MasterTableView)
            Me.__BuildControl__control50(__ctrl.GroupingSettings)
            Me.__BuildControl__control51(__ctrl.ClientSettings)
            Me.__BuildControl__control54(__ctrl.FilterMenu)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentAuditEvents_Div() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.RecentAuditEvents_Div = __ctrl
            __ctrl.ID = "RecentAuditEvents_Div"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%; float: right;")
            Dim __titleImage As Image
            Dim __clockImage As Image
            Dim __label As Label
            Dim __grid As Telerik.Web.UI.RadGrid
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "                <table border=""0"" cellpadding=""0"" cellspacing=""0"" style=""width: 100%;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                         <div class=""homePageTitle"" style=""float: left;"">"))
            __titleImage = Me.__BuildControlImage7()
            __parser.AddParsedSubObject(__titleImage)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                &nbsp;&nbsp;Recent Audit Events" & vbCrLf & "                </div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 120px; text-align: right; padding-right: 5px;"">" & vbCrLf & "                         "))
            __clockImage = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__clockImage)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;Refreshing in "))
            __label = Me.__BuildControltimerLabel2()
            __parser.AddParsedSubObject(__label)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & vbCrLf & "                <!-- Beginning of Recent Activity Grid -->" & vbCrLf & "                "))
            __grid = Me.__BuildControlRadGrid2()
            __parser.AddParsedSubObject(__grid)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <!-- End of Recent Activity Grid -->" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim __activeUsersDiv As HtmlGenericControl
            Dim __auditEventsDiv As HtmlGenericControl
            Dim __parser As IParserAccessor
            __ctrl.Width = New Unit(100, UnitType.Percentage)
            __ctrl.Height = New Unit(100, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow: hidden auto;")
            __parser = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: hidden auto;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "            "))
            __activeUsersDiv = Me.__BuildControlActiveUsers_Div()
            __parser.AddParsedSubObject(__activeUsersDiv)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            __auditEventsDiv = Me.__BuildControlRecentAuditEvents_Div()
            __parser.AddParsedSubObject(__auditEventsDiv)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlouterPageContainer() As HtmlGenericControl
            Dim __ctrl As New HtmlGenericControl("div")
            Me.outerPageContainer = __ctrl
            __ctrl.ID = "outerPageContainer"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
            Dim __panel As Telerik.Web.UI.RadAjaxPanel
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __panel = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(__panel)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __timer As Global.System.Web.UI.Timer
            Dim __scriptManager As Telerik.Web.UI.RadScriptManager
            Dim __filter As Telerik.Web.UI.RadFilter
            Dim __ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim __container As HtmlGenericControl
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   "))
            __timer = Me.__BuildControlTimer1()
            __parser.AddParsedSubObject(__timer)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __scriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__scriptManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __filter = Me.__BuildControlRadFilter1()
            __parser.AddParsedSubObject(__filter)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            __ajaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ajaxManager)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __container = Me.__BuildControlouterPageContainer()
            __parser.AddParsedSubObject(__container)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_activeusers_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __head As HtmlHead
            Dim __form As HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            __head = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__head)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            __form = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__form)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(admin_activeusers_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(admin_activeusers_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -2133703093
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
