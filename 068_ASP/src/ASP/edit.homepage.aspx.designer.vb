Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    '''<summary>
    '''__BuildControlRadPageView2 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control RadPageView2. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView2() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView2 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadPageView2"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8171, 1132, True))

        Dim tmp1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlP_ShowHeader

        __parser.AddParsedSubObject(tmp1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9303, 647, True))

        Dim tmp2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlP_ShowFilters

        __parser.AddParsedSubObject(tmp2)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9950, 549, True))

        Dim tmp3 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlRA_ShowHeader

        __parser.AddParsedSubObject(tmp3)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10499, 627, True))

        Dim tmp4 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlRA_Visible

        __parser.AddParsedSubObject(tmp4)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11126, 623, True))

        Dim tmp5 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPagerStyle

        __parser.AddParsedSubObject(tmp5)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11749, 602, True))

        Dim tmp6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCharts_Visible

        __parser.AddParsedSubObject(tmp6)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12351, 564, True))

        Dim tmp7 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlSortPasswordListGrids

        __parser.AddParsedSubObject(tmp7)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12915, 596, True))

        Dim tmp8 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPieChartTheme

        __parser.AddParsedSubObject(tmp8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDockSettings builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control DockSettings. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDockSettings() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.DockSettings = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DockSettings"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(296.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.MaxLength = 200

        __ctrl.CausesValidation = False

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDashboardLayoutIcon builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control DashboardLayoutIcon. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDashboardLayoutIcon() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        Me.DashboardLayoutIcon = __ctrl

        __ctrl.ID = "DashboardLayoutIcon"

        __ctrl.Src = "/images/black-dashboard-layout-16.png"

        __ctrl.Alt = ""

        __ctrl.Attributes("style") = "width: 16px; height: 16px; border-style: none;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDashboardLayoutButton builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control DashboardLayoutButton. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDashboardLayoutButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.DashboardLayoutButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DashboardLayoutButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        __ctrl.ToolTip = "Click to organise Zones and Panels"

        __ctrl.OnClientClick = "OpenDashboardLayout(); return false;"

        __ctrl.Attributes("onmouseover") = "$('#DashboardLayoutIcon').attr('src', '/images/white-dashboard-layout-16.png');"

        __ctrl.Attributes("onmouseout") = "$('#DashboardLayoutIcon').attr('src', '/images/black-dashboard-layout-16.png');"

        __ctrl.Attributes("style") = "padding: 3px 3px 0px 3px !important;"

        Dim tmp9 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlDashboardLayoutIcon

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(tmp9)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control184. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control185. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "True"

        __ctrl.Value = "True"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control186. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "False"

        __ctrl.Value = "False"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control183 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control183. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control183(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim tmp10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184

        __ctrl.Add(tmp10)

        Dim tmp11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185

        __ctrl.Add(tmp11)

        Dim tmp12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186

        __ctrl.Add(tmp12)

    End Sub

    '''<summary>
    '''__BuildControlStatistics_Visible builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control Statistics_Visible. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatistics_Visible() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.Statistics_Visible = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Statistics_Visible"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Call Me.__BuildControl__control183(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control188. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control189 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control189. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Area"

        __ctrl.Value = "area"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control190. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Line"

        __ctrl.Value = "line"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control191 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control191. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bar"

        __ctrl.Value = "column"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control187 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control187. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim tmp13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188

        __ctrl.Add(tmp13)

        Dim tmp14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189

        __ctrl.Add(tmp14)

        Dim tmp15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190

        __ctrl.Add(tmp15)

        Dim tmp16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191

        __ctrl.Add(tmp16)

    End Sub

    '''<summary>
    '''__BuildControlStatisticsGraphType builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control StatisticsGraphType. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphType() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.StatisticsGraphType = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "StatisticsGraphType"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Call Me.__BuildControl__control187(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control193. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control194. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "True"

        __ctrl.Value = "True"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control195. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "False"

        __ctrl.Value = "False"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control192. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim tmp17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193

        __ctrl.Add(tmp17)

        Dim tmp18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194

        __ctrl.Add(tmp18)

        Dim tmp19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control195

        __ctrl.Add(tmp19)

    End Sub

    '''<summary>
    '''__BuildControlStatisticsGraphStacked builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control StatisticsGraphStacked. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphStacked() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.StatisticsGraphStacked = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "StatisticsGraphStacked"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Call Me.__BuildControl__control192(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control197. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Ignore"

        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control198 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control198. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Default"

        __ctrl.Value = "default"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control199 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control199. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Blue Opal"

        __ctrl.Value = "blueopal"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control200 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control200. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Bootstrap"

        __ctrl.Value = "bootstrap"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control201 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control201. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Silver"

        __ctrl.Value = "silver"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control202 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control202. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Uniform"

        __ctrl.Value = "uniform"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control203. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Metro"

        __ctrl.Value = "metro"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control204 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control204. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Black"

        __ctrl.Value = "black"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control205 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control205. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Metro Black"

        __ctrl.Value = "metroblack"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control206 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control206. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control206() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "High Contrast"

        __ctrl.Value = "highcontrast"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control207. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control207() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Moonlight"

        __ctrl.Value = "moonlight"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control208. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control208() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Flat"

        __ctrl.Value = "flat"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control196. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control196(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim tmp20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control197

        __ctrl.Add(tmp20)

        Dim tmp21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control198

        __ctrl.Add(tmp21)

        Dim tmp22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control199

        __ctrl.Add(tmp22)

        Dim tmp23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control200

        __ctrl.Add(tmp23)

        Dim tmp24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control201

        __ctrl.Add(tmp24)

        Dim tmp25 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control202

        __ctrl.Add(tmp25)

        Dim tmp26 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control203

        __ctrl.Add(tmp26)

        Dim tmp27 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control204

        __ctrl.Add(tmp27)

        Dim tmp28 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control205

        __ctrl.Add(tmp28)

        Dim tmp29 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control206

        __ctrl.Add(tmp29)

        Dim tmp30 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control207

        __ctrl.Add(tmp30)

        Dim tmp31 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control208

        __ctrl.Add(tmp31)

    End Sub

    '''<summary>
    '''__BuildControlStatisticsGraphTheme builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control StatisticsGraphTheme. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStatisticsGraphTheme() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.StatisticsGraphTheme = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "StatisticsGraphTheme"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Call Me.__BuildControl__control196(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control210 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control210. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Do not sort by default"

        __ctrl.Font.Italic = True

        __ctrl.Value = ""

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control211. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = ""

        __ctrl.IsSeparator = True

        __ctrl.CssClass = "BaseColor"

        __ctrl.Attributes("style") = "height: 10px !important;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control212. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Title"

        __ctrl.Value = "Title"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control213 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control213. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "UserName"

        __ctrl.Value = "UserName"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control214. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Description"

        __ctrl.Value = "Description"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control215. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "URL"

        __ctrl.Value = "URL"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control216. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ExpiryDate"

        __ctrl.Value = "ExpiryDate"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control __control209. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control209(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim tmp32 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control210

        __ctrl.Add(tmp32)

        Dim tmp33 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control211

        __ctrl.Add(tmp33)

        Dim tmp34 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control212

        __ctrl.Add(tmp34)

        Dim tmp35 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control213

        __ctrl.Add(tmp35)

        Dim tmp36 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control214

        __ctrl.Add(tmp36)

        Dim tmp37 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control215

        __ctrl.Add(tmp37)

        Dim tmp38 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control216

        __ctrl.Add(tmp38)

    End Sub

    '''<summary>
    '''__BuildControlSortHomeFolderGrids builder method.
    '''</summary>
    '''<remarks>
    '''This method is only used at runtime and contains the control tree instanciation logic for the control SortHomeFolderGrids. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSortHomeFolderGrids() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SortHomeFolderGrids = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SortHomeFolderGrids"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        __ctrl.CausesValidation = False

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("style") = "padding-top: 5px;"

        Call Me.__BuildControl__control209(__ctrl.Items)

        Return __ctrl

    End Function

End Class
End Namespace
