Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPSecretKey"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPBarcode"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control56()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control57()
        __ctrl.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control58()
        __ctrl.Add(third)
        Dim fourth As AjaxUpdatedControl = __BuildControl__control59()
        __ctrl.Add(fourth)
        Dim fifth As AjaxUpdatedControl = __BuildControl__control60()
        __ctrl.Add(fifth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ShowOTPSecretButton"
        __BuildControl__control55(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ShowOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ClearOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "GenerateOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPSecretKey"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPBarcode"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control63()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control64()
        __ctrl.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control65()
        __ctrl.Add(third)
        Dim fourth As AjaxUpdatedControl = __BuildControl__control66()
        __ctrl.Add(fourth)
        Dim fifth As AjaxUpdatedControl = __BuildControl__control67()
        __ctrl.Add(fifth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenerateOTPSecretButton"
        __BuildControl__control62(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ShowOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ClearOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "GenerateOTPSecretButton"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPSecretKey"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPBarcode"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control70()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control71()
        __ctrl.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control72()
        __ctrl.Add(third)
        Dim fourth As AjaxUpdatedControl = __BuildControl__control73()
        __ctrl.Add(fourth)
        Dim fifth As AjaxUpdatedControl = __BuildControl__control74()
        __ctrl.Add(fifth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ClearOTPSecretButton"
        __BuildControl__control69(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "OTPType"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "TOTPTimeStep"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "TOTPClockDrift"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "HOTPUserCounter"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "HOTPOTPDigits"
        updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control77()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control78()
        __ctrl.Add(second)
        Dim third As AjaxUpdatedControl = __BuildControl__control79()
        __ctrl.Add(third)
        Dim fourth As AjaxUpdatedControl = __BuildControl__control80()
        __ctrl.Add(fourth)
        Dim fifth As AjaxUpdatedControl = __BuildControl__control81()
        __ctrl.Add(fifth)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "OTPType"
        __BuildControl__control76(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting1 As AjaxSetting = __BuildControl__control5()
        __ctrl.Add(setting1)
        Dim setting10, setting11, setting12, setting13 As AjaxSetting
        Dim setting2 As AjaxSetting = __BuildControl__control8()
        __ctrl.Add(setting2)
        Dim setting3 As AjaxSetting = __BuildControl__control11()
        __ctrl.Add(setting3)
        Dim setting4 As AjaxSetting = __BuildControl__control14()
        __ctrl.Add(setting4)
        Dim setting5 As AjaxSetting = __BuildControl__control18()
        __ctrl.Add(setting5)
        Dim setting6 As AjaxSetting = __BuildControl__control25()
        __ctrl.Add(setting6)
        Dim setting7 As AjaxSetting = __BuildControl__control33()
        __ctrl.Add(setting7)
        Dim setting8 As AjaxSetting = __BuildControl__control40()
        __ctrl.Add(setting8)
        Dim setting9 As AjaxSetting = __BuildControl__control47()
        __ctrl.Add(setting9)
        setting10 = __BuildControl__control54()
        __ctrl.Add(setting10)
        setting11 = __BuildControl__control61()
        __ctrl.Add(setting11)
        setting12 = __BuildControl__control68()
        __ctrl.Add(setting12)
        setting13 = __BuildControl__control75()
        __ctrl.Add(setting13)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        CType(manager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(manager.AjaxSettings)
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/black-preferences-16.png"
        img.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/red-info-16.png"
        img.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        UserAccountPolicyLabel = label
        label.ID = "UserAccountPolicyLabel"
        label.Visible = False
        Dim img As System.Web.UI.WebControls.Image
        Dim parser As System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        img = __BuildControlImage2()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3121, 300, True))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Home Page"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Color Theme"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Mobile Access Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Browser Extension"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Remote Session Launcher"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As RadTabCollection)
        Dim tab1 As RadTab = __BuildControl__control83()
        __ctrl.Add(tab1)
        Dim tab2 As RadTab = __BuildControl__control84()
        __ctrl.Add(tab2)
        Dim tab3 As RadTab = __BuildControl__control85()
        __ctrl.Add(tab3)
        Dim tab4 As RadTab = __BuildControl__control86()
        __ctrl.Add(tab4)
        Dim tab5 As RadTab = __BuildControl__control87()
        __ctrl.Add(tab5)
        Dim tab6 As RadTab = __BuildControl__control88()
        __ctrl.Add(tab6)
        Dim tab7 As RadTab = __BuildControl__control89()
        __ctrl.Add(tab7)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim strip As New RadTabStrip()
        RadTabStrip1 = strip
        strip.ApplyStyleSheetSkin(Me)
        strip.ID = "RadTabStrip1"
        strip.Orientation = TabStripOrientation.HorizontalTop
        strip.Width = New System.Web.UI.WebControls.Unit(1047.0R, System.Web.UI.WebControls.UnitType.Pixel)
        strip.SelectedIndex = 0
        strip.MultiPageID = "RadMultiPage1"
        strip.Skin = "Metro"
        strip.CausesValidation = False
        __BuildControl__control82(strip.Tabs)
        Return strip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Return to the last selected Password List/Folder"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Return to the Password List/Folder selected below"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control91()
        __ctrl.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control92()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRememberLastPasswordList() As System.Web.UI.WebControls.RadioButtonList
        Dim list As New System.Web.UI.WebControls.RadioButtonList()
        RememberLastPasswordList = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "RememberLastPasswordList"
        list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control90(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Collapse all nodes in the Navigation Tree"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Remember expand status of all nodes in Navigation Tree"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control94()
        __ctrl.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control95()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlCollapseTree() As System.Web.UI.WebControls.RadioButtonList
        Dim list As New System.Web.UI.WebControls.RadioButtonList()
        CollapseTree = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "CollapseTree"
        list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control93(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "Show all Password List/Folders in the Navigation Tree"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Hide all Password List/Folders in the Navigation Tree"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As System.Web.UI.WebControls.ListItem = __BuildControl__control97()
        __ctrl.Add(item1)
        Dim item2 As System.Web.UI.WebControls.ListItem = __BuildControl__control98()
        __ctrl.Add(item2)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideNodes() As System.Web.UI.WebControls.RadioButtonList
        Dim list As New System.Web.UI.WebControls.RadioButtonList()
        HideNodes = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "HideNodes"
        list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.AutoPostBack = True
        __BuildControl__control96(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNavTreeNodeLimit() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        NavTreeNodeLimit = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "NavTreeNodeLimit"
        box.MaxLength = 100
        box.Width = New System.Web.UI.WebControls.Unit(151.0R, System.Web.UI.WebControls.UnitType.Pixel)
        box.Text = ""
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As RadTreeNodeBinding
        Dim binding As New RadTreeNodeBinding()
        Return binding
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control99(ByVal __ctrl As RadTreeNodeBindingCollection)
        Dim binding As RadTreeNodeBinding = __BuildControl__control100()
        __ctrl.Add(binding)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTreeView1() As RadTreeView
        Dim tree As New RadTreeView()
        RadTreeView1 = tree
        tree.ApplyStyleSheetSkin(Me)
        tree.ID = "RadTreeView1"
        tree.Skin = "Metro"
        tree.EnableDragAndDrop = False
        tree.EnableDragAndDropBetweenNodes = False
        tree.Height = New System.Web.UI.WebControls.Unit(320.0R, System.Web.UI.WebControls.UnitType.Pixel)
        tree.Font.Names = New String() {"'Segoe UI'", "Tahoma", "arial", "sans-serif"}
        tree.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(13.0R, System.Web.UI.WebControls.UnitType.Pixel))
        CType(tree, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "border: 1px solid #CBE7F5;")
        __BuildControl__control99(tree.DataBindings)
        Return tree
    End Function

End Class
End Namespace
