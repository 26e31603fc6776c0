Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadComboBox1() As Global.Telerik.Web.UI.RadTextBox
        Dim textBox As New Global.Telerik.Web.UI.RadTextBox()
        RadComboBox1 = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadComboBox1"
        textBox.Width = New Unit(360.0, UnitType.Pixel)
        CType(textBox, IAttributeAccessor).SetAttribute("Filter", "Contains")
        textBox.Skin = "Metro"
        textBox.AutoPostBack = True
        textBox.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        textBox.TabIndex = 0S
        textBox.Height = New Unit(24.0, UnitType.Pixel)
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLoadingAnimation() As Image
        Dim img As New Image()
        LoadingAnimation = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "LoadingAnimation"
        img.BorderStyle = BorderStyle.None
        img.BorderWidth = New Unit(0.0, UnitType.Pixel)
        img.ImageUrl = "~/images/loading.gif"
        CType(img, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 25px; left: 362px; display: none;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSearchButton() As ImageButton
        Dim button As New ImageButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0.0, UnitType.Pixel)
        button.ImageUrl = "~/images/black-search-16.png"
        CType(button, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 24px; left: 362px;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEraseButton() As ImageButton
        Dim button As New ImageButton()
        EraseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EraseButton"
        button.BorderStyle = BorderStyle.None
        button.BorderWidth = New Unit(0.0, UnitType.Pixel)
        button.ImageUrl = "~/images/black-clean-16.png"
        button.ToolTip = "Click to clear the search textbox"
        CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: 4px; position: absolute; margin-left: -40px !important;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImg1() As ImageButton
        Dim button As New ImageButton()
        Img1 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "Img1"
        CType(button, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        button.OnClientClick = "openSearchHelp(); return false;"
        CType(button, IAttributeAccessor).SetAttribute("alt", "")
        CType(button, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlScreenOptionsIcon() As HtmlImage
        Dim img As New HtmlImage()
        ScreenOptionsIcon = img
        img.ID = "ScreenOptionsIcon"
        img.Src = "/images/black-screen-options-16.png"
        img.Alt = ""
        CType(img, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton2() As LinkButton
        Dim button As New LinkButton()
        LinkButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkButton2"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "OpenScreenOptions(); return false;"
        Dim icon As HtmlImage = __BuildControlScreenOptionsIcon()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            Screen Options" & vbCrLf & "                        "))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListImage() As Image
        Dim img As New Image()
        PasswordListImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordListImage"
        img.ImageAlign = ImageAlign.Baseline
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListTitle() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        PasswordListTitle = div
        div.ID = "PasswordListTitle"
        CType(div, IAttributeAccessor).SetAttribute("class", "title")
        CType(div, IAttributeAccessor).SetAttribute("style", "float: left; padding-right: 10px; white-space: nowrap;")
        Dim img As Image = __BuildControlPasswordListImage()
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(img)
        div.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderPasswordListTitle))
        Return div
    End Function

    Private Sub __RenderPasswordListTitle(writer As HtmlTextWriter, parameterContainer As Control)
        writer.Write(vbCrLf & "                                    ")
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write("&nbsp;&nbsp;")
        writer.Write(Server.HtmlEncode(CStr(Session("PasswordList"))))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearFilterButton2() As LinkButton
        Dim button As New LinkButton()
        ClearFilterButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearFilterButton2"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "HideClearFilterButton2();"
        CType(button, IAttributeAccessor).SetAttribute("style", "font-size: 14px; display: none;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Clear Filter"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListIDLabel() As Label
        Dim lbl As New Label()
        PasswordListIDLabel = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "PasswordListIDLabel"
        lbl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
        lbl.Font.Size = New FontUnit(New Unit(14.0, UnitType.Pixel))
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKey() As Label
        Dim lbl As New Label()
        APIKey = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "APIKey"
        lbl.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
        lbl.Font.Size = New FontUnit(New Unit(14.0, UnitType.Pixel))
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIInformation() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        APIInformation = div
        div.ID = "APIInformation"
        div.Visible = False
        CType(div, IAttributeAccessor).SetAttribute("style", "padding-top: 13px; white-space: nowrap;")
        Dim idLabel As Label
        Dim keyLabel As Label
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        idLabel = __BuildControlPasswordListIDLabel()
        parser.AddParsedSubObject(idLabel)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        keyLabel = __BuildControlAPIKey()
        parser.AddParsedSubObject(keyLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordList() As CheckBox
        Dim box As New CheckBox()
        FavoritePasswordList = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "FavoritePasswordList"
        box.Text = "Favorite"
        box.CausesValidation = False
        box.AutoPostBack = True
        box.ToolTip = "Click to mark Password List as one of your Favorites"
        CType(box, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px; padding-right: 10px;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSharedPrivateImage() As Image
        Dim img As New Image()
        SharedPrivateImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "SharedPrivateImage"
        img.ImageUrl = "~/images/black-administration-16.png"
        img.ImageAlign = ImageAlign.Baseline
        CType(img, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(img, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; margin-bottom: -2px; padding-right: 1px;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSharedPrivateLabel() As Label
        Dim lbl As New Label()
        SharedPrivateLabel = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "SharedPrivateLabel"
        CType(lbl, IAttributeAccessor).SetAttribute("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsLabel() As Label
        Dim lbl As New Label()
        PermissionsLabel = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "PermissionsLabel"
        CType(lbl, IAttributeAccessor).SetAttribute("style", "padding-right: 10px; font-family: 'Segoe UI',Tahoma,arial,sans-serif;font-size: 14px;")
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewGuideImage() As Image
        Dim img As New Image()
        ViewGuideImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "ViewGuideImage"
        img.ImageUrl = "~/images/black-guide-16.png"
        img.ImageAlign = ImageAlign.Baseline
        CType(img, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlViewGuideButton() As LinkButton
        Dim button As New LinkButton()
        ViewGuideButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ViewGuideButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "OpenGuideWindow(); return false;"
        Dim img As Image = __BuildControlViewGuideImage()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Guide" & vbCrLf & "                                    "))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthImage() As Image
        Dim img As New Image()
        PasswordStrengthImage = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordStrengthImage"
        img.ImageUrl = "~/images/black-strength-policies-16.png"
        img.ImageAlign = ImageAlign.Baseline
        CType(img, IAttributeAccessor).SetAttribute("style", "margin-bottom: -3px; border: 0px;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthButton() As LinkButton
        Dim button As New LinkButton()
        PasswordStrengthButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordStrengthButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "top.openMyRadWindow('/help/passwordstrength.aspx?PasswordStrengthPolicyID=', 700, 710); return false;"
        Dim img As Image = __BuildControlPasswordStrengthImage()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Strength Policy" & vbCrLf & "                                    "))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridHeaderInformation() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        GridHeaderInformation = div
        div.ID = "GridHeaderInformation"
        div.Visible = True
        CType(div, IAttributeAccessor).SetAttribute("style", "white-space: nowrap;")
        Dim favoriteBox As CheckBox
        Dim sharedImage As Image
        Dim sharedLabel As Label
        Dim permissions As Label
        Dim guideButton As LinkButton
        Dim strengthButton As LinkButton
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        favoriteBox = __BuildControlFavoritePasswordList()
        parser.AddParsedSubObject(favoriteBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        sharedImage = __BuildControlSharedPrivateImage()
        parser.AddParsedSubObject(sharedImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        sharedLabel = __BuildControlSharedPrivateLabel()
        parser.AddParsedSubObject(sharedLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        permissions = __BuildControlPermissionsLabel()
        parser.AddParsedSubObject(permissions)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        guideButton = __BuildControlViewGuideButton()
        parser.AddParsedSubObject(guideButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        strengthButton = __BuildControlPasswordStrengthButton()
        parser.AddParsedSubObject(strengthButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim title As HtmlGenericControl
        Dim clearButton As LinkButton
        Dim apiInfo As HtmlGenericControl
        Dim headerInfo As HtmlGenericControl
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         <table cellpadding=""0"" cellspacing=""0"" style=""width: 100%; white-space: nowrap;"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""height: 20px;"">" & vbCrLf & "                                "))
        title = __BuildControlPasswordListTitle()
        parser.AddParsedSubObject(title)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class=""clearFilter2"" style=""float: left; margin: 0; padding: 10px 0 0 0; font-size: 18px; white-space: nowrap;"">" & vbCrLf & "                                    &nbsp;"))
        clearButton = __BuildControlClearFilterButton2()
        parser.AddParsedSubObject(clearButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                 "))
        apiInfo = __BuildControlAPIInformation()
        parser.AddParsedSubObject(apiInfo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""padding-top: 9px; text-align: right; white-space: nowrap;"">" & vbCrLf & "                                "))
        headerInfo = __BuildControlGridHeaderInformation()
        parser.AddParsedSubObject(headerInfo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                         </tr>" & vbCrLf & "                         </table>                       " & vbCrLf & "                        " & vbCrLf & "                        "))
        Return codeBlock
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddButton2() As LinkButton
        Dim button As New LinkButton()
        AddButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddButton2"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Add"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions2() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        ModifyActions2 = div
        div.ID = "ModifyActions2"
        CType(div, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim addButton As LinkButton
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        addButton = __BuildControlAddButton2()
        parser.AddParsedSubObject(addButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton2() As LinkButton
        Dim button As New LinkButton()
        DocumentsButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DocumentsButton2"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Documents"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton2() As LinkButton
        Dim button As New LinkButton()
        PermalinkButton2 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PermalinkButton2"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "openPasswordListPermalink(); return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl("Permalink"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Return item
    End Function

End Class
End Namespace
