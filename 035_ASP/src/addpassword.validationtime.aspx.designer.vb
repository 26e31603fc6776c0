Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control328() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control329() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control330() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control331() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control332() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control333() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control334() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control335() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control336() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control337 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control337() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control339 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control315(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control316
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control317
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control318
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control319
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control320
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control321
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control322
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control323
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control324
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control325
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control326
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control327
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control328
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control329
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control330
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control331
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control332
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control333
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control334
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control335
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control336
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control337
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control338
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control339
        __ctrl.Add(__ctrl24)
    End Sub

    '''<summary>
    '''__BuildControlVal_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlVal_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.Val_HourRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Val_HourRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        Me.__BuildControl__control315(ctrl.Items)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "01"
        ctrl.Value = "01"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control343 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "02"
        ctrl.Value = "02"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control344 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "03"
        ctrl.Value = "03"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control345() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "04"
        ctrl.Value = "04"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control346 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control346() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control347 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control347() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "06"
        ctrl.Value = "06"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control348 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control348() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "07"
        ctrl.Value = "07"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control349 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control349() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "08"
        ctrl.Value = "08"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "09"
        ctrl.Value = "09"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control351 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control352 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control353 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control354 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control354() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control355 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control356 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control358 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control359 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control360 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control361 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control362 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control362() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control364() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control366() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control367() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control368() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ctrl.Value = "27"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "28"
        ctrl.Value = "28"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control370() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "29"
        ctrl.Value = "29"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control371() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control372() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "31"
        ctrl.Value = "31"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control373() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "32"
        ctrl.Value = "32"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control374() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "33"
        ctrl.Value = "33"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control375() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "34"
        ctrl.Value = "34"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control376() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control377() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "36"
        ctrl.Value = "36"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control378() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "37"
        ctrl.Value = "37"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control379() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "38"
        ctrl.Value = "38"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control380() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "39"
        ctrl.Value = "39"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control381() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control382() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "41"
        ctrl.Value = "41"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control383() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "42"
        ctrl.Value = "42"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control384() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "43"
        ctrl.Value = "43"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control385() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "44"
        ctrl.Value = "44"
        Return ctrl
    End Function

End Class
End Namespace
