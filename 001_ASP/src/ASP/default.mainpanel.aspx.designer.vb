Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control435 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control435(ByVal __ctrl As Telerik.Web.UI.GridTableView)

        __ctrl.DataKeyNames = New String() {"PasswordListID", "PasswordList"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordListID", "PasswordList"}
        __ctrl.AllowFilteringByColumn = false
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        __ctrl.ShowHeadersWhenNoRecords = true
        Me.__BuildControl__control436(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control457 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control457(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = false

    End Sub

    '''<summary>
    '''__BuildControl__control459 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control459(ByVal __ctrl As Telerik.Web.UI.GridSelecting)

        __ctrl.AllowRowSelect = false

    End Sub

    '''<summary>
    '''__BuildControl__control460 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control460(ByVal __ctrl As Telerik.Web.UI.GridResizing)

        __ctrl.AllowResizeToFit = true
        __ctrl.AllowColumnResize = true
        __ctrl.AllowRowResize = false
        __ctrl.ResizeGridOnColumnResize = false
        __ctrl.ClipCellContentOnResize = false
        __ctrl.EnableRealTimeResize = false

    End Sub

    '''<summary>
    '''__BuildControl__control458 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control458(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = true
        __ctrl.ReorderColumnsOnClient = false
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = true
        Me.__BuildControl__control459(__ctrl.Selecting)
        Me.__BuildControl__control460(__ctrl.Resizing)

    End Sub

    '''<summary>
    '''__BuildControl__control462 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control462(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)

        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200

    End Sub

    '''<summary>
    '''__BuildControl__control461 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control461(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = true
        Me.__BuildControl__control462(__ctrl.CollapseAnimation)

    End Sub

    '''<summary>
    '''__BuildControlFavoritePasswordListsGrid builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFavoritePasswordListsGrid() As Global.Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid

        Me.FavoritePasswordListsGrid = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FavoritePasswordListsGrid"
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
        Me.__BuildControl__control435(__ctrl.MasterTableView)
        Me.__BuildControl__control457(__ctrl.GroupingSettings)
        Me.__BuildControl__control458(__ctrl.ClientSettings)
        Me.__BuildControl__control461(__ctrl.FilterMenu)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlFavoritePasswordListsPanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFavoritePasswordListsPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.FavoritePasswordListsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FavoritePasswordListsPanel"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim child As System.Web.UI.Control = Me.__BuildControlFavoritePasswordListsGrid

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlFavoritePasswordLists_Div builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFavoritePasswordLists_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.FavoritePasswordLists_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "FavoritePasswordLists_Div"
        __ctrl.Attributes("style") = "word-break: break-all;"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            <div class=""homePageTitle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim child As System.Web.UI.Control = Me.__BuildControlImage4

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Favorite Password Lists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim child_1 As System.Web.UI.Control = Me.__BuildControlFavoritePasswordListsPanel

        parser.AddParsedSubObject(child_1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control434 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control434(ByVal __ctrl As System.Web.UI.Control)

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim child As System.Web.UI.Control = Me.__BuildControlFavoritePasswordLists_Div

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControlFavoritePasswordListsDock builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFavoritePasswordListsDock() As Global.Telerik.Web.UI.RadDock

        Dim __ctrl As Global.Telerik.Web.UI.RadDock
        __ctrl = New Global.Telerik.Web.UI.RadDock

        Me.FavoritePasswordListsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control434)
        __ctrl.ID = "FavoritePasswordListsDock"
        __ctrl.Title = "Favorite Password Lists"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes("style") = "border: 0px;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control433 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control433(ByVal __ctrl As Global.System.Web.UI.ControlCollection)

        Dim zoneContent As Global.Telerik.Web.UI.RadDock = Me.__BuildControlFavoritePasswordListsDock
        __ctrl.Add(zoneContent)

    End Sub

    '''<summary>
    '''__BuildControlZone6 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone6() As Global.Telerik.Web.UI.RadDockZone

        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone
        __ctrl = New Global.Telerik.Web.UI.RadDockZone

        Me.Zone6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Zone6"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        __ctrl.Attributes("EnableAnimation") = "true"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.Attributes("style") = " z-index: 10 !important;"
        Me.__BuildControl__control433(__ctrl.Controls)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadDockColumn2 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockColumn2() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Me.RadDockColumn2 = __ctrl
        __ctrl.ID = "RadDockColumn2"
        __ctrl.Attributes("style") = "vertical-align: top;"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim child As System.Web.UI.Control = Me.__BuildControlZone2

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim child_1 As System.Web.UI.Control = Me.__BuildControlZone4

        parser.AddParsedSubObject(child_1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim child_2 As System.Web.UI.Control = Me.__BuildControlZone6

        parser.AddParsedSubObject(child_2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadDockLayout1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockLayout1() As Global.Telerik.Web.UI.RadDockLayout

        Dim __ctrl As Global.Telerik.Web.UI.RadDockLayout
        __ctrl = New Global.Telerik.Web.UI.RadDockLayout

        Me.RadDockLayout1 = __ctrl
        __ctrl.ID = "RadDockLayout1"
        __ctrl.Skin = "Metro"
        __ctrl.RenderingMode = Telerik.Web.UI.RenderMode.Native

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <table style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim child As System.Web.UI.Control = Me.__BuildControlRadDockColumn1

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim child_1 As System.Web.UI.Control = Me.__BuildControlRadDockColumn2

        parser.AddParsedSubObject(child_1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlImage3 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image3"
        __ctrl.ImageUrl = "~/images/black-reporting-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlStatisticsLabel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsLabel() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.StatisticsLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "StatisticsLabel"
        __ctrl.Text = "Password Statistics"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlChartPanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlChartPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.ChartPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ChartPanel"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Attributes("Scrolling") = "None"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                  <div class=""homePageTitle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div class=""HomePageHeader"" style=""height: 30px !important; padding-left: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim child As System.Web.UI.Control = Me.__BuildControlImage3

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;"))

        Dim child_1 As System.Web.UI.Control = Me.__BuildControlStatisticsLabel

        parser.AddParsedSubObject(child_1)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27432, 508, true))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlStatistics_Div builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatistics_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.Statistics_Div = __ctrl
        __ctrl.ID = "Statistics_Div"
        __ctrl.Attributes("style") = "width: 99%; float: left; z-index: 1 !important; overflow: visible !important;"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))

        Dim child As System.Web.UI.Control = Me.__BuildControlChartPanel

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlMainPanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        __ctrl.Attributes("style") = "overflow: auto;"

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27940, 307, true))

        Dim child As System.Web.UI.Control = Me.__BuildControlTitleLabel

        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim child_1 As System.Web.UI.Control = Me.__BuildControlScreenOptionsButton

        parser.AddParsedSubObject(child_1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                         "))

        Dim child_2 As System.Web.UI.Control = Me.__BuildControlFolderOptionsButton

        parser.AddParsedSubObject(child_2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Dim child_3 As System.Web.UI.Control = Me.__BuildControlGuideButton

        parser.AddParsedSubObject(child_3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div class=""line"" style=""width: 100%; margin-top: -5px; padding-bottom: 10px;""></div> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))

        Dim child_4 As System.Web.UI.Control = Me.__BuildControlRadDockLayout1

        parser.AddParsedSubObject(child_4)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             "))

        Dim child_5 As System.Web.UI.Control = Me.__BuildControlStatistics_Div

        parser.AddParsedSubObject(child_5)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadCodeBlock4 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock4() As Global.Telerik.Web.UI.RadCodeBlock

        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock

        Me.RadCodeBlock4 = __ctrl
        __ctrl.ID = "RadCodeBlock4"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock4))

        Return __ctrl

    End Function

    '''<summary>
    '''__RenderRadCodeBlock4 builder method.
    '''</summary>
    Private Sub __RenderRadCodeBlock4(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

        __w.Write(vbCrLf & "        <script type=""text/javascript"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            var UserID = '")

        __w.Write(Me.Session("UserID").Replace("\", "¿"))

        __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            var PasswordListID = '")

        __w.Write(Me.Session("PasswordListID"))

        __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            var WebCharts = '")

        __w.Write(Me.Session("WebCharts"))

        Me.WriteUTF8ResourceString(__w, 28247, 3444, true)

    End Sub

    '''<summary>
    '''__BuildControlgraphType builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlgraphType() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.graphType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "graphType"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlgraphStacked builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlgraphStacked() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.graphStacked = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "graphStacked"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlgraphStyle builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlgraphStyle() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.graphStyle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "graphStyle"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlTheValue builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTheValue() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.TheValue = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TheValue"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlObjectID builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlObjectID() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.ObjectID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ObjectID"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlObjectValue builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlObjectValue() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.ObjectValue = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ObjectValue"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordID builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordID() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PasswordID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordID"
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlGetValueButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGetValueButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GetValueButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GetValueButton"
        __ctrl.CausesValidation = false
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlOneTimeAccessButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOneTimeAccessButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.OneTimeAccessButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "OneTimeAccessButton"
        __ctrl.CausesValidation = false
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRefreshChartButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRefreshChartButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.RefreshChartButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RefreshChartButton"
        __ctrl.CausesValidation = false
        __ctrl.Attributes("style") = "display: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlhiddenPasswordField builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlhiddenPasswordField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hiddenPasswordField = __ctrl
        __ctrl.ID = "hiddenPasswordField"
        __ctrl.Attributes("type") = "hidden"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAddAuditLink builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddAuditLink() As Global.System.Web.UI.HtmlControls.HtmlAnchor

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlAnchor

        Me.AddAuditLink = __ctrl
        __ctrl.ID = "AddAuditLink"
        __ctrl.HRef = "#"
        AddHandler __ctrl.ServerClick, AddressOf Me.AddAuditEvent

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPopUpMessage builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        __ctrl.Attributes("class") = "popupmessage"

        Return __ctrl

    End Function

End Class
End Namespace
