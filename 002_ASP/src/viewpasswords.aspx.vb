Namespace ASP
Partial Class passwords_shared_viewpasswords_aspx
    Inherits passwords_Shared_viewpasswords

#Region "Built code - DO NOT EDIT"
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ExportHistoryButton"
        __BuildControl__control49(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control52(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control53()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "OneTimeAccessButton"
        __BuildControl__control52(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control55(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control56()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control54() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ExportPermissionsButton"
        __BuildControl__control55(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control59() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control58(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control59()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ExportPasswordStrengthButton"
        __BuildControl__control58(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control62() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "ListAdminActionsComboBox"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control63() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control64() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "PasswordListTitle"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control65() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "GridHeaderInformation"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control66() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "APIInformation"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control61(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control62()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control63()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control64()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control65()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control66()
        __ctrl.Add(__ctrl5)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control60() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ListAdminActionsComboBox"
        __BuildControl__control61(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control69() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "ListAdminActionsComboBox2"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control70() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control71() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "PasswordListTitle"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control72() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "GridHeaderInformation"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control73() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "APIInformation"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control68(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control69()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control70()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control71()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control72()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control73()
        __ctrl.Add(__ctrl5)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control67() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ListAdminActionsComboBox2"
        __BuildControl__control68(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control76() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control77() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "PasswordsRecords"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control75(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control76()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control77()
        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control74() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "GridActionsComboBox"
        __BuildControl__control75(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control81() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "PasswordsRecords"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control79(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control80()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control81()
        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "GridActionsComboBox2"
        __BuildControl__control79(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control84() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RecentActivityPanel"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control85() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RecentActivityRecords"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control83(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control84()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control85()
        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control82() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "GridActionsComboBox3"
        __BuildControl__control83(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control88() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "MainPanel"
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control87(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control88()
        __ctrl.Add(__ctrl1)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control86() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "multiple"
        __BuildControl__control87(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control91() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "SearchButton"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "EraseButton"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control93() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control91()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control92()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control93()
        __ctrl.Add(__ctrl3)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control89() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "SearchButton"
        __BuildControl__control90(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadComboBox1"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "EraseButton"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control98() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control95(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control96()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control97()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control98()
        __ctrl.Add(__ctrl3)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "EraseButton"
        __BuildControl__control95(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadComboBox1"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control102() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "EraseButton"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid1"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control100(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control101()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control102()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control103()
        __ctrl.Add(__ctrl3)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "RadComboBox1"
        __BuildControl__control100(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "ShowAllPLButton"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "PasswordListsListBox"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control105(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control106()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control107()
        __ctrl.Add(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "ShowAllPLButton"
        __BuildControl__control105(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "FavoritePasswordList"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control109(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control110()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "FavoritePasswordList"
        __BuildControl__control109(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl

        Dim tmp1 As New Telerik.Web.UI.AjaxUpdatedControl()
        tmp1.ControlID = "RadGrid2"
        tmp1.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control112(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control113()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting

        Dim tmp1 As New Telerik.Web.UI.AjaxSetting()
        tmp1.AjaxControlID = "RefreshAuditingButton"
        __BuildControl__control112(tmp1.UpdatedControls)
        __ctrl = tmp1

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)

        Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = __BuildControl__control9()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = __BuildControl__control16()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = __BuildControl__control20()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.AjaxSetting = __BuildControl__control23()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.AjaxSetting = __BuildControl__control27()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.AjaxSetting = __BuildControl__control31()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.AjaxSetting = __BuildControl__control34()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.AjaxSetting = __BuildControl__control38()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.AjaxSetting = __BuildControl__control42()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.AjaxSetting = __BuildControl__control45()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.AjaxSetting = __BuildControl__control48()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.AjaxSetting = __BuildControl__control51()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.AjaxSetting = __BuildControl__control54()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.AjaxSetting = __BuildControl__control57()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.AjaxSetting = __BuildControl__control60()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.AjaxSetting = __BuildControl__control67()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.AjaxSetting = __BuildControl__control74()
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.AjaxSetting = __BuildControl__control78()
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.AjaxSetting = __BuildControl__control82()
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.AjaxSetting = __BuildControl__control86()
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Telerik.Web.UI.AjaxSetting = __BuildControl__control89()
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Telerik.Web.UI.AjaxSetting = __BuildControl__control94()
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Telerik.Web.UI.AjaxSetting = __BuildControl__control99()
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.AjaxSetting = __BuildControl__control104()
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Telerik.Web.UI.AjaxSetting = __BuildControl__control108()
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Telerik.Web.UI.AjaxSetting = __BuildControl__control111()
        __ctrl.Add(__ctrl26)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Telerik.Web.UI.RadAjaxManager

        Dim tmp1 As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = tmp1
        tmp1.ApplyStyleSheetSkin(Me)
        tmp1.ID = "RadAjaxManager1"
        CType(tmp1, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control7(tmp1.ClientEvents)
        Me.__BuildControl__control8(tmp1.AjaxSettings)
        __ctrl = tmp1

        Return __ctrl
    End Function

#End Region

End Class
End Namespace
