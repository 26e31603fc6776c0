Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadPageView3() As RadPageView
        Dim pageView As New RadPageView()
        RadPageView3 = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "RadPageView3"
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13511, 1466, True))
        Dim dockSettingsBox As TextBox = __BuildControlDockSettings()
        parser.AddParsedSubObject(dockSettingsBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14977, 343, True))
        Dim layoutButton As LinkButton = __BuildControlDashboardLayoutButton()
        parser.AddParsedSubObject(layoutButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15320, 842, True))
        Dim statisticsVisibleBox As RadComboBox = __BuildControlStatistics_Visible()
        parser.AddParsedSubObject(statisticsVisibleBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16162, 572, True))
        Dim graphTypeBox As RadComboBox = __BuildControlStatisticsGraphType()
        parser.AddParsedSubObject(graphTypeBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16734, 670, True))
        Dim graphStackedBox As RadComboBox = __BuildControlStatisticsGraphStacked()
        parser.AddParsedSubObject(graphStackedBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17404, 547, True))
        Dim graphThemeBox As RadComboBox = __BuildControlStatisticsGraphTheme()
        parser.AddParsedSubObject(graphThemeBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17951, 665, True))
        Dim sortGridsBox As RadComboBox = __BuildControlSortHomeFolderGrids()
        parser.AddParsedSubObject(sortGridsBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password List Search"
        item.Value = "L"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Search"
        item.Value = "P"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control217(ByVal items As RadComboBoxItemCollection)
        Dim ignoreItem As RadComboBoxItem = __BuildControl__control218()
        items.Add(ignoreItem)
        Dim listSearchItem As RadComboBoxItem = __BuildControl__control219()
        items.Add(listSearchItem)
        Dim searchItem As RadComboBoxItem = __BuildControl__control220()
        items.Add(searchItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileHomePage() As RadComboBox
        Dim comboBox As New RadComboBox()
        MobileHomePage = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "MobileHomePage"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(300.0R, UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        __BuildControl__control217(comboBox.Items)
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ignore"
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "40"
        item.Value = "40"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "50"
        item.Value = "50"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "60"
        item.Value = "60"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "70"
        item.Value = "70"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "80"
        item.Value = "80"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "90"
        item.Value = "90"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "100"
        item.Value = "100"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "110"
        item.Value = "110"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "120"
        item.Value = "120"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "130"
        item.Value = "130"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "140"
        item.Value = "140"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "150"
        item.Value = "150"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "160"
        item.Value = "160"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "170"
        item.Value = "170"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "180"
        item.Value = "180"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "190"
        item.Value = "190"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "200"
        item.Value = "200"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "210"
        item.Value = "210"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "220"
        item.Value = "220"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "230"
        item.Value = "230"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "240"
        item.Value = "240"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "250"
        item.Value = "250"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "260"
        item.Value = "260"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "270"
        item.Value = "270"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "280"
        item.Value = "280"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "290"
        item.Value = "290"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "300"
        item.Value = "300"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "310"
        item.Value = "310"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "320"
        item.Value = "320"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "330"
        item.Value = "330"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "340"
        item.Value = "340"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "350"
        item.Value = "350"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "360"
        item.Value = "360"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "370"
        item.Value = "370"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "380"
        item.Value = "380"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "390"
        item.Value = "390"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "400"
        item.Value = "400"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "410"
        item.Value = "410"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "420"
        item.Value = "420"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "430"
        item.Value = "430"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "440"
        item.Value = "440"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "450"
        item.Value = "450"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "460"
        item.Value = "460"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "470"
        item.Value = "470"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "480"
        item.Value = "480"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "490"
        item.Value = "490"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "500"
        item.Value = "500"
        Return item
    End Function
End Class
End Namespace
