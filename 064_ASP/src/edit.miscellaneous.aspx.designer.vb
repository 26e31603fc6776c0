Option Strict On
Option Explicit On

Imports System.Web

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = ""
        __ctrl.IsSeparator = true
        __ctrl.CssClass = "BaseColor"
        __ctrl.Attributes("style") = "height: 10px !important;"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control149(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim child As Global.Telerik.Web.UI.RadComboBoxItem

        child = Me.__BuildControl__control150
        __ctrl.Add(child)

        child = Me.__BuildControl__control151
        __ctrl.Add(child)

    End Sub
    '''<summary>
    '''__BuildControlDefaultPasswordListTemplate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDefaultPasswordListTemplate() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.DefaultPasswordListTemplate = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DefaultPasswordListTemplate"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = true
        __ctrl.CausesValidation = false
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("style") = "padding-top: 5px;"
        Me.__BuildControl__control149(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLabel16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel16() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label16 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label16"
        __ctrl.Text = "When creating new Shared Password Lists, base the permissions on the following " & _
            "Template's permissions:"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlDefaultPasswordListTemplatePermissionsAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDefaultPasswordListTemplatePermissionsAlert() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.DefaultPasswordListTemplatePermissionsAlert = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DefaultPasswordListTemplatePermissionsAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = false
        __ctrl.ToolTip = "A User Account Policy setting has set this option for you."

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Do not use template"
        __ctrl.Font.Italic = true
        __ctrl.Value = "0"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = ""
        __ctrl.IsSeparator = true
        __ctrl.CssClass = "BaseColor"
        __ctrl.Attributes("style") = "height: 10px !important;"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control152(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim child As Global.Telerik.Web.UI.RadComboBoxItem

        child = Me.__BuildControl__control153
        __ctrl.Add(child)

        child = Me.__BuildControl__control154
        __ctrl.Add(child)

    End Sub
    '''<summary>
    '''__BuildControlDefaultPasswordListTemplatePermissions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDefaultPasswordListTemplatePermissions() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.DefaultPasswordListTemplatePermissions = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DefaultPasswordListTemplatePermissions"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = true
        __ctrl.CausesValidation = false
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("style") = "padding-top: 5px;"
        Me.__BuildControl__control152(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLocaleAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLocaleAlert() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.LocaleAlert = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LocaleAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = false
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLocaleComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.LocaleComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LocaleComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending
        __ctrl.Attributes("style") = "padding-top: 5px;"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlMiscellaneousPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.MiscellaneousPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MiscellaneousPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1232, 317, true))

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControlPasswordVisibilityAlert

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl3 = Me.__BuildControlPasswordVisibilityRadio

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>"))

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Label
        __ctrl4 = Me.__BuildControlLabel11

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl5 As Global.System.Web.UI.WebControls.Image
        __ctrl5 = Me.__BuildControlAutoGeneratePasswordAlert

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl6 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl6 = Me.__BuildControlAutoGeneratePasswordsRadio

        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     <strong>"))

        Dim __ctrl7 As Global.System.Web.UI.WebControls.Label
        __ctrl7 = Me.__BuildControlLabel14

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image
        __ctrl8 = Me.__BuildControlEnableSearchStickinessAlert

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl9 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl9 = Me.__BuildControlEnableSearchStickiness

        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>"))

        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControlLabel12

        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl11 As Global.System.Web.UI.WebControls.Image
        __ctrl11 = Me.__BuildControlShowActionsToolbarAlert

        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl12 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl12 = Me.__BuildControlShowActionsToolbar

        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>"))

        Dim __ctrl13 As Global.System.Web.UI.WebControls.Label
        __ctrl13 = Me.__BuildControlLabel18

        __parser.AddParsedSubObject(__ctrl13)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Image
        __ctrl14 = Me.__BuildControlNavigationMenuTypeAlert

        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl15 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl15 = Me.__BuildControlNavigationMenuType

        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>"))

        Dim __ctrl16 As Global.System.Web.UI.WebControls.Label
        __ctrl16 = Me.__BuildControlLabel15

        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl17 As Global.System.Web.UI.WebControls.Image
        __ctrl17 = Me.__BuildControlClickToOpenNavMenuAlert

        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl18 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl18 = Me.__BuildControlClickToOpenNavMenu

        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>"))

        Dim __ctrl19 As Global.System.Web.UI.WebControls.Label
        __ctrl19 = Me.__BuildControlLabel9

        __parser.AddParsedSubObject(__ctrl19)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl20 As Global.System.Web.UI.WebControls.Image
        __ctrl20 = Me.__BuildControlSortPasswordListGridsAlert

        __parser.AddParsedSubObject(__ctrl20)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBox
        __ctrl21 = Me.__BuildControlSortPasswordListGrids

        __parser.AddParsedSubObject(__ctrl21)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim __ctrl22 As Global.System.Web.UI.WebControls.Label
        __ctrl22 = Me.__BuildControlLabel10

        __parser.AddParsedSubObject(__ctrl22)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl23 As Global.System.Web.UI.WebControls.Image
        __ctrl23 = Me.__BuildControlSortHomeFolderGridsAlert

        __parser.AddParsedSubObject(__ctrl23)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBox
        __ctrl24 = Me.__BuildControlSortHomeFolderGrids

        __parser.AddParsedSubObject(__ctrl24)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim __ctrl25 As Global.System.Web.UI.WebControls.Label
        __ctrl25 = Me.__BuildControlLabel13

        __parser.AddParsedSubObject(__ctrl25)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl26 As Global.System.Web.UI.WebControls.Image
        __ctrl26 = Me.__BuildControlDefaultPasswordListTemplateAlert

        __parser.AddParsedSubObject(__ctrl26)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBox
        __ctrl27 = Me.__BuildControlDefaultPasswordListTemplate

        __parser.AddParsedSubObject(__ctrl27)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>"))

        Dim __ctrl28 As Global.System.Web.UI.WebControls.Label
        __ctrl28 = Me.__BuildControlLabel16

        __parser.AddParsedSubObject(__ctrl28)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</strong>&nbsp;"))

        Dim __ctrl29 As Global.System.Web.UI.WebControls.Image
        __ctrl29 = Me.__BuildControlDefaultPasswordListTemplatePermissionsAlert

        __parser.AddParsedSubObject(__ctrl29)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBox
        __ctrl30 = Me.__BuildControlDefaultPasswordListTemplatePermissions

        __parser.AddParsedSubObject(__ctrl30)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <strong>Locale (Date Format):</strong>&nbsp;"))

        Dim __ctrl31 As Global.System.Web.UI.WebControls.Image
        __ctrl31 = Me.__BuildControlLocaleAlert

        __parser.AddParsedSubObject(__ctrl31)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))

        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBox
        __ctrl32 = Me.__BuildControlLocaleComboBox

        __parser.AddParsedSubObject(__ctrl32)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "SystemWide"
        __ctrl.Selected = true
        __ctrl.Text = "System Wide"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "MyOwn"
        __ctrl.Text = "Choose My Own"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control155(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim child As Global.System.Web.UI.WebControls.ListItem

        child = Me.__BuildControl__control156
        __ctrl.Add(child)

        child = Me.__BuildControl__control157
        __ctrl.Add(child)

    End Sub
    '''<summary>
    '''__BuildControlChooseColorTheme control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChooseColorTheme() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.ChooseColorTheme = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ChooseColorTheme"
        __ctrl.AutoPostBack = true
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control155(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlColorThemeAlert1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlColorThemeAlert1() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.ColorThemeAlert1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ColorThemeAlert1"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.Visible = false
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."

        Return __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"

        Return __ctrl
    End Function


    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"

        Return __ctrl
    End Function

End Class
End Namespace
