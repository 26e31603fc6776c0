Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control255(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control272()
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()
        __ctrl.Add(__ctrl20)
    End Sub

    '''<summary>
    '''__BuildControlBackgroundColorPalette control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.BackgroundColorPalette = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalette"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        Me.__BuildControl__control255(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBackgroundPalettePreview control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker

        Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker

        __ctrl = New Global.Telerik.Web.UI.RadColorPicker()
        Me.BackgroundPalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundPalettePreview"
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        __ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBackgroundColorPalettePanel control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.BackgroundColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalettePanel"
        __parser = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                                    "))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlBackgroundColorPalette()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                                <br /><br />" & ChrW(13) & ChrW(10) & "                                                <strong>Page Background Color:</strong>" & ChrW(13) & ChrW(10) & "                                                "))

        Dim __ctrl2 As Global.Telerik.Web.UI.RadColorPicker = Me.__BuildControlBackgroundPalettePreview()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                                    "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage10 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image10"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBrandingPage control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.BrandingPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BrandingPage"
        __parser = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48069, 524, True))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowBuilNoToAllUsers()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48593, 394, True))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPageTitle()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            <br /><br />" & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlTitleLabel()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" (for Base Color backgrounds - <a href=""/images/logos/TitleTemplate.psd"" title="""">/images/logos/TitleTemplate.psd</a>. Template size = 380W x" &
                " 53H, recommended save size = 192W x 28H, and either .png .gif or .jpg format)" & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlLogoBaseColorDiv()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl5 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreLogoButton()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl6 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload1()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48987, 411, True))

        Dim __ctrl7 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDialogTitle()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            <br /><br />" & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlDialogLabel()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49398, 430, True))

        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlDialogLogo()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            </div>" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl10 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreDialogLogoButton()
        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                             "))

        Dim __ctrl11 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload2()
        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49828, 443, True))

        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileTitle()
        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            <br /><br />" & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl13 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel4()
        __parser.AddParsedSubObject(__ctrl13)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50271, 416, True))

        Dim __ctrl14 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlMobileLogo()
        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                            </div>" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                            "))

        Dim __ctrl15 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreMobileLogoButton()
        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                             "))

        Dim __ctrl16 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload3()
        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(50687, 833, True))

        Dim __ctrl17 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBaseColorPalettePanel()
        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51520, 286, True))

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage11()
        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51806, 1045, True))

        Dim __ctrl19 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBackgroundColorPalettePanel()
        __parser.AddParsedSubObject(__ctrl19)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52851, 296, True))

        Dim __ctrl20 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage10()
        __parser.AddParsedSubObject(__ctrl20)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53147, 512, True))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not check for new builds"
        __ctrl.Value = "0"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 7 Days"
        __ctrl.Value = "7"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 14 Days"
        __ctrl.Value = "14"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Every 30 Days"
        __ctrl.Value = "30"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control276(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control278()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control279()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control280()
        __ctrl.Add(__ctrl4)
    End Sub

    '''<summary>
    '''__BuildControlCheckForNewUpdates control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckForNewUpdates() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.CheckForNewUpdates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckForNewUpdates"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control276(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "All Users of Passwordstate"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Only Security Administrators"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control281(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control282()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control283()
        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlShowNewBuildsTo control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowNewBuildsTo() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowNewBuildsTo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowNewBuildsTo"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control281(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlCheckUpdatesPage control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckUpdatesPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.CheckUpdatesPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckUpdatesPage"
        __parser = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53659, 548, True))

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlCheckForNewUpdates()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br />" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <strong>Show new build alerts to:</strong>&nbsp;" & ChrW(13) & ChrW(10) & "                    "))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowNewBuildsTo()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "                    <br /><br />" & ChrW(13) & ChrW(10) & "                 </div>" & ChrW(13) & ChrW(10) & "                "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control284(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control285()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control286()
        __ctrl.Add(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControlFailedLoginAttemptsAlert control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginAttemptsAlert() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FailedLoginAttemptsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginAttemptsAlert"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control284(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdCount control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdCount() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginThresholdCount"
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlFailedLoginThresholdTime control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFailedLoginThresholdTime() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdTime = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FailedLoginThresholdTime"
        __ctrl.MaxLength = 4
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

End Class
End Namespace
