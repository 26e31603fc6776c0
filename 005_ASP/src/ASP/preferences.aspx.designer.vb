Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''Label7 control.
    '''</summary>

    '''<summary>
    '''SortHomeFolderGridsAlert control.
    '''</summary>

    '''<summary>
    '''Label3 control.
    '''</summary>

    '''<summary>
    '''DefaultPasswordListTemplateAlert control.
    '''</summary>

    '''<summary>
    '''Label8 control.
    '''</summary>

    '''<summary>
    '''DefaultPasswordListTemplatePermissionsAlert control.
    '''</summary>

    '''<summary>
    '''LocaleAlert control.
    '''</summary>

    <DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGrids() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SortPasswordListGrids = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "SortPasswordListGrids"

        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control121(ctrl.Items)
        __BuildControlSortPasswordListGrids = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control121(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control122()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control123()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control124()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control125()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control126()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control127()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control128()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control129()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control130()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control131()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control132()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control133()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control134()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control135()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control136()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control137()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control138()
        __ctrl.Add(__ctrl17)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label7 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "Label7"
        ctrl.Text = "On the Passwords Home and all Folder screens, sort the Search Results and Favorite Passwords grids by th" & _
            "e following column:"

        __BuildControlLabel7 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGridsAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.SortHomeFolderGridsAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "SortHomeFolderGridsAlert"
        ctrl.Visible = False
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        __BuildControlSortHomeFolderGridsAlert = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do not sort by default"
        ctrl.Font.Italic = True
        ctrl.Value = ""
        __BuildControl__control140 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        __BuildControl__control141 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Title"
        ctrl.Value = "Title"
        __BuildControl__control142 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "UserName"
        ctrl.Value = "UserName"
        __BuildControl__control143 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Description"
        ctrl.Value = "Description"
        __BuildControl__control144 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "URL"
        ctrl.Value = "URL"
        __BuildControl__control145 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ExpiryDate"
        ctrl.Value = "ExpiryDate"
        __BuildControl__control146 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control139(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control140()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control141()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control142()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control143()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control144()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control145()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control146()
        __ctrl.Add(__ctrl7)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGrids() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SortHomeFolderGrids = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "SortHomeFolderGrids"

        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control139(ctrl.Items)
        __BuildControlSortHomeFolderGrids = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "Label3"
        ctrl.Text = "When creating new Shared Password Lists, base the settings on the following Template's settings:"

        __BuildControlLabel3 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplateAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.DefaultPasswordListTemplateAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "DefaultPasswordListTemplateAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "A User Account Policy setting has set this option for you."

        __BuildControlDefaultPasswordListTemplateAlert = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do not use template"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control148 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        __BuildControl__control149 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control147(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control148()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control149()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplate() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.DefaultPasswordListTemplate = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "DefaultPasswordListTemplate"

        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control147(ctrl.Items)
        __BuildControlDefaultPasswordListTemplate = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As Global.System.Web.UI.WebControls.Label

        ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label8 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "Label8"
        ctrl.Text = "When creating new Shared Password Lists, base the permissions on the following Template's permissio" & _
            "ns:"

        __BuildControlLabel8 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplatePermissionsAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.DefaultPasswordListTemplatePermissionsAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "DefaultPasswordListTemplatePermissionsAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "A User Account Policy setting has set this option for you."

        __BuildControlDefaultPasswordListTemplatePermissionsAlert = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do not use template"
        ctrl.Font.Italic = True
        ctrl.Value = "0"
        __BuildControl__control151 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = ""
        ctrl.IsSeparator = True
        ctrl.CssClass = "BaseColor"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        __BuildControl__control152 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control150(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control151()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control152()
        __ctrl.Add(__ctrl2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplatePermissions() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.DefaultPasswordListTemplatePermissions = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "DefaultPasswordListTemplatePermissions"

        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control150(ctrl.Items)
        __BuildControlDefaultPasswordListTemplatePermissions = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        Me.LocaleAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "LocaleAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        __BuildControlLocaleAlert = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.LocaleComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "LocaleComboBox"

        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControlLocaleComboBox = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.MiscellaneousPage = ctrl

        ctrl.ApplyStyleSheetSkin(Me)


        ctrl.ID = "MiscellaneousPage"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3823, 351, True))

        Dim PasswordVisibilityAlert1 As Global.System.Web.UI.WebControls.Image
        PasswordVisibilityAlert1 = Me.__BuildControlPasswordVisibilityAlert()
        __parser.AddParsedSubObject(PasswordVisibilityAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim RadioButtonList1 As Global.System.Web.UI.WebControls.RadioButtonList
        RadioButtonList1 = Me.__BuildControlRadioButtonList1()
        __parser.AddParsedSubObject(RadioButtonList1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label1 As Global.System.Web.UI.WebControls.Label
        Label1 = Me.__BuildControlLabel1()
        __parser.AddParsedSubObject(Label1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim AutoGeneratePasswordAlert1 As Global.System.Web.UI.WebControls.Image
        AutoGeneratePasswordAlert1 = Me.__BuildControlAutoGeneratePasswordAlert()
        __parser.AddParsedSubObject(AutoGeneratePasswordAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim AutoGenerateRadio1 As Global.System.Web.UI.WebControls.RadioButtonList
        AutoGenerateRadio1 = Me.__BuildControlAutoGenerateRadio()
        __parser.AddParsedSubObject(AutoGenerateRadio1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label5 As Global.System.Web.UI.WebControls.Label
        Label5 = Me.__BuildControlLabel5()
        __parser.AddParsedSubObject(Label5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim EnableSearchStickinessAlert1 As Global.System.Web.UI.WebControls.Image
        EnableSearchStickinessAlert1 = Me.__BuildControlEnableSearchStickinessAlert()
        __parser.AddParsedSubObject(EnableSearchStickinessAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim EnableSearchStickiness1 As Global.System.Web.UI.WebControls.RadioButtonList
        EnableSearchStickiness1 = Me.__BuildControlEnableSearchStickiness()
        __parser.AddParsedSubObject(EnableSearchStickiness1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label2 As Global.System.Web.UI.WebControls.Label
        Label2 = Me.__BuildControlLabel2()
        __parser.AddParsedSubObject(Label2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim ShowActionsToolbarAlert1 As Global.System.Web.UI.WebControls.Image
        ShowActionsToolbarAlert1 = Me.__BuildControlShowActionsToolbarAlert()
        __parser.AddParsedSubObject(ShowActionsToolbarAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim ShowActionsToolbar1 As Global.System.Web.UI.WebControls.RadioButtonList
        ShowActionsToolbar1 = Me.__BuildControlShowActionsToolbar()
        __parser.AddParsedSubObject(ShowActionsToolbar1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label10 As Global.System.Web.UI.WebControls.Label
        Label10 = Me.__BuildControlLabel10()
        __parser.AddParsedSubObject(Label10)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim NavigationMenuTypeAlert1 As Global.System.Web.UI.WebControls.Image
        NavigationMenuTypeAlert1 = Me.__BuildControlNavigationMenuTypeAlert()
        __parser.AddParsedSubObject(NavigationMenuTypeAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim NavigationMenuType1 As Global.System.Web.UI.WebControls.RadioButtonList
        NavigationMenuType1 = Me.__BuildControlNavigationMenuType()
        __parser.AddParsedSubObject(NavigationMenuType1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label6 As Global.System.Web.UI.WebControls.Label
        Label6 = Me.__BuildControlLabel6()
        __parser.AddParsedSubObject(Label6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim ClickToOpenNavMenuAlert1 As Global.System.Web.UI.WebControls.Image
        ClickToOpenNavMenuAlert1 = Me.__BuildControlClickToOpenNavMenuAlert()
        __parser.AddParsedSubObject(ClickToOpenNavMenuAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim ClickToOpenNavMenu1 As Global.System.Web.UI.WebControls.RadioButtonList
        ClickToOpenNavMenu1 = Me.__BuildControlClickToOpenNavMenu()
        __parser.AddParsedSubObject(ClickToOpenNavMenu1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label4 As Global.System.Web.UI.WebControls.Label
        Label4 = Me.__BuildControlLabel4()
        __parser.AddParsedSubObject(Label4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim SortPasswordListGridsAlert1 As Global.System.Web.UI.WebControls.Image
        SortPasswordListGridsAlert1 = Me.__BuildControlSortPasswordListGridsAlert()
        __parser.AddParsedSubObject(SortPasswordListGridsAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim SortPasswordListGrids1 As Global.Telerik.Web.UI.RadComboBox
        SortPasswordListGrids1 = Me.__BuildControlSortPasswordListGrids()
        __parser.AddParsedSubObject(SortPasswordListGrids1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label7 As Global.System.Web.UI.WebControls.Label
        Label7 = Me.__BuildControlLabel7()
        __parser.AddParsedSubObject(Label7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim SortHomeFolderGridsAlert1 As Global.System.Web.UI.WebControls.Image
        SortHomeFolderGridsAlert1 = Me.__BuildControlSortHomeFolderGridsAlert()
        __parser.AddParsedSubObject(SortHomeFolderGridsAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim SortHomeFolderGrids1 As Global.Telerik.Web.UI.RadComboBox
        SortHomeFolderGrids1 = Me.__BuildControlSortHomeFolderGrids()
        __parser.AddParsedSubObject(SortHomeFolderGrids1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label3 As Global.System.Web.UI.WebControls.Label
        Label3 = Me.__BuildControlLabel3()
        __parser.AddParsedSubObject(Label3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim DefaultPasswordListTemplateAlert1 As Global.System.Web.UI.WebControls.Image
        DefaultPasswordListTemplateAlert1 = Me.__BuildControlDefaultPasswordListTemplateAlert()
        __parser.AddParsedSubObject(DefaultPasswordListTemplateAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim DefaultPasswordListTemplate1 As Global.Telerik.Web.UI.RadComboBox
        DefaultPasswordListTemplate1 = Me.__BuildControlDefaultPasswordListTemplate()
        __parser.AddParsedSubObject(DefaultPasswordListTemplate1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim Label8 As Global.System.Web.UI.WebControls.Label
        Label8 = Me.__BuildControlLabel8()
        __parser.AddParsedSubObject(Label8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim DefaultPasswordListTemplatePermissionsAlert1 As Global.System.Web.UI.WebControls.Image
        DefaultPasswordListTemplatePermissionsAlert1 = Me.__BuildControlDefaultPasswordListTemplatePermissionsAlert()
        __parser.AddParsedSubObject(DefaultPasswordListTemplatePermissionsAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim DefaultPasswordListTemplatePermissions1 As Global.Telerik.Web.UI.RadComboBox
        DefaultPasswordListTemplatePermissions1 = Me.__BuildControlDefaultPasswordListTemplatePermissions()
        __parser.AddParsedSubObject(DefaultPasswordListTemplatePermissions1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>Locale (Date Format):</strong>&nbsp;"))

        Dim LocaleAlert1 As Global.System.Web.UI.WebControls.Image
        LocaleAlert1 = Me.__BuildControlLocaleAlert()
        __parser.AddParsedSubObject(LocaleAlert1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim LocaleComboBox1 As Global.Telerik.Web.UI.RadComboBox
        LocaleComboBox1 = Me.__BuildControlLocaleComboBox()
        __parser.AddParsedSubObject(LocaleComboBox1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        __BuildControlMiscellaneousPage = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Value = "SystemWide"
        ctrl.Selected = True
        ctrl.Text = "System Wide"
        __BuildControl__control154 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Value = "MyOwn"
        ctrl.Text = "Choose My Own"
        __BuildControl__control155 = ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control153(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control154()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control155()
        __ctrl.Add(__ctrl2)
    End Sub

End Class
End Namespace
