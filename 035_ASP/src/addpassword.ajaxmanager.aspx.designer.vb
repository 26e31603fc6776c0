Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control125(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control126()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control127()
        __ctrl.Add(controlInstance1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard10"

        Me.__BuildControl__control125(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control129(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control130()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control131()
        __ctrl.Add(controlInstance1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard11"

        Me.__BuildControl__control129(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AddAuditLink"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "hiddenPasswordField"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control133(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control134()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control135()
        __ctrl.Add(controlInstance1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CopyClipboard12"

        Me.__BuildControl__control133(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control137(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control138()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton"

        Me.__BuildControl__control137(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "LinkADAccountsButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control140(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control141()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkADAccountsButton"

        Me.__BuildControl__control140(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "CheckADAccountExistsButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control143(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control144()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CheckADAccountExistsButton"

        Me.__BuildControl__control143(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ConfirmPassword"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "BadPasswordImage"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "StrengthStatus"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control146(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control147()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control148()
        __ctrl.Add(controlInstance1)

        Dim controlInstance2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control149()
        __ctrl.Add(controlInstance2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "Password"

        Me.__BuildControl__control146(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "bottomPositionDivx"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control151(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control152()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ImageComboBox"

        Me.__BuildControl__control151(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control155() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ValidationScripts"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Val_HourRadComboBox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Val_MinuteRadComboBox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control154(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control155()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control156()
        __ctrl.Add(controlInstance1)

        Dim controlInstance2 As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control157()
        __ctrl.Add(controlInstance2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ValidationScripts"

        Me.__BuildControl__control154(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "Scripts"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control159(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control160()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "Scripts"

        Me.__BuildControl__control159(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ResetNotification"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control162(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)


        Dim controlInstance As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control163()
        __ctrl.Add(controlInstance)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "PasswordResetEnabled"

        Me.__BuildControl__control162(__ctrl.UpdatedControls)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)

        Dim controlInstance As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control6()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control10()
        __ctrl.Add(controlInstance1)

        Dim controlInstance2 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control14()
        __ctrl.Add(controlInstance2)

        Dim controlInstance3 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control18()
        __ctrl.Add(controlInstance3)

        Dim controlInstance4 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control22()
        __ctrl.Add(controlInstance4)

        Dim controlInstance5 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control26()
        __ctrl.Add(controlInstance5)

        Dim controlInstance6 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control30()
        __ctrl.Add(controlInstance6)

        Dim controlInstance7 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control34()
        __ctrl.Add(controlInstance7)

        Dim controlInstance8 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control38()
        __ctrl.Add(controlInstance8)

        Dim controlInstance9 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control42()
        __ctrl.Add(controlInstance9)

        Dim controlInstance10 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control46()
        __ctrl.Add(controlInstance10)

        Dim controlInstance11 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control50()
        __ctrl.Add(controlInstance11)

        Dim controlInstance12 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control54()
        __ctrl.Add(controlInstance12)

        Dim controlInstance13 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control58()
        __ctrl.Add(controlInstance13)

        Dim controlInstance14 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control62()
        __ctrl.Add(controlInstance14)

        Dim controlInstance15 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control66()
        __ctrl.Add(controlInstance15)

        Dim controlInstance16 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control70()
        __ctrl.Add(controlInstance16)

        Dim controlInstance17 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control74()
        __ctrl.Add(controlInstance17)

        Dim controlInstance18 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control78()
        __ctrl.Add(controlInstance18)

        Dim controlInstance19 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control82()
        __ctrl.Add(controlInstance19)

        Dim controlInstance20 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control86()
        __ctrl.Add(controlInstance20)

        Dim controlInstance21 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control89()
        __ctrl.Add(controlInstance21)

        Dim controlInstance22 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control92()
        __ctrl.Add(controlInstance22)

        Dim controlInstance23 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control96()
        __ctrl.Add(controlInstance23)

        Dim controlInstance24 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control100()
        __ctrl.Add(controlInstance24)

        Dim controlInstance25 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control104()
        __ctrl.Add(controlInstance25)

        Dim controlInstance26 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control108()
        __ctrl.Add(controlInstance26)

        Dim controlInstance27 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control112()
        __ctrl.Add(controlInstance27)

        Dim controlInstance28 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control116()
        __ctrl.Add(controlInstance28)

        Dim controlInstance29 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control120()
        __ctrl.Add(controlInstance29)

        Dim controlInstance30 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control124()
        __ctrl.Add(controlInstance30)

        Dim controlInstance31 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control128()
        __ctrl.Add(controlInstance31)

        Dim controlInstance32 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control132()
        __ctrl.Add(controlInstance32)

        Dim controlInstance33 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control136()
        __ctrl.Add(controlInstance33)

        Dim controlInstance34 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control139()
        __ctrl.Add(controlInstance34)

        Dim controlInstance35 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control142()
        __ctrl.Add(controlInstance35)

        Dim controlInstance36 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control145()
        __ctrl.Add(controlInstance36)

        Dim controlInstance37 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control150()
        __ctrl.Add(controlInstance37)

        Dim controlInstance38 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control153()
        __ctrl.Add(controlInstance38)

        Dim controlInstance39 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control158()
        __ctrl.Add(controlInstance39)

        Dim controlInstance40 As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control161()
        __ctrl.Add(controlInstance40)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager

        __ctrl = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control5(__ctrl.AjaxSettings)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"

        __ctrl.ImageUrl = "~/images/nav-osc.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTreePath() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.TreePath = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TreePath"

        __ctrl.Text = ""

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock

        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock

        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = __ctrl
        __ctrl.ID = "RadCodeBlock2"

        Dim label As Global.System.Web.UI.WebControls.Label

        label = Me.__BuildControlTreePath

        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(label)

        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock2))

        Return __ctrl

    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)

        __w.Write(vbCrLf & "            <div id=""titleText"">" & vbCrLf & "                Add new password to <strong>'")
        __w.Write(Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        __w.Write("'</strong> Password List&nbsp;")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(".<br /><br />" & vbCrLf & "            </div>" & vbCrLf & "        ")

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control165() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Password Details"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Notes"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Security"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset Options"
        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Heartbeat Options"
        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadTab

        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Browser Form Fields"
        __ctrl.Visible = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control164(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)


        Dim controlInstance As Global.Telerik.Web.UI.RadTab = __BuildControl__control165()
        __ctrl.Add(controlInstance)

        Dim controlInstance1 As Global.Telerik.Web.UI.RadTab = __BuildControl__control166()
        __ctrl.Add(controlInstance1)

        Dim controlInstance2 As Global.Telerik.Web.UI.RadTab = __BuildControl__control167()
        __ctrl.Add(controlInstance2)

        Dim controlInstance3 As Global.Telerik.Web.UI.RadTab = __BuildControl__control168()
        __ctrl.Add(controlInstance3)

        Dim controlInstance4 As Global.Telerik.Web.UI.RadTab = __BuildControl__control169()
        __ctrl.Add(controlInstance4)

        Dim controlInstance5 As Global.Telerik.Web.UI.RadTab = __BuildControl__control170()
        __ctrl.Add(controlInstance5)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip

        Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip

        __ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"

        __ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(706.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        Me.__BuildControl__control164(__ctrl.Tabs)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"

        __ctrl.Text = "Title"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTitle_Field() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.Title_Field = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Title_Field"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(410.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MaxLength = 255

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTitleDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TitleDiv = __ctrl
        __ctrl.ID = "TitleDiv"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px;")

        Dim label As Global.System.Web.UI.WebControls.Label

        Dim textbox As Global.System.Web.UI.WebControls.TextBox

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                <div style=""float: left; width: 140px;"">"))

        label = Me.__BuildControlLabel7

        parser.AddParsedSubObject(label)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span></div>" & vbCrLf & _
                "                <div style=""float: left;"">"))

        textbox = Me.__BuildControlTitle_Field

        parser.AddParsedSubObject(textbox)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"

        __ctrl.Text = "Managed Account"

        Return __ctrl

    End Function

End Class
End Namespace
