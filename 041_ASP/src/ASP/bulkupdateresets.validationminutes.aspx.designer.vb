Namespace ASP
Partial Public Class passwords_shared_bulkupdateresets_aspx
    Inherits Global.passwords_shared_bulkupdateresets
    
    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ctrl.Value = "27"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "28"
        ctrl.Value = "28"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "29"
        ctrl.Value = "29"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "31"
        ctrl.Value = "31"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "32"
        ctrl.Value = "32"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "33"
        ctrl.Value = "33"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "34"
        ctrl.Value = "34"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "36"
        ctrl.Value = "36"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control206() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "37"
        ctrl.Value = "37"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control207() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "38"
        ctrl.Value = "38"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control208() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "39"
        ctrl.Value = "39"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "41"
        ctrl.Value = "41"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "42"
        ctrl.Value = "42"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "43"
        ctrl.Value = "43"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "44"
        ctrl.Value = "44"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ctrl.Value = "45"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "46"
        ctrl.Value = "46"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "47"
        ctrl.Value = "47"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "48"
        ctrl.Value = "48"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "49"
        ctrl.Value = "49"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "51"
        ctrl.Value = "51"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "52"
        ctrl.Value = "52"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "53"
        ctrl.Value = "53"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "54"
        ctrl.Value = "54"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55"
        ctrl.Value = "55"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "56"
        ctrl.Value = "56"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "57"
        ctrl.Value = "57"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "58"
        ctrl.Value = "58"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "59"
        ctrl.Value = "59"
        Return ctrl
    End Function
    
End Class
End Namespace
