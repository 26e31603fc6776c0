Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting5 As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
        settings.Add(setting5)
        Dim setting32, setting35, setting38, setting41, setting44, setting47, setting50, setting53, setting56, setting59 As Telerik.Web.UI.AjaxSetting
        Dim setting8 As Telerik.Web.UI.AjaxSetting = __BuildControl__control8()
        settings.Add(setting8)
        Dim setting62, setting65, setting68 As Telerik.Web.UI.AjaxSetting
        Dim setting11 As Telerik.Web.UI.AjaxSetting = __BuildControl__control11()
        settings.Add(setting11)
        Dim setting14 As Telerik.Web.UI.AjaxSetting = __BuildControl__control14()
        settings.Add(setting14)
        Dim setting17 As Telerik.Web.UI.AjaxSetting = __BuildControl__control17()
        settings.Add(setting17)
        Dim setting20 As Telerik.Web.UI.AjaxSetting = __BuildControl__control20()
        settings.Add(setting20)
        Dim setting23 As Telerik.Web.UI.AjaxSetting = __BuildControl__control23()
        settings.Add(setting23)
        Dim setting26 As Telerik.Web.UI.AjaxSetting = __BuildControl__control26()
        settings.Add(setting26)
        Dim setting29 As Telerik.Web.UI.AjaxSetting = __BuildControl__control29()
        settings.Add(setting29)
        setting32 = __BuildControl__control32()
        settings.Add(setting32)
        setting35 = __BuildControl__control35()
        settings.Add(setting35)
        setting38 = __BuildControl__control38()
        settings.Add(setting38)
        setting41 = __BuildControl__control41()
        settings.Add(setting41)
        setting44 = __BuildControl__control44()
        settings.Add(setting44)
        setting47 = __BuildControl__control47()
        settings.Add(setting47)
        setting50 = __BuildControl__control50()
        settings.Add(setting50)
        setting53 = __BuildControl__control53()
        settings.Add(setting53)
        setting56 = __BuildControl__control56()
        settings.Add(setting56)
        setting59 = __BuildControl__control59()
        settings.Add(setting59)
        setting62 = __BuildControl__control62()
        settings.Add(setting62)
        setting65 = __BuildControl__control65()
        settings.Add(setting65)
        setting68 = __BuildControl__control68()
        settings.Add(setting68)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim result As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(ctrl.AjaxSettings)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim result As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-user-account-policies-16.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label
        Dim result As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "PolicyName"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPolicyName() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        PolicyName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyName"
        Dim widthTarget As System.Web.UI.WebControls.TextBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.MaxLength = 50
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As System.Web.UI.WebControls.Label
        Dim result As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Policy Description"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPolicyDescription() As System.Web.UI.WebControls.TextBox
        Dim result As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        PolicyDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyDescription"
        Dim widthTarget As System.Web.UI.WebControls.TextBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.MaxLength = 100
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Preferences"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password List Screen Options"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Home Page and Folder Screen Options"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Mobile Access Options"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As Telerik.Web.UI.RadTab
        Dim result As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password List Options"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal tabs As Telerik.Web.UI.RadTabCollection)
        Dim tab72 As Telerik.Web.UI.RadTab = __BuildControl__control72()
        tabs.Add(tab72)
        Dim tab73 As Telerik.Web.UI.RadTab = __BuildControl__control73()
        tabs.Add(tab73)
        Dim tab74 As Telerik.Web.UI.RadTab = __BuildControl__control74()
        tabs.Add(tab74)
        Dim tab75 As Telerik.Web.UI.RadTab = __BuildControl__control75()
        tabs.Add(tab75)
        Dim tab76 As Telerik.Web.UI.RadTab = __BuildControl__control76()
        tabs.Add(tab76)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim result As Telerik.Web.UI.RadTabStrip
        Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        Dim widthTarget As Telerik.Web.UI.RadTabStrip = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(987.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControl__control71(ctrl.Tabs)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "False"
        ctrl.Value = "True"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "True"
        ctrl.Value = "False"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control77(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item78 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control78()
        items.Add(item78)
        Dim item79 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control79()
        items.Add(item79)
        Dim item80 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control80()
        items.Add(item80)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordVisibility() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        PasswordVisibility = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisibility"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        __BuildControl__control77(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "True"
        ctrl.Value = "True"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "False"
        ctrl.Value = "False"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item82 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control82()
        items.Add(item82)
        Dim item83 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control83()
        items.Add(item83)
        Dim item84 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control84()
        items.Add(item84)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoGeneratePasswords() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        AutoGeneratePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoGeneratePasswords"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        __BuildControl__control81(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "True"
        ctrl.Value = "True"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "False"
        ctrl.Value = "False"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control85(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item86 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control86()
        items.Add(item86)
        Dim item87 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control87()
        items.Add(item87)
        Dim item88 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control88()
        items.Add(item88)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEnableSearchStickiness() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        EnableSearchStickiness = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableSearchStickiness"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        __BuildControl__control85(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bottom"
        ctrl.Value = "1"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Top"
        ctrl.Value = "2"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bottom & Top"
        ctrl.Value = "3"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control89(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item90 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control90()
        items.Add(item90)
        Dim item91 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control91()
        items.Add(item91)
        Dim item92 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control92()
        items.Add(item92)
        Dim item93 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control93()
        items.Add(item93)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbar() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ShowActionsToolbar = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowActionsToolbar"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        __BuildControl__control89(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hovering over it"
        ctrl.Value = "False"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Clicking on it"
        ctrl.Value = "True"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal items As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item95 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control95()
        items.Add(item95)
        Dim item96 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control96()
        items.Add(item96)
        Dim item97 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control97()
        items.Add(item97)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClickToOpenNavMenu() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ClickToOpenNavMenu = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClickToOpenNavMenu"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        __BuildControl__control94(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Telerik.Web.UI.RadComboBox
        Dim result As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        LocaleComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LocaleComboBox"
        ctrl.Skin = "Metro"
        Dim widthTarget As Telerik.Web.UI.RadComboBox = ctrl
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        widthTarget.Width = size
        ctrl.AutoPostBack = True
        ctrl.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        ctrl.CausesValidation = False
        Dim heightTarget As Telerik.Web.UI.RadComboBox = ctrl
        size = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        heightTarget.MaxHeight = size
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Ignore"
        ctrl.Value = ""
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Use the System Wide Authentication Settings"
        ctrl.Value = "-1"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Passthrough AD Authentication"
        ctrl.Value = "0"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD Authentication"
        ctrl.Value = "1"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Google Authenticator"
        ctrl.Value = "2"
        result = ctrl
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem
        Dim result As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ctrl.Value = "3"
        result = ctrl
        Return result
    End Function

End Class
End Namespace
