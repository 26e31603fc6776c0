Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "1"
        __ctrl.Selected = True
        __ctrl.Text = "Bottom"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Top"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "3"
        __ctrl.Text = "Bottom & Top"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control112(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control113()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control114()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control115()
        __ctrl.Add(item3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbar() As RadioButtonList
        Dim __ctrl As New RadioButtonList()
        ShowActionsToolbar = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowActionsToolbar"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control112(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel18() As Label
        Dim __ctrl As New Label()
        Label18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label18"
        __ctrl.Text = "Use the following type of Navigation Menu system:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNavigationMenuTypeAlert() As Image
        Dim __ctrl As New Image()
        NavigationMenuTypeAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NavigationMenuTypeAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = ""
        __ctrl.Selected = True
        __ctrl.Text = "Use System Wide Menu System"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "V"
        __ctrl.Text = "Vertical Menu System"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "H"
        __ctrl.Text = "Horizontal Menu System"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control117()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control118()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control119()
        __ctrl.Add(item3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNavigationMenuType() As RadioButtonList
        Dim __ctrl As New RadioButtonList()
        NavigationMenuType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NavigationMenuType"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control116(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel15() As Label
        Dim __ctrl As New Label()
        Label15 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label15"
        __ctrl.Text = "Expand bottom Horizontal Navigation Menu items by:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClickToOpenNavMenuAlert() As Image
        Dim __ctrl As New Image()
        ClickToOpenNavMenuAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClickToOpenNavMenuAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "Hovering over it"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Clicking on it"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control120(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control121()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control122()
        __ctrl.Add(item2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClickToOpenNavMenu() As RadioButtonList
        Dim __ctrl As New RadioButtonList()
        ClickToOpenNavMenu = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClickToOpenNavMenu"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control120(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Label
        Dim __ctrl As New Label()
        Label9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = "On all Password List screens, sort the grid by the following column:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGridsAlert() As Image
        Dim __ctrl As New Image()
        SortPasswordListGridsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortPasswordListGridsAlert"
        __ctrl.Visible = False
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = ImageAlign.AbsBottom
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not sort by default"
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "UserName"
        __ctrl.Value = "UserName"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ExpiryDate"
        __ctrl.Value = "ExpiryDate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField1"
        __ctrl.Value = "GenericField1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField2"
        __ctrl.Value = "GenericField2"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField3"
        __ctrl.Value = "GenericField3"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField4"
        __ctrl.Value = "GenericField4"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField5"
        __ctrl.Value = "GenericField5"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField6"
        __ctrl.Value = "GenericField6"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField7"
        __ctrl.Value = "GenericField7"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField8"
        __ctrl.Value = "GenericField8"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField9"
        __ctrl.Value = "GenericField9"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField10"
        __ctrl.Value = "GenericField10"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control123(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control124()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control125()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control126()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control127()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control128()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control129()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control130()
        __ctrl.Add(item7)
        Dim item8 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control131()
        __ctrl.Add(item8)
        Dim item9 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control132()
        __ctrl.Add(item9)
        Dim item10 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control133()
        __ctrl.Add(item10)
        Dim item11 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control134()
        __ctrl.Add(item11)
        Dim item12 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control135()
        __ctrl.Add(item12)
        Dim item13 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control136()
        __ctrl.Add(item13)
        Dim item14 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control137()
        __ctrl.Add(item14)
        Dim item15 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control138()
        __ctrl.Add(item15)
        Dim item16 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control139()
        __ctrl.Add(item16)
        Dim item17 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control140()
        __ctrl.Add(item17)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGrids() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Telerik.Web.UI.RadComboBox()
        SortPasswordListGrids = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortPasswordListGrids"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(420.0R, UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control123(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim __ctrl As New Label()
        Label10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label10"
        __ctrl.Text = "On the Passwords Home and all Folder screens, sort the Search Results and Favorite Passwords grids by the following column:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGridsAlert() As Image
        Dim __ctrl As New Image()
        SortHomeFolderGridsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortHomeFolderGridsAlert"
        __ctrl.Visible = False
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = ImageAlign.AbsBottom
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not sort by default"
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "UserName"
        __ctrl.Value = "UserName"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ExpiryDate"
        __ctrl.Value = "ExpiryDate"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control141(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control142()
        __ctrl.Add(item1)
        Dim item2 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control143()
        __ctrl.Add(item2)
        Dim item3 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control144()
        __ctrl.Add(item3)
        Dim item4 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control145()
        __ctrl.Add(item4)
        Dim item5 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control146()
        __ctrl.Add(item5)
        Dim item6 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control147()
        __ctrl.Add(item6)
        Dim item7 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control148()
        __ctrl.Add(item7)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGrids() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Telerik.Web.UI.RadComboBox()
        SortHomeFolderGrids = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortHomeFolderGrids"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(420.0R, UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control141(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As Label
        Dim __ctrl As New Label()
        Label13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label13"
        __ctrl.Text = "When creating new Shared Password Lists, base the settings on the following Template's settings:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplateAlert() As Image
        Dim __ctrl As New Image()
        DefaultPasswordListTemplateAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPasswordListTemplateAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = ImageAlign.AbsBottom
        __ctrl.Visible = False
        __ctrl.ToolTip = "A User Account Policy setting has set this option for you."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not use template"
        __ctrl.Font.Italic = True
        __ctrl.Value = "0"
        Return __ctrl
    End Function

End Class
End Namespace
