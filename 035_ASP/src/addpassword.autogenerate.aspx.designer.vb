Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control232() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control233() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control234() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control235() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control237() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control238() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control244 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control227(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control228)
        __ctrl.Add(Me.__BuildControl__control229)
        __ctrl.Add(Me.__BuildControl__control230)
        __ctrl.Add(Me.__BuildControl__control231)
        __ctrl.Add(Me.__BuildControl__control232)
        __ctrl.Add(Me.__BuildControl__control233)
        __ctrl.Add(Me.__BuildControl__control234)
        __ctrl.Add(Me.__BuildControl__control235)
        __ctrl.Add(Me.__BuildControl__control236)
        __ctrl.Add(Me.__BuildControl__control237)
        __ctrl.Add(Me.__BuildControl__control238)
        __ctrl.Add(Me.__BuildControl__control239)
        __ctrl.Add(Me.__BuildControl__control240)
        __ctrl.Add(Me.__BuildControl__control241)
        __ctrl.Add(Me.__BuildControl__control242)
        __ctrl.Add(Me.__BuildControl__control243)
        __ctrl.Add(Me.__BuildControl__control244)
        __ctrl.Add(Me.__BuildControl__control245)
        __ctrl.Add(Me.__BuildControl__control246)
        __ctrl.Add(Me.__BuildControl__control247)
        __ctrl.Add(Me.__BuildControl__control248)
        __ctrl.Add(Me.__BuildControl__control249)
        __ctrl.Add(Me.__BuildControl__control250)
        __ctrl.Add(Me.__BuildControl__control251)
    End Sub

    '''<summary>
    '''__BuildControlAG_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAG_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.AG_HourRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AG_HourRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        __BuildControl__control227(ctrl.Items)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ctrl.Value = "27"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "28"
        ctrl.Value = "28"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "29"
        ctrl.Value = "29"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "31"
        ctrl.Value = "31"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "32"
        ctrl.Value = "32"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "33"
        ctrl.Value = "33"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control287() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "34"
        ctrl.Value = "34"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control288() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control289() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "36"
        ctrl.Value = "36"
        Return ctrl
    End Function

End Class
End Namespace
