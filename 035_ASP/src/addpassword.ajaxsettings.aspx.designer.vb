Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField6GeneratePasswordButton"
        Me.__BuildControl__control51(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control55(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control56()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control57()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField7VisibilityButton"
        Me.__BuildControl__control55(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField7Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control60()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control61()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField7GeneratePasswordButton"
        Me.__BuildControl__control59(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control63(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control64()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control65()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField8VisibilityButton"
        Me.__BuildControl__control63(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField8Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control67(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control68()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control69()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField8GeneratePasswordButton"
        Me.__BuildControl__control67(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control73() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control71(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control72()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control73()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField9VisibilityButton"
        Me.__BuildControl__control71(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control77() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField9Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control75(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control76()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control77()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control74() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField9GeneratePasswordButton"
        Me.__BuildControl__control75(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control80() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10VisibilityButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control79(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control80()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control81()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control78() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField10VisibilityButton"
        Me.__BuildControl__control79(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "GenericField10Password"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control83(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control84()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control85()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GenericField10GeneratePasswordButton"
        Me.__BuildControl__control83(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PasswordPanel"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control87(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control88()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "GeneratePasswordButton"
        Me.__BuildControl__control87(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control90(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control91()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard"
        Me.__BuildControl__control90(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control95() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control93(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control94()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control95()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard2"
        Me.__BuildControl__control93(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control98()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control99()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control96() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard3"
        Me.__BuildControl__control97(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control101(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control102()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control103()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard4"
        Me.__BuildControl__control101(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control105(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control106()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control107()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard5"
        Me.__BuildControl__control105(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control109(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control110()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control111()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard6"
        Me.__BuildControl__control109(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control113(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control114()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control115()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard7"
        Me.__BuildControl__control113(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control117(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control118()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control119()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard8"
        Me.__BuildControl__control117(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "hiddenPasswordField"
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control121(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = Me.__BuildControl__control122()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control123()
        __ctrl.Add(ctrl)

    End Sub

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.AjaxSetting

        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting

        ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard9"
        Me.__BuildControl__control121(ctrl.UpdatedControls)
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        Return ctrl

    End Function

End Class
End Namespace
