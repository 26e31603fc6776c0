Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "5 Minutes"

        leftright.Value = "5"

        __BuildControl__control105 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "10 Minutes"

        leftright.Value = "10"

        __BuildControl__control106 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "15 Minutes"

        leftright.Value = "15"

        __BuildControl__control107 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "20 Minutes"

        leftright.Value = "20"

        __BuildControl__control108 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "25 Minutes"

        leftright.Value = "25"

        __BuildControl__control109 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "30 Minutes"

        leftright.Value = "30"

        __BuildControl__control110 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "35 Minutes"

        leftright.Value = "35"

        __BuildControl__control111 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "40 Minutes"

        leftright.Value = "40"

        __BuildControl__control112 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "45 Minutes"

        leftright.Value = "45"

        __BuildControl__control113 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "50 Minutes"

        leftright.Value = "50"

        __BuildControl__control114 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "55 Minutes"

        leftright.Value = "55"

        __BuildControl__control115 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "1 Hour"

        leftright.Value = "60"

        __BuildControl__control116 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "2 Hours"

        leftright.Value = "120"

        __BuildControl__control117 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "3 Hours"

        leftright.Value = "180"

        __BuildControl__control118 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "4 Hours"

        leftright.Value = "240"

        __BuildControl__control119 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "5 Hours"

        leftright.Value = "300"

        __BuildControl__control120 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "6 Hours"

        leftright.Value = "360"

        __BuildControl__control121 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "7 Hours"

        leftright.Value = "420"

        __BuildControl__control122 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "8 Hours"

        leftright.Value = "480"

        __BuildControl__control123 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "9 Hours"

        leftright.Value = "540"

        __BuildControl__control124 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "10 Hours"

        leftright.Value = "600"

        __BuildControl__control125 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "11 Hours"

        leftright.Value = "660"

        __BuildControl__control126 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "12 Hours"

        leftright.Value = "720"

        __BuildControl__control127 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "13 Hours"

        leftright.Value = "780"

        __BuildControl__control128 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "14 Hours"

        leftright.Value = "840"

        __BuildControl__control129 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "15 Hours"

        leftright.Value = "900"

        __BuildControl__control130 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "16 Hours"

        leftright.Value = "960"

        __BuildControl__control131 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "17 Hours"

        leftright.Value = "1020"

        __BuildControl__control132 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "18 Hours"

        leftright.Value = "1080"

        __BuildControl__control133 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "19 Hours"

        leftright.Value = "1140"

        __BuildControl__control134 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "20 Hours"

        leftright.Value = "1200"

        __BuildControl__control135 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "21 Hours"

        leftright.Value = "1260"

        __BuildControl__control136 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "22 Hours"

        leftright.Value = "1320"

        __BuildControl__control137 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "23 Hours"

        leftright.Value = "1380"

        __BuildControl__control138 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "24 Hours"

        leftright.Value = "1440"

        __BuildControl__control139 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control103(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __control104 As Global.Telerik.Web.UI.RadComboBoxItem

        __control104 = Me.__BuildControl__control104

        __ctrl.Add(__control104)

        Dim __control105 As Global.Telerik.Web.UI.RadComboBoxItem

        __control105 = Me.__BuildControl__control105

        __ctrl.Add(__control105)

        Dim __control106 As Global.Telerik.Web.UI.RadComboBoxItem

        __control106 = Me.__BuildControl__control106

        __ctrl.Add(__control106)

        Dim __control107 As Global.Telerik.Web.UI.RadComboBoxItem

        __control107 = Me.__BuildControl__control107

        __ctrl.Add(__control107)

        Dim __control108 As Global.Telerik.Web.UI.RadComboBoxItem

        __control108 = Me.__BuildControl__control108

        __ctrl.Add(__control108)

        Dim __control109 As Global.Telerik.Web.UI.RadComboBoxItem

        __control109 = Me.__BuildControl__control109

        __ctrl.Add(__control109)

        Dim __control110 As Global.Telerik.Web.UI.RadComboBoxItem

        __control110 = Me.__BuildControl__control110

        __ctrl.Add(__control110)

        Dim __control111 As Global.Telerik.Web.UI.RadComboBoxItem

        __control111 = Me.__BuildControl__control111

        __ctrl.Add(__control111)

        Dim __control112 As Global.Telerik.Web.UI.RadComboBoxItem

        __control112 = Me.__BuildControl__control112

        __ctrl.Add(__control112)

        Dim __control113 As Global.Telerik.Web.UI.RadComboBoxItem

        __control113 = Me.__BuildControl__control113

        __ctrl.Add(__control113)

        Dim __control114 As Global.Telerik.Web.UI.RadComboBoxItem

        __control114 = Me.__BuildControl__control114

        __ctrl.Add(__control114)

        Dim __control115 As Global.Telerik.Web.UI.RadComboBoxItem

        __control115 = Me.__BuildControl__control115

        __ctrl.Add(__control115)

        Dim __control116 As Global.Telerik.Web.UI.RadComboBoxItem

        __control116 = Me.__BuildControl__control116

        __ctrl.Add(__control116)

        Dim __control117 As Global.Telerik.Web.UI.RadComboBoxItem

        __control117 = Me.__BuildControl__control117

        __ctrl.Add(__control117)

        Dim __control118 As Global.Telerik.Web.UI.RadComboBoxItem

        __control118 = Me.__BuildControl__control118

        __ctrl.Add(__control118)

        Dim __control119 As Global.Telerik.Web.UI.RadComboBoxItem

        __control119 = Me.__BuildControl__control119

        __ctrl.Add(__control119)

        Dim __control120 As Global.Telerik.Web.UI.RadComboBoxItem

        __control120 = Me.__BuildControl__control120

        __ctrl.Add(__control120)

        Dim __control121 As Global.Telerik.Web.UI.RadComboBoxItem

        __control121 = Me.__BuildControl__control121

        __ctrl.Add(__control121)

        Dim __control122 As Global.Telerik.Web.UI.RadComboBoxItem

        __control122 = Me.__BuildControl__control122

        __ctrl.Add(__control122)

        Dim __control123 As Global.Telerik.Web.UI.RadComboBoxItem

        __control123 = Me.__BuildControl__control123

        __ctrl.Add(__control123)

        Dim __control124 As Global.Telerik.Web.UI.RadComboBoxItem

        __control124 = Me.__BuildControl__control124

        __ctrl.Add(__control124)

        Dim __control125 As Global.Telerik.Web.UI.RadComboBoxItem

        __control125 = Me.__BuildControl__control125

        __ctrl.Add(__control125)

        Dim __control126 As Global.Telerik.Web.UI.RadComboBoxItem

        __control126 = Me.__BuildControl__control126

        __ctrl.Add(__control126)

        Dim __control127 As Global.Telerik.Web.UI.RadComboBoxItem

        __control127 = Me.__BuildControl__control127

        __ctrl.Add(__control127)

        Dim __control128 As Global.Telerik.Web.UI.RadComboBoxItem

        __control128 = Me.__BuildControl__control128

        __ctrl.Add(__control128)

        Dim __control129 As Global.Telerik.Web.UI.RadComboBoxItem

        __control129 = Me.__BuildControl__control129

        __ctrl.Add(__control129)

        Dim __control130 As Global.Telerik.Web.UI.RadComboBoxItem

        __control130 = Me.__BuildControl__control130

        __ctrl.Add(__control130)

        Dim __control131 As Global.Telerik.Web.UI.RadComboBoxItem

        __control131 = Me.__BuildControl__control131

        __ctrl.Add(__control131)

        Dim __control132 As Global.Telerik.Web.UI.RadComboBoxItem

        __control132 = Me.__BuildControl__control132

        __ctrl.Add(__control132)

        Dim __control133 As Global.Telerik.Web.UI.RadComboBoxItem

        __control133 = Me.__BuildControl__control133

        __ctrl.Add(__control133)

        Dim __control134 As Global.Telerik.Web.UI.RadComboBoxItem

        __control134 = Me.__BuildControl__control134

        __ctrl.Add(__control134)

        Dim __control135 As Global.Telerik.Web.UI.RadComboBoxItem

        __control135 = Me.__BuildControl__control135

        __ctrl.Add(__control135)

        Dim __control136 As Global.Telerik.Web.UI.RadComboBoxItem

        __control136 = Me.__BuildControl__control136

        __ctrl.Add(__control136)

        Dim __control137 As Global.Telerik.Web.UI.RadComboBoxItem

        __control137 = Me.__BuildControl__control137

        __ctrl.Add(__control137)

        Dim __control138 As Global.Telerik.Web.UI.RadComboBoxItem

        __control138 = Me.__BuildControl__control138

        __ctrl.Add(__control138)

        Dim __control139 As Global.Telerik.Web.UI.RadComboBoxItem

        __control139 = Me.__BuildControl__control139

        __ctrl.Add(__control139)

    End Sub

    '''<summary>
    '''__BuildControlADSyncInterval builds the control ADSyncInterval.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlADSyncInterval() As Global.Telerik.Web.UI.RadComboBox

        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ADSyncInterval = ctrl

        ctrl.ApplyStyleSheetSkin(Page)

        ctrl.ID = "ADSyncInterval"

        ctrl.Skin = "Metro"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(180, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.AutoPostBack = True

        Me.__BuildControl__control103(ctrl.Items)

        __BuildControlADSyncInterval = ctrl

    End Function

    '''<summary>
    '''__BuildControlSecurityGroupSyncPause builds the control SecurityGroupSyncPause.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSecurityGroupSyncPause() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SecurityGroupSyncPause = ctrl

        ctrl.ApplyStyleSheetSkin(Page)

        ctrl.ID = "SecurityGroupSyncPause"

        ctrl.MaxLength = 100

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Text = ""

        __BuildControlSecurityGroupSyncPause = ctrl

    End Function

    '''<summary>
    '''__BuildControlActiveDirectoryOptionsPage builds the control ActiveDirectoryOptionsPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.ActiveDirectoryOptionsPage = ctrl

        ctrl.ApplyStyleSheetSkin(Page)

        ctrl.ID = "ActiveDirectoryOptionsPage"

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20713, 923, True))

        Dim __ctrlADSyncAutoAddUsers As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrlADSyncAutoAddUsers = Me.__BuildControlADSyncAutoAddUsers

        parser.AddParsedSubObject(__ctrlADSyncAutoAddUsers)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21636, 271, True))

        Dim __ctrlSyncADEnabledStatus As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrlSyncADEnabledStatus = Me.__BuildControlSyncADEnabledStatus

        parser.AddParsedSubObject(__ctrlSyncADEnabledStatus)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21907, 391, True))

        Dim __ctrlSyncADDeleteStatus As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrlSyncADDeleteStatus = Me.__BuildControlSyncADDeleteStatus

        parser.AddParsedSubObject(__ctrlSyncADDeleteStatus)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22298, 394, True))

        Dim __ctrlADNoSecurityGroups As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrlADNoSecurityGroups = Me.__BuildControlADNoSecurityGroups

        parser.AddParsedSubObject(__ctrlADNoSecurityGroups)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22692, 1025, True))

        Dim __ctrlAD_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox

        __ctrlAD_HourRadComboBox = Me.__BuildControlAD_HourRadComboBox

        parser.AddParsedSubObject(__ctrlAD_HourRadComboBox)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            "))

        Dim __ctrlAD_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox

        __ctrlAD_MinuteRadComboBox = Me.__BuildControlAD_MinuteRadComboBox

        parser.AddParsedSubObject(__ctrlAD_MinuteRadComboBox)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23717, 564, True))

        Dim __ctrlADSyncInterval As Global.Telerik.Web.UI.RadComboBox

        __ctrlADSyncInterval = Me.__BuildControlADSyncInterval

        parser.AddParsedSubObject(__ctrlADSyncInterval)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24281, 597, True))

        Dim __ctrlSecurityGroupSyncPause As Global.System.Web.UI.WebControls.TextBox

        __ctrlSecurityGroupSyncPause = Me.__BuildControlSecurityGroupSyncPause

        parser.AddParsedSubObject(__ctrlSecurityGroupSyncPause)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" (Setting to 0 will cause no pause)" & vbCrLf & "                                 </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                "))

        __BuildControlActiveDirectoryOptionsPage = ctrl

    End Function

    '''<summary>
    '''__BuildControlAllowedIPRanges builds the control AllowedIPRanges.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.AllowedIPRanges = ctrl

        ctrl.ApplyStyleSheetSkin(Page)

        ctrl.ID = "AllowedIPRanges"

        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine

        ctrl.Rows = 7

        __BuildControlAllowedIPRanges = ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Deny Access Altogether"

        leftright.Value = "0"

        __BuildControl__control141 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD Authentication"

        leftright.Value = "1"

        __BuildControl__control142 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and Google Authenticator"

        leftright.Value = "2"

        __BuildControl__control143 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and RSA SecurID Authentication"

        leftright.Value = "3"

        __BuildControl__control144 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and ScramblePad Authentication"

        leftright.Value = "4"

        __BuildControl__control145 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and Email Temporary Pin Code"

        leftright.Value = "9"

        __BuildControl__control146 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and AuthAnvil Authentication"

        leftright.Value = "11"

        __BuildControl__control147 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and Duo Push Authentication"

        leftright.Value = "13"

        __BuildControl__control148 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and SafeNet Authentication"

        leftright.Value = "15"

        __BuildControl__control149 = leftright

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim leftright As Global.Telerik.Web.UI.RadComboBoxItem

        leftright = New Global.Telerik.Web.UI.RadComboBoxItem

        leftright.ApplyStyleSheetSkin(Page)

        leftright.Text = "Manual AD and One-Time Password"

        leftright.Value = "17"

        __BuildControl__control150 = leftright

    End Function

End Class
End Namespace
