Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    '''<summary>
    '''__BuildControl__control142 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "False"
        ctrl.Value = "False"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control139 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control139(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control140
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control141
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control142
        __ctrl.Add(ctrl)
    
    End Sub
    
    '''<summary>
    '''__BuildControlRA_Visible builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRA_Visible() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox
        Me.RA_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RA_Visible"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control139(ctrl.Items)
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control144 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control145 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Next Previous Buttons"
        ctrl.Value = "0"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control146 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Slider"
        ctrl.Value = "1"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control147 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Numeric Pages"
        ctrl.Value = "2"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control143 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control143(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control144
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control145
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control146
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control147
        __ctrl.Add(ctrl)
    
    End Sub
    
    '''<summary>
    '''__BuildControlPagerStyle builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPagerStyle() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox
        Me.PagerStyle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PagerStyle"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control143(ctrl.Items)
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control149 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control149() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control150 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "True"
        ctrl.Value = "True"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control151 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control151() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "False"
        ctrl.Value = "False"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control148 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control148(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control149
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control150
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control151
        __ctrl.Add(ctrl)
    
    End Sub
    
    '''<summary>
    '''__BuildControlCharts_Visible builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCharts_Visible() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox
        Me.Charts_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Charts_Visible"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control148(ctrl.Items)
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control153 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control153() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do not sort by default"
        ctrl.Font.Italic = true
        ctrl.Value = ""
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control154 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = ""
        ctrl.IsSeparator = true
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control155 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control155() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Title"
        ctrl.Value = "Title"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control156 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control156() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "UserName"
        ctrl.Value = "UserName"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control157 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Description"
        ctrl.Value = "Description"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control158 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "URL"
        ctrl.Value = "URL"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control159 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ExpiryDate"
        ctrl.Value = "ExpiryDate"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control160 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField1"
        ctrl.Value = "GenericField1"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control161 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField2"
        ctrl.Value = "GenericField2"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control162 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField3"
        ctrl.Value = "GenericField3"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control163 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField4"
        ctrl.Value = "GenericField4"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control164 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField5"
        ctrl.Value = "GenericField5"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control165 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField6"
        ctrl.Value = "GenericField6"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control166 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField7"
        ctrl.Value = "GenericField7"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control167 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField8"
        ctrl.Value = "GenericField8"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control168 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField9"
        ctrl.Value = "GenericField9"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control169 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "GenericField10"
        ctrl.Value = "GenericField10"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control152 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control152(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control153
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control154
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control155
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control156
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control157
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control158
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control159
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control160
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control161
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control162
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control163
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control164
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control165
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control166
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control167
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control168
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control169
        __ctrl.Add(ctrl)
    
    End Sub
    
    '''<summary>
    '''__BuildControlSortPasswordListGrids builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSortPasswordListGrids() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox
        Me.SortPasswordListGrids = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SortPasswordListGrids"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control152(ctrl.Items)
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control171 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control172 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Default"
        ctrl.Value = "default"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control173 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Blue Opal"
        ctrl.Value = "blueopal"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control174 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bootstrap"
        ctrl.Value = "bootstrap"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control175 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Silver"
        ctrl.Value = "silver"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control176 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Uniform"
        ctrl.Value = "uniform"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control177 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Metro"
        ctrl.Value = "metro"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control178 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Black"
        ctrl.Value = "black"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control179 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Metro Black"
        ctrl.Value = "metroblack"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control180 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "High Contrast"
        ctrl.Value = "highcontrast"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control181 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Moonlight"
        ctrl.Value = "moonlight"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control182 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadComboBoxItem
    
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Flat"
        ctrl.Value = "flat"
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
    '''<summary>
    '''__BuildControl__control170 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
    
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control171
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control172
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control173
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control174
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control175
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control176
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control177
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control178
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control179
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control180
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control181
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control182
        __ctrl.Add(ctrl)
    
    End Sub
    
    '''<summary>
    '''__BuildControlPieChartTheme builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPieChartTheme() As Telerik.Web.UI.RadComboBox
    
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox
        Me.PieChartTheme = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PieChartTheme"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220.0!, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control170(ctrl.Items)
        __ctrl = ctrl
        Return __ctrl
    
    End Function
    
End Class
End Namespace
