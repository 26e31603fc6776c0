Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "05"

        ctrl.Value = "05"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "06"

        ctrl.Value = "06"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "07"

        ctrl.Value = "07"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "08"

        ctrl.Value = "08"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "09"

        ctrl.Value = "09"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "10"

        ctrl.Value = "10"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "11"

        ctrl.Value = "11"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "12"

        ctrl.Value = "12"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "13"

        ctrl.Value = "13"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "14"

        ctrl.Value = "14"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "15"

        ctrl.Value = "15"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "16"

        ctrl.Value = "16"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "17"

        ctrl.Value = "17"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "18"

        ctrl.Value = "18"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "19"

        ctrl.Value = "19"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "20"

        ctrl.Value = "20"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "21"

        ctrl.Value = "21"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "22"

        ctrl.Value = "22"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "23"

        ctrl.Value = "23"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "24"

        ctrl.Value = "24"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "25"

        ctrl.Value = "25"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "26"

        ctrl.Value = "26"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "27"

        ctrl.Value = "27"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "28"

        ctrl.Value = "28"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "29"

        ctrl.Value = "29"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "30"

        ctrl.Value = "30"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "31"

        ctrl.Value = "31"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "32"

        ctrl.Value = "32"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "33"

        ctrl.Value = "33"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "34"

        ctrl.Value = "34"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "35"

        ctrl.Value = "35"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "36"

        ctrl.Value = "36"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "37"

        ctrl.Value = "37"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "38"

        ctrl.Value = "38"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "39"

        ctrl.Value = "39"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "40"

        ctrl.Value = "40"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "41"

        ctrl.Value = "41"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "42"

        ctrl.Value = "42"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "43"

        ctrl.Value = "43"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "44"

        ctrl.Value = "44"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "45"

        ctrl.Value = "45"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "46"

        ctrl.Value = "46"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "47"

        ctrl.Value = "47"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "48"

        ctrl.Value = "48"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "49"

        ctrl.Value = "49"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "50"

        ctrl.Value = "50"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "51"

        ctrl.Value = "51"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "52"

        ctrl.Value = "52"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "53"

        ctrl.Value = "53"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "54"

        ctrl.Value = "54"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "55"

        ctrl.Value = "55"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "56"

        ctrl.Value = "56"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "57"

        ctrl.Value = "57"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "58"

        ctrl.Value = "58"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.Text = "59"

        ctrl.Value = "59"

        Return ctrl
    End Function

End Class
End Namespace
