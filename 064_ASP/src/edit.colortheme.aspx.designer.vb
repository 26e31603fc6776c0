Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Sub __BuildControl__control158(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control159

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control160

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control161

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control162

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control163

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control164

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control165

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control166

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control167

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control168

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control169

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control170

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control171

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control172

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control173

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control174

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control175

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control176

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control177

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control178

        __ctrl.Add(__ctrl20)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBaseColorPalette() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.BaseColorPalette = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BaseColorPalette"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        Me.__BuildControl__control158(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBasePalettePreview() As Global.Telerik.Web.UI.RadColorPicker
        Dim ctrl As Global.Telerik.Web.UI.RadColorPicker

        ctrl = New Global.Telerik.Web.UI.RadColorPicker

        Me.BasePalettePreview = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BasePalettePreview"
        ctrl.EnableCustomColor = true
        ctrl.Skin = "Metro"
        ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBaseColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.BaseColorPalettePanel = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BaseColorPalettePanel"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim BaseColorPalette As Global.Telerik.Web.UI.RadComboBox
        BaseColorPalette = Me.__BuildControlBaseColorPalette()
        parser.AddParsedSubObject(BaseColorPalette)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                            <br /><br />" & vbCrLf & "                                            <strong>Base Color:</strong>" & vbCrLf & "                                            "))

        Dim BasePalettePreview As Global.Telerik.Web.UI.RadColorPicker
        BasePalettePreview = Me.__BuildControlBasePalettePreview()
        parser.AddParsedSubObject(BasePalettePreview)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlColorThemeAlert2() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.ColorThemeAlert2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "ColorThemeAlert2"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = false
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Apex"
        ctrl.Value = "Apex"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Aspect"
        ctrl.Value = "Aspect"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Civic"
        ctrl.Value = "Civic"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Concourse"
        ctrl.Value = "Concourse"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Equity"
        ctrl.Value = "Equity"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Flow"
        ctrl.Value = "Flow"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Foundry"
        ctrl.Value = "Foundry"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Median"
        ctrl.Value = "Median"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Metro"
        ctrl.Value = "Metro"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Module"
        ctrl.Value = "Module"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Office"
        ctrl.Value = "Office"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Opulent"
        ctrl.Value = "Opulent"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Oriel"
        ctrl.Value = "Oriel"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Origin"
        ctrl.Value = "Origin"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Paper"
        ctrl.Value = "Paper"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Solstice"
        ctrl.Value = "Solstice"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Technic"
        ctrl.Value = "Technic"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Trek"
        ctrl.Value = "Trek"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Urban"
        ctrl.Value = "Urban"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Verve"
        ctrl.Value = "Verve"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Sub __BuildControl__control179(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control180

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control181

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control182

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control183

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control184

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control185

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control186

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control187

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control188

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control189

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control190

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control191

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control192

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control193

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control194

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control195

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control196

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control197

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control198

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control199

        __ctrl.Add(__ctrl20)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.BackgroundColorPalette = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BackgroundColorPalette"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = true
        ctrl.CausesValidation = false
        Me.__BuildControl__control179(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker
        Dim ctrl As Global.Telerik.Web.UI.RadColorPicker

        ctrl = New Global.Telerik.Web.UI.RadColorPicker

        Me.BackgroundPalettePreview = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BackgroundPalettePreview"
        ctrl.EnableCustomColor = true
        ctrl.Skin = "Metro"
        ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.BackgroundColorPalettePanel = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "BackgroundColorPalettePanel"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))

        Dim BackgroundColorPalette As Global.Telerik.Web.UI.RadComboBox
        BackgroundColorPalette = Me.__BuildControlBackgroundColorPalette()
        parser.AddParsedSubObject(BackgroundColorPalette)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    <strong>Page Background Color:</strong>" & vbCrLf & "                                                    "))

        Dim BackgroundPalettePreview As Global.Telerik.Web.UI.RadColorPicker
        BackgroundPalettePreview = Me.__BuildControlBackgroundPalettePreview()
        parser.AddParsedSubObject(BackgroundPalettePreview)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlColorThemePage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.ColorThemePage = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "ColorThemePage"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1549, 280, true))

        Dim ChooseColorTheme As Global.System.Web.UI.WebControls.RadioButtonList
        ChooseColorTheme = Me.__BuildControlChooseColorTheme()
        parser.AddParsedSubObject(ChooseColorTheme)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1829, 491, true))

        Dim ColorThemeAlert1 As Global.System.Web.UI.WebControls.Image
        ColorThemeAlert1 = Me.__BuildControlColorThemeAlert1()
        parser.AddParsedSubObject(ColorThemeAlert1)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                            <strong>Color Palette</strong>" & vbCrLf & "                                            "))

        Dim BaseColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel
        BaseColorPalettePanel = Me.__BuildControlBaseColorPalettePanel()
        parser.AddParsedSubObject(BaseColorPalettePanel)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2320, 604, true))

        Dim ColorThemeAlert2 As Global.System.Web.UI.WebControls.Image
        ColorThemeAlert2 = Me.__BuildControlColorThemeAlert2()
        parser.AddParsedSubObject(ColorThemeAlert2)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2924, 365, true))

        Dim BackgroundColorPalettePanel As Global.Telerik.Web.UI.RadAjaxPanel
        BackgroundColorPalettePanel = Me.__BuildControlBackgroundColorPalettePanel()
        parser.AddParsedSubObject(BackgroundColorPalettePanel)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3289, 814, true))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControlAuthenticationOptionAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.AuthenticationOptionAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "AuthenticationOptionAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = false
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Use the System Wide Authentication Settings"
        ctrl.Value = "-1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.IsSeparator = true
        ctrl.CssClass = "BaseColor"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Passthrough AD Authentication"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD Authentication"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and Google Authenticator"
        ctrl.Value = "2"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control206() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ctrl.Value = "3"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control207() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and ScramblePad Authentication"
        ctrl.Value = "4"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control208() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and Email Temporary Pin Code"
        ctrl.Value = "9"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control209() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and AuthAnvil Authentication"
        ctrl.Value = "11"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control210() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and Duo Push Authentication"
        ctrl.Value = "13"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and SafeNet Authentication"
        ctrl.Value = "15"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and One-Time Password"
        ctrl.Value = "17"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.Text = "Manual AD and RADIUS Authentication"
        ctrl.Value = "20"
        Return ctrl
    End Function

End Class
End Namespace
