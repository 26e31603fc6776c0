Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "AddAuditLink"
        __BuildControl__control52(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "PasswordsPanel"
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control58() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "FavoritesPanel"
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control56(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control57()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control58()
        collection.Add(second)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control55() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "multiple"
        __BuildControl__control56(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control61() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "TheValue"
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control62() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "hiddenPasswordField"
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control60(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control61()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control62()
        collection.Add(second)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control59() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "GetValueButton"
        __BuildControl__control60(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control65() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control66() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control67() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control64(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control65()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control66()
        collection.Add(second)
        Dim third As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control67()
        collection.Add(third)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control63() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SearchButton"
        __BuildControl__control64(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control70() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control71() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control72() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "RadComboBox1"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control69(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control70()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control71()
        collection.Add(second)
        Dim third As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control72()
        collection.Add(third)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control68() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadComboBox1"
        __BuildControl__control69(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control75() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchHostsGrid"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control76() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "EraseButton2"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control77() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchHostsTextbox"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control74(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control75()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control76()
        collection.Add(second)
        Dim third As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control77()
        collection.Add(third)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control73() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SearchHostsTextbox"
        __BuildControl__control74(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "RadComboBox1"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control81() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "EraseButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control82() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchPasswordsGrid"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control79(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control80()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control81()
        collection.Add(second)
        Dim third As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control82()
        collection.Add(third)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "EraseButton"
        __BuildControl__control79(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control85() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchHostsTextbox"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control86() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "EraseButton2"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control87() As Telerik.Web.UI.AjaxUpdatedControl
        Dim result As Telerik.Web.UI.AjaxUpdatedControl
        Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
        updated.ControlID = "SearchHostsGrid"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        result = updated
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control84(collection As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim first As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control85()
        collection.Add(first)
        Dim second As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control86()
        collection.Add(second)
        Dim third As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control87()
        collection.Add(third)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control83() As Telerik.Web.UI.AjaxSetting
        Dim result As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "EraseButton2"
        __BuildControl__control84(setting.UpdatedControls)
        result = setting
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control7(collection As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting1 As Telerik.Web.UI.AjaxSetting = __BuildControl__control8()
        collection.Add(setting1)
        Dim setting10, setting11, setting12, setting13, setting14, setting15, setting16, setting17 As Telerik.Web.UI.AjaxSetting
        Dim setting2 As Telerik.Web.UI.AjaxSetting = __BuildControl__control14()
        collection.Add(setting2)
        Dim setting3 As Telerik.Web.UI.AjaxSetting = __BuildControl__control20()
        collection.Add(setting3)
        Dim setting4 As Telerik.Web.UI.AjaxSetting = __BuildControl__control24()
        collection.Add(setting4)
        Dim setting5 As Telerik.Web.UI.AjaxSetting = __BuildControl__control28()
        collection.Add(setting5)
        Dim setting6 As Telerik.Web.UI.AjaxSetting = __BuildControl__control32()
        collection.Add(setting6)
        Dim setting7 As Telerik.Web.UI.AjaxSetting = __BuildControl__control37()
        collection.Add(setting7)
        Dim setting8 As Telerik.Web.UI.AjaxSetting = __BuildControl__control42()
        collection.Add(setting8)
        Dim setting9 As Telerik.Web.UI.AjaxSetting = __BuildControl__control47()
        collection.Add(setting9)
        setting10 = __BuildControl__control51()
        collection.Add(setting10)
        setting11 = __BuildControl__control55()
        collection.Add(setting11)
        setting12 = __BuildControl__control59()
        collection.Add(setting12)
        setting13 = __BuildControl__control63()
        collection.Add(setting13)
        setting14 = __BuildControl__control68()
        collection.Add(setting14)
        setting15 = __BuildControl__control73()
        collection.Add(setting15)
        setting16 = __BuildControl__control78()
        collection.Add(setting16)
        setting17 = __BuildControl__control83()
        collection.Add(setting17)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim result As Telerik.Web.UI.RadAjaxManager
        Dim manager As New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        DirectCast(manager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control7(manager.AjaxSettings)
        result = manager
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTitleLabel() As System.Web.UI.WebControls.Label
        Dim result As System.Web.UI.WebControls.Label
        Dim label As New System.Web.UI.WebControls.Label()
        TitleLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "TitleLabel"
        label.CssClass = "homePageTitle"
        result = label
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlScreenOptionsIcon() As System.Web.UI.HtmlControls.HtmlImage
        Dim result As System.Web.UI.HtmlControls.HtmlImage
        Dim image As New System.Web.UI.HtmlControls.HtmlImage()
        ScreenOptionsIcon = image
        image.ID = "ScreenOptionsIcon"
        image.Src = "/images/black-screen-options-16.png"
        image.Alt = ""
        DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlScreenOptionsButton() As System.Web.UI.WebControls.LinkButton
        Dim result As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        ScreenOptionsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScreenOptionsButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "OpenScreenOptions(); return false;"
        Dim icon As System.Web.UI.HtmlControls.HtmlImage = __BuildControlScreenOptionsIcon()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            Screen Options" & vbCrLf & "                        "))
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlFolderOptionsIcon() As System.Web.UI.HtmlControls.HtmlImage
        Dim result As System.Web.UI.HtmlControls.HtmlImage
        Dim image As New System.Web.UI.HtmlControls.HtmlImage()
        FolderOptionsIcon = image
        image.ID = "FolderOptionsIcon"
        image.Src = "/images/black-folder-options-16.png"
        image.Alt = ""
        DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlFolderOptionsButton() As System.Web.UI.WebControls.LinkButton
        Dim result As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        FolderOptionsButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "FolderOptionsButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        Dim icon As System.Web.UI.HtmlControls.HtmlImage = __BuildControlFolderOptionsIcon()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            Folder Properties" & vbCrLf & "                        "))
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlViewGuideImage() As System.Web.UI.HtmlControls.HtmlImage
        Dim result As System.Web.UI.HtmlControls.HtmlImage
        Dim image As New System.Web.UI.HtmlControls.HtmlImage()
        ViewGuideImage = image
        image.ID = "ViewGuideImage"
        image.Src = "/images/black-guide-16.png"
        image.Alt = ""
        DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlGuideButton() As System.Web.UI.WebControls.LinkButton
        Dim result As System.Web.UI.WebControls.LinkButton
        Dim button As New System.Web.UI.WebControls.LinkButton()
        GuideButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuideButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "OpenGuideWindow(); return false;"
        Dim icon As System.Web.UI.HtmlControls.HtmlImage = __BuildControlViewGuideImage()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            Guide" & vbCrLf & "                        "))
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadComboBox1() As Telerik.Web.UI.RadTextBox
        Dim result As Telerik.Web.UI.RadTextBox
        Dim textBox As New Telerik.Web.UI.RadTextBox()
        RadComboBox1 = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "RadComboBox1"
        Dim size As New System.Web.UI.WebControls.Unit(260.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        DirectCast(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")
        textBox.Skin = "Metro"
        textBox.AutoPostBack = True
        textBox.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        size = New System.Web.UI.WebControls.Unit(24.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Height = size
        textBox.TabIndex = 0S
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLoadingAnimation() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim image As New System.Web.UI.WebControls.Image()
        LoadingAnimation = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LoadingAnimation"
        image.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim size As New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        image.BorderWidth = size
        image.ClientIDMode = System.Web.UI.ClientIDMode.Static
        image.ImageUrl = "~/images/loading.gif"
        DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")
        result = image
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        SearchButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SearchButton"
        button.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim size As New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.BorderWidth = size
        button.ClientIDMode = System.Web.UI.ClientIDMode.Static
        button.ImageUrl = "~/images/black-search-16.png"
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlEraseButton() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        EraseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EraseButton"
        button.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Dim size As New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.BorderWidth = size
        button.ClientIDMode = System.Web.UI.ClientIDMode.Static
        button.ImageUrl = "~/images/black-clean-16.png"
        button.ToolTip = "Click to clear the search textbox"
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImg1() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        Img1 = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "Img1"
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        button.OnClientClick = "openSearchHelp(); return false;"
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("alt", "")
        DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        result = button
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control91(container As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                <div>No records found or you must enter some search criteria.</div>" & vbCrLf & "                                                            "))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Check-In Password"
        item.ImageUrl = "~/images/black-checkin-16.png"
        DirectCast(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Email Password Permalink"
        item.ImageUrl = "~/images/black-permalink-16.png"
        DirectCast(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        result = item
        Return result
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadMenuItem
        Dim result As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Move to Different Password List"
        item.ImageUrl = "~/images/black-copy-16.png"
        DirectCast(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        result = item
        Return result
    End Function
End Class
End Namespace
