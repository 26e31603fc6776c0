Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_users_edit_aspx
    Inherits Global.admin_users_edit

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "EmailMobilePinButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ClearMobilePinButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control56()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control57()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control58()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control59()
        collection.Add(updated4)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "EmailMobilePinButton"
        __BuildControl__control55(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateMobilePinButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "MobileAccessPin"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "EmailMobilePinButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ClearMobilePinButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control62()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control63()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control64()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control65()
        collection.Add(updated4)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ClearMobilePinButton"
        __BuildControl__control61(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control68()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control69()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control70()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control71()
        collection.Add(updated4)
        Dim updated5 As AjaxUpdatedControl = __BuildControl__control72()
        collection.Add(updated5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ShowOTPSecretButton"
        __BuildControl__control67(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control75()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control76()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control77()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control78()
        collection.Add(updated4)
        Dim updated5 As AjaxUpdatedControl = __BuildControl__control79()
        collection.Add(updated5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenerateOTPSecretButton"
        __BuildControl__control74(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ShowOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "ClearOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "GenerateOTPSecretButton"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPSecretKey"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPBarcode"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control82()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control83()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control84()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control85()
        collection.Add(updated4)
        Dim updated5 As AjaxUpdatedControl = __BuildControl__control86()
        collection.Add(updated5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ClearOTPSecretButton"
        __BuildControl__control81(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "OTPType"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "TOTPTimeStep"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "TOTPClockDrift"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "HOTPUserCounter"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As AjaxUpdatedControl
        Dim updatedControl As New AjaxUpdatedControl()
        updatedControl.ControlID = "HOTPOTPDigits"
        updatedControl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal collection As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = __BuildControl__control89()
        collection.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = __BuildControl__control90()
        collection.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = __BuildControl__control91()
        collection.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = __BuildControl__control92()
        collection.Add(updated4)
        Dim updated5 As AjaxUpdatedControl = __BuildControl__control93()
        collection.Add(updated5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "OTPType"
        __BuildControl__control88(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal collection As AjaxSettingsCollection)
        Dim setting1 As AjaxSetting = __BuildControl__control5()
        collection.Add(setting1)
        Dim setting2 As AjaxSetting = __BuildControl__control9()
        collection.Add(setting2)
        Dim setting3 As AjaxSetting = __BuildControl__control13()
        collection.Add(setting3)
        Dim setting4 As AjaxSetting = __BuildControl__control20()
        collection.Add(setting4)
        Dim setting5 As AjaxSetting = __BuildControl__control27()
        collection.Add(setting5)
        Dim setting6 As AjaxSetting = __BuildControl__control34()
        collection.Add(setting6)
        Dim setting7 As AjaxSetting = __BuildControl__control41()
        collection.Add(setting7)
        Dim setting8 As AjaxSetting = __BuildControl__control48()
        collection.Add(setting8)
        Dim setting9 As AjaxSetting = __BuildControl__control54()
        collection.Add(setting9)
        Dim setting10 As AjaxSetting = __BuildControl__control60()
        collection.Add(setting10)
        Dim setting11 As AjaxSetting = __BuildControl__control66()
        collection.Add(setting11)
        Dim setting12 As AjaxSetting = __BuildControl__control73()
        collection.Add(setting12)
        Dim setting13 As AjaxSetting = __BuildControl__control80()
        collection.Add(setting13)
        Dim setting14 As AjaxSetting = __BuildControl__control87()
        collection.Add(setting14)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim manager As New RadAjaxManager()
        RadAjaxManager1 = manager
        manager.ApplyStyleSheetSkin(Me)
        manager.ID = "RadAjaxManager1"
        CType(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(manager.AjaxSettings)
        Return manager
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/black-user-accounts-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim img As New Global.System.Web.UI.WebControls.Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/red-info-16.png"
        img.ImageAlign = ImageAlign.AbsBottom
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        UserAccountPolicyLabel = div
        div.ID = "UserAccountPolicyLabel"
        div.Visible = False
        Dim img As Global.System.Web.UI.WebControls.Image
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        img = __BuildControlImage1()
        parser.AddParsedSubObject(img)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    &nbsp;Please note the Security Administrators of Passwordstate have set various preferences for this user, which cannot be changed." & vbCrLf & "                    <br />" & vbCrLf & "                "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserLabel() As Label
        Dim lbl As New Label()
        UserLabel = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "UserLabel"
        lbl.Text = ""
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim lbl As Label
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <h3 class=""passwordList"" style=""padding-bottom: 5px;"">"))
        lbl = __BuildControlUserLabel()
        parser.AddParsedSubObject(lbl)
        parser.AddParsedSubObject(New LiteralControl("</h3>" & vbCrLf & "                "))
        Return codeBlock
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Account Details"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Color Theme"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Mobile Access Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal collection As RadTabCollection)
        Dim tab1 As RadTab = __BuildControl__control95()
        collection.Add(tab1)
        Dim tab2 As RadTab = __BuildControl__control96()
        collection.Add(tab2)
        Dim tab3 As RadTab = __BuildControl__control97()
        collection.Add(tab3)
        Dim tab4 As RadTab = __BuildControl__control98()
        collection.Add(tab4)
        Dim tab5 As RadTab = __BuildControl__control99()
        collection.Add(tab5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim tabStrip As New RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = TabStripOrientation.HorizontalTop
        tabStrip.Width = New Unit(987.0, UnitType.Pixel)
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        tabStrip.CausesValidation = False
        __BuildControl__control94(tabStrip.Tabs)
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim lbl As New Label()
        Label5 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label5"
        lbl.Text = "UserID"
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserID() As Label
        Dim lbl As New Label()
        UserID = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "UserID"
        lbl.Text = ""
        CType(lbl, IAttributeAccessor).SetAttribute("MaxLength", "100")
        Return lbl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim lbl As New Label()
        Label1 = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "Label1"
        lbl.Text = "First Name"
        Return lbl
    End Function

End Class
End Namespace
