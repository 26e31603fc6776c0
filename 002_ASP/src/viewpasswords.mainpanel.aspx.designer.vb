Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''Control __BuildControl__control474.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control474(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = True

        __ctrl.ReorderColumnsOnClient = False

        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder

        __ctrl.EnableRowHoverStyle = True

        Me.__BuildControl__control475(__ctrl.Selecting)

        Me.__BuildControl__control476(__ctrl.Resizing)

    End Sub

    '''<summary>
    '''Control RadGrid2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadGrid2() As Global.Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid

        __ctrl = New Global.Telerik.Web.UI.RadGrid

        Me.RadGrid2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadGrid2"

        __ctrl.AllowPaging = True

        __ctrl.AllowSorting = True

        __ctrl.Skin = "Metro"

        __ctrl.AutoGenerateColumns = False

        __ctrl.PageSize = 10

        __ctrl.EnableLinqExpressions = False

        __ctrl.ShowStatusBar = True
        Me.__BuildControl__control463(__ctrl.MasterTableView)

        Me.__BuildControl__control473(__ctrl.GroupingSettings)

        Me.__BuildControl__control474(__ctrl.ClientSettings)

        Return __ctrl

    End Function

    '''<summary>
    '''Control RefreshAuditingButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRefreshAuditingButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.RefreshAuditingButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RefreshAuditingButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        __ctrl.OnClientClick = "RefreshGrid();"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Refresh Grid"))

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control478.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control478() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Grid Layout Actions..."

        __ctrl.Font.Italic = True

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control479.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control479() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Save Grid Layout"

        __ctrl.Value = "Save"

        __ctrl.ImageUrl = "/images/black-save-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control480.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control480() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to 10 Records"

        __ctrl.Value = "10"

        __ctrl.ImageUrl = "/images/black-bars-10-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control481.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control481() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to 20 Records"

        __ctrl.Value = "20"

        __ctrl.ImageUrl = "/images/black-bars-20-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control482.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control482() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to 30 Records"

        __ctrl.Value = "30"

        __ctrl.ImageUrl = "/images/black-bars-30-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control483.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control483() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to 40 Records"

        __ctrl.Value = "40"

        __ctrl.ImageUrl = "/images/black-bars-40-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control484.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control484() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to 50 Records"

        __ctrl.Value = "50"

        __ctrl.ImageUrl = "/images/black-bars-50-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control485.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control485() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Reset to All Records"

        __ctrl.Value = "0"

        __ctrl.ImageUrl = "/images/black-bars-all-16.png"

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control477.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control477(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control478()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl2 = Me.__BuildControl__control479()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl3 = Me.__BuildControl__control480()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl4 = Me.__BuildControl__control481()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl5 = Me.__BuildControl__control482()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl6 = Me.__BuildControl__control483()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl7 = Me.__BuildControl__control484()

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl8 = Me.__BuildControl__control485()

        __ctrl.Add(__ctrl8)

    End Sub

    '''<summary>
    '''Control GridActionsComboBox3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActionsComboBox3() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.GridActionsComboBox3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GridActionsComboBox3"

        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"

        __ctrl.AutoPostBack = True

        Me.__BuildControl__control477(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''Control GridActions3.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGridActions3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GridActions3 = __ctrl

        __ctrl.ID = "GridActions3"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __parsedControl As Global.System.Web.UI.WebControls.LinkButton

        __parsedControl = Me.__BuildControlRefreshAuditingButton()

        __parser.AddParsedSubObject(__parsedControl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __parsedControl1 As Global.Telerik.Web.UI.RadComboBox

        __parsedControl1 = Me.__BuildControlGridActionsComboBox3()

        __parser.AddParsedSubObject(__parsedControl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return __ctrl

    End Function

    '''<summary>
    '''Control RecentActivityPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentActivityPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.RecentActivityPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RecentActivityPanel"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div class=""title"" style=""padding-top: 25px;"">"))

        Dim __parsedControl As Global.System.Web.UI.WebControls.Image

        __parsedControl = Me.__BuildControlRecentyActivityImage()

        __parser.AddParsedSubObject(__parsedControl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;Recent Activity&nbsp;"))

        Dim __parsedControl1 As Global.System.Web.UI.WebControls.LinkButton

        __parsedControl1 = Me.__BuildControlClearFilterButton()

        __parser.AddParsedSubObject(__parsedControl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Dim __parsedControl2 As Global.Telerik.Web.UI.RadGrid

        __parsedControl2 = Me.__BuildControlRadGrid2()

        __parser.AddParsedSubObject(__parsedControl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""margin-top: 8px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           "))

        Dim __parsedControl3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __parsedControl3 = Me.__BuildControlGridActions3()

        __parser.AddParsedSubObject(__parsedControl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl

    End Function

    '''<summary>
    '''Control ChartPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlChartPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.ChartPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ChartPanel"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Scrolling", "None")
        __ctrl.EnableViewState = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(28013, 1289, True))
        Return __ctrl

    End Function

    '''<summary>
    '''Control MainPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MainPanel"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)

        __ctrl.CssClass = "mainPanel"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29302, 333, True))
        Dim __parsedControl As Global.Telerik.Web.UI.RadTextBox

        __parsedControl = Me.__BuildControlRadComboBox1()

        __parser.AddParsedSubObject(__parsedControl)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl2 As Global.System.Web.UI.WebControls.Image

        __parsedControl2 = Me.__BuildControlLoadingAnimation()

        __parser.AddParsedSubObject(__parsedControl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl3 As Global.System.Web.UI.WebControls.ImageButton

        __parsedControl3 = Me.__BuildControlSearchButton()

        __parser.AddParsedSubObject(__parsedControl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl4 As Global.System.Web.UI.WebControls.ImageButton

        __parsedControl4 = Me.__BuildControlEraseButton()

        __parser.AddParsedSubObject(__parsedControl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""display: inline; vertical-align: middle;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            &nbsp;"))

        Dim __parsedControl5 As Global.System.Web.UI.WebControls.ImageButton

        __parsedControl5 = Me.__BuildControlImg1()

        __parser.AddParsedSubObject(__parsedControl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl6 As Global.System.Web.UI.WebControls.LinkButton

        __parsedControl6 = Me.__BuildControlLinkButton2()

        __parser.AddParsedSubObject(__parsedControl6)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- Beginning of Passwords Grid -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl7 As Global.Telerik.Web.UI.RadCodeBlock

        __parsedControl7 = Me.__BuildControlRadCodeBlock2()

        __parser.AddParsedSubObject(__parsedControl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl8 As Global.Telerik.Web.UI.RadAjaxPanel

        __parsedControl8 = Me.__BuildControlActionsToolbarPanel2()

        __parser.AddParsedSubObject(__parsedControl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl9 As Global.Telerik.Web.UI.RadAjaxPanel

        __parsedControl9 = Me.__BuildControlPasswordsPanel()

        __parser.AddParsedSubObject(__parsedControl9)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl10 As Global.Telerik.Web.UI.RadAjaxPanel

        __parsedControl10 = Me.__BuildControlActionsToolbarPanel()

        __parser.AddParsedSubObject(__parsedControl10)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- End of Passwords Grid -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- Beginning of Recent Activity Grid -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Dim __parsedControl11 As Global.Telerik.Web.UI.RadAjaxPanel

        __parsedControl11 = Me.__BuildControlRecentActivityPanel()

        __parser.AddParsedSubObject(__parsedControl11)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29635, 578, True))
        Dim __parsedControl12 As Global.Telerik.Web.UI.RadAjaxPanel

        __parsedControl12 = Me.__BuildControlChartPanel()

        __parser.AddParsedSubObject(__parsedControl12)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Chart Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''Control RadCodeBlock4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock4() As Global.Telerik.Web.UI.RadCodeBlock

        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock

        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock

        Me.RadCodeBlock4 = __ctrl

        __ctrl.ID = "RadCodeBlock4"

        __ctrl.SetRenderMethodDelegate(AddressOf Me.__RenderRadCodeBlock4)

        Return __ctrl

    End Function

    '''<summary>
    '''RenderControl RadCodeBlock4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __RenderRadCodeBlock4(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)

        __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <script>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    function createCharts() {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        var UserID = '")

        __w.Write(Session("UserID").Replace("\", "¿"))

        __w.Write("';" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        var WebCharts = '")

        __w.Write(Session("WebCharts"))

        Me.WriteUTF8ResourceString(__w, 30213, 4550, True)
    End Sub

    '''<summary>
    '''Control UserName_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUserName_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.UserName_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "UserName_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control Description_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDescription_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.Description_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Description_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField1_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField1_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField1_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField2_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField2_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField2_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField3_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField3_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField3_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField3_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField4_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField4_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField4_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField4_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField5_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField5_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField5_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField5_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField6_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField6_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField6_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField7_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField7_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField7_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField7_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField8_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField8_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField8_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField8_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField9_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField9_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField9_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField9_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField10_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField10_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.GenericField10_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField10_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control AccountType_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAccountType_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.AccountType_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountType_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control URL_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURL_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.URL_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URL_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control Password_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPassword_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.Password_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Password_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control PasswordStrength_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordStrength_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.PasswordStrength_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordStrength_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control ExpiryDate_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExpiryDate_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.ExpiryDate_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ExpiryDate_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control Notes_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNotes_Visible() As Global.System.Web.UI.WebControls.CheckBox

        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBox

        __ctrl = New Global.System.Web.UI.WebControls.CheckBox

        Me.Notes_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Notes_Visible"

        __ctrl.Visible = False

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField1_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField1_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField1_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField1_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField1"

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField2_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField2_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField2_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField2_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField2"

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField3_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField3_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField3_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField3_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField3"

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField4_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField4_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField4_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField4_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField4"

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField5_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField5_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField5_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField5_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField5"

        Return __ctrl

    End Function

    '''<summary>
    '''Control GenericField6_Label.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenericField6_Label() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.GenericField6_Label = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenericField6_Label"

        __ctrl.Visible = False

        __ctrl.Text = "GenericField6"

        Return __ctrl

    End Function

End Class
End Namespace
