' Builds the preferences page controls for choosing colour settings: a horizontal radio list for
' the colour theme, two initially hidden alert icons, and two Telerik combo boxes that each list
' the same twenty palette names. It also builds a colour picker that sits with the first combo
' inside an AJAX panel. Each builder function creates one control, stores it in the matching page
' field inherited from preferences_default, applies the page's stylesheet skin, sets properties
' and returns it. Data moves upward: item builders feed collection-filling subs, those subs feed
' the combo builders, and the panel builder calls the first combo builder and the picker builder.
' The combo items get no fields of their own, so page code reaches them only through each combo's
' Items collection.
Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' Creates the theme radio list. It is stored in ChooseColorTheme as soon as it exists, so
        ''' code reading that field gets this exact instance. The list is laid out horizontally, and
        ''' AutoPostBack makes every change of selection submit the form at once. Its items are
        ''' added by __BuildControl__control153, which receives the live Items collection and fills
        ''' it in place, so the list stays empty until that call returns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChooseColorTheme() As Global.System.Web.UI.WebControls.RadioButtonList
            Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
            Me.ChooseColorTheme = ctrl
            ' The skin is applied before the explicit assignments below, so the ID, AutoPostBack
            ' and layout set here override anything the page's stylesheet theme supplies for a
            ' RadioButtonList.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChooseColorTheme"
            ctrl.AutoPostBack = True
            ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' The Items collection is passed by reference to the filling method, and this function
            ' returns only after it is populated, so the returned list already carries its
            ' options.
            Me.__BuildControl__control153(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds an info icon whose tooltip says the setting is fixed by an administrator. Visible
        ''' is False, so the control emits no HTML at all rather than being hidden with CSS. Client
        ''' script therefore cannot reveal it, and only server code that sets Visible to True on a
        ''' request makes it render.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlColorThemeAlert1() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As New Global.System.Web.UI.WebControls.Image()
            Me.ColorThemeAlert1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ColorThemeAlert1"
            ' The tilde path is app-relative and resolved against the application root when the
            ' image renders, so the page's own folder depth does not matter.
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom lines the 16-pixel icon up with the bottom of the neighbouring text
            ' instead of its baseline.
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            ctrl.Visible = False
            ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return ctrl
        End Function

        ''' <summary>
        ''' First of twenty item builders for the base palette list, running from here through
        ''' __BuildControl__control176. Each creates one RadComboBoxItem whose Text and Value are
        ''' the same palette name. The Value string is what the combo reports for a selection, so
        ''' Text can be relabelled without changing what selection handling receives.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ' Applying the skin to each item keeps its look in line with the page theme before
            ' Text and Value are set.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Apex"
            ctrl.Value = "Apex"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Aspect"
            ctrl.Value = "Aspect"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Civic"
            ctrl.Value = "Civic"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Concourse"
            ctrl.Value = "Concourse"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Equity"
            ctrl.Value = "Equity"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Flow"
            ctrl.Value = "Flow"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Foundry"
            ctrl.Value = "Foundry"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Median"
            ctrl.Value = "Median"
            Return ctrl
        End Function

        ''' <summary>
        ''' The item named Metro is independent of the combo's own Skin of Metro: the Skin fixes how
        ''' the combo looks, whichever item is selected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Metro"
            ctrl.Value = "Metro"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Module"
            ctrl.Value = "Module"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Office"
            ctrl.Value = "Office"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Opulent"
            ctrl.Value = "Opulent"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Oriel"
            ctrl.Value = "Oriel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Origin"
            ctrl.Value = "Origin"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Paper"
            ctrl.Value = "Paper"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Solstice"
            ctrl.Value = "Solstice"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Technic"
            ctrl.Value = "Technic"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Trek"
            ctrl.Value = "Trek"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Urban"
            ctrl.Value = "Urban"
            Return ctrl
        End Function

        ''' <summary>
        ''' Verve is the last item added (item20, index 19 in Items), so it sits at the bottom of
        ''' the base palette list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Verve"
            ctrl.Value = "Verve"
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the base palette combo's collection in place. Each builder is called and its item
        ''' appended immediately, so Items order equals call order: Apex at index 0, Metro at index
        ''' 8, Verve at index 19, all alphabetical. Add appends, so running this on a collection
        ''' that already has entries would put a second copy of all twenty names after them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control156(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157()
            __ctrl.Add(item1)
            Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158()
            __ctrl.Add(item2)
            Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control159()
            __ctrl.Add(item3)
            Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160()
            __ctrl.Add(item4)
            Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161()
            __ctrl.Add(item5)
            Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162()
            __ctrl.Add(item6)
            Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control163()
            __ctrl.Add(item7)
            Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control164()
            __ctrl.Add(item8)
            Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control165()
            __ctrl.Add(item9)
            Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control166()
            __ctrl.Add(item10)
            Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control167()
            __ctrl.Add(item11)
            Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control168()
            __ctrl.Add(item12)
            Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control169()
            __ctrl.Add(item13)
            Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control170()
            __ctrl.Add(item14)
            Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control171()
            __ctrl.Add(item15)
            Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control172()
            __ctrl.Add(item16)
            Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control173()
            __ctrl.Add(item17)
            Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control174()
            __ctrl.Add(item18)
            Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control175()
            __ctrl.Add(item19)
            Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control176()
            __ctrl.Add(item20)
        End Sub

        ''' <summary>
        ''' Builds the base palette combo and stores it in BaseColorPalette. Within the code here
        ''' its only caller is the panel builder, so the field is set only when the panel is built.
        ''' The combo posts back on every selection change.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalette() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
            Me.BaseColorPalette = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BaseColorPalette"
            ctrl.Skin = "Metro"
            ' The width is a Double in pixels, so 200.0 renders as a 200-pixel-wide combo.
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.AutoPostBack = True
            ' With validation off, a palette change posts back even if other validated fields on
            ' the form are currently invalid. Validators do not run for this postback.
            ctrl.CausesValidation = False
            ' Items are added after the other properties are set. By the time the combo is
            ' returned it holds all twenty palette entries, and none is marked as selected here.
            Me.__BuildControl__control156(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the colour picker shown under the Base Color label and stores it in
        ''' BasePalettePreview. EnableCustomColor lets the user pick colours outside the preset
        ''' swatches.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBasePalettePreview() As Global.Telerik.Web.UI.RadColorPicker
            Dim ctrl As New Global.Telerik.Web.UI.RadColorPicker()
            Me.BasePalettePreview = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BasePalettePreview"
            ctrl.EnableCustomColor = True
            ctrl.Skin = "Metro"
            ' The preset is given as a plain integer cast to the ColorPreset enum; a different
            ' number selects a different built-in preset.
            ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the RadAjaxPanel around the base palette combo and the colour picker. A
        ''' postback raised by the combo inside the panel can then refresh just this region instead
        ''' of reloading the whole page, which matters because the combo posts back on every change.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBaseColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.BaseColorPalettePanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BaseColorPalettePanel"
            Dim paletteCombo As Global.Telerik.Web.UI.RadComboBox
            Dim palettePreview As Global.Telerik.Web.UI.RadColorPicker
            ' AddParsedSubObject appends children in call order, and the panel renders them in
            ' that same order: leading whitespace, the combo, two line breaks with a bold Base
            ' Color label, the picker, then trailing whitespace.
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            ' The combo builder runs here, between the literals, so BaseColorPalette is assigned
            ' during panel construction and the combo sits before the label.
            paletteCombo = Me.__BuildControlBaseColorPalette()
            parser.AddParsedSubObject(paletteCombo)
            ' A single literal carries the break tags and the label markup. Rewording the label
            ' means editing this string, and it must stay between the combo and the picker to keep
            ' the label above the picker.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <br /><br />" & vbCrLf & "                                                    <strong>Base Color:</strong>" & vbCrLf & "                                                    "))
            palettePreview = Me.__BuildControlBasePalettePreview()
            parser.AddParsedSubObject(palettePreview)
            ' Trailing whitespace only; it affects the rendered markup layout and nothing else.
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' A second alert icon with the same image, alignment, tooltip and hidden state as the
        ''' first. It must be a separate instance because one control object can occupy only one
        ''' position in the tree. The two icons can therefore be shown independently.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlColorThemeAlert2() As Global.System.Web.UI.WebControls.Image
            Dim ctrl As New Global.System.Web.UI.WebControls.Image()
            Me.ColorThemeAlert2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ColorThemeAlert2"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            ctrl.Visible = False
            ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Return ctrl
        End Function

        ''' <summary>
        ''' Start of the second set of twenty items, for the background palette list, running
        ''' through __BuildControl__control197. The names are the same as the first set, but each
        ''' combo needs its own item objects. Adding or renaming a palette means changing both sets
        ''' to keep the lists matching.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Apex"
            ctrl.Value = "Apex"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Aspect"
            ctrl.Value = "Aspect"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Civic"
            ctrl.Value = "Civic"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Concourse"
            ctrl.Value = "Concourse"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Equity"
            ctrl.Value = "Equity"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Flow"
            ctrl.Value = "Flow"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Foundry"
            ctrl.Value = "Foundry"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Median"
            ctrl.Value = "Median"
            Return ctrl
        End Function

        ''' <summary>
        ''' Index 8 in the background list, the same position Metro holds in the base list, so an
        ''' index-based lookup resolves to the same name in either combo.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Metro"
            ctrl.Value = "Metro"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Module"
            ctrl.Value = "Module"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Office"
            ctrl.Value = "Office"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Opulent"
            ctrl.Value = "Opulent"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Oriel"
            ctrl.Value = "Oriel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Origin"
            ctrl.Value = "Origin"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Paper"
            ctrl.Value = "Paper"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Solstice"
            ctrl.Value = "Solstice"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Technic"
            ctrl.Value = "Technic"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Trek"
            ctrl.Value = "Trek"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Urban"
            ctrl.Value = "Urban"
            Return ctrl
        End Function

        ''' <summary>
        ''' Appended last (item20, index 19), so Verve is the bottom entry of the background list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Verve"
            ctrl.Value = "Verve"
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the background palette collection in place, in the same order as the base list,
        ''' from Apex at index 0 to Verve at index 19. Each Add appends, so this must run once
        ''' against a fresh collection to avoid duplicate names.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control177(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control178()
            __ctrl.Add(item1)
            Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control179()
            __ctrl.Add(item2)
            Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control180()
            __ctrl.Add(item3)
            Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
            __ctrl.Add(item4)
            Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
            __ctrl.Add(item5)
            Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
            __ctrl.Add(item6)
            Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184()
            __ctrl.Add(item7)
            Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185()
            __ctrl.Add(item8)
            Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
            __ctrl.Add(item9)
            Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
            __ctrl.Add(item10)
            Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
            __ctrl.Add(item11)
            Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
            __ctrl.Add(item12)
            Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190()
            __ctrl.Add(item13)
            Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191()
            __ctrl.Add(item14)
            Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
            __ctrl.Add(item15)
            Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193()
            __ctrl.Add(item16)
            Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194()
            __ctrl.Add(item17)
            Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control195()
            __ctrl.Add(item18)
            Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control196()
            __ctrl.Add(item19)
            Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control197()
            __ctrl.Add(item20)
        End Sub

        ''' <summary>
        ''' Builds the background palette combo and stores it in BackgroundColorPalette. The
        ''' settings mirror the base palette combo: the Metro skin, a 200-pixel width, an immediate
        ''' postback on change and no validation. Unlike the base combo, it is not wrapped in the
        ''' AJAX panel built above, and no colour picker is paired with it here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox
            Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
            Me.BackgroundColorPalette = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BackgroundColorPalette"
            ctrl.Skin = "Metro"
            ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.AutoPostBack = True
            ' As with the base combo, turning validation off lets a background change post back
            ' regardless of other validators on the page.
            ctrl.CausesValidation = False
            ' The items are filled last, just before the control is returned, so any caller
            ' receives a combo already holding the full twenty-entry list.
            Me.__BuildControl__control177(ctrl.Items)
            Return ctrl
        End Function
    End Class
End Namespace
