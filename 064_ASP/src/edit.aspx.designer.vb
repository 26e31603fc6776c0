Option Strict On
Option Explicit On

Namespace ASP

    Partial Public Class admin_users_edit_aspx
        Inherits Global.admin_users_edit

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/users/edit.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/users/edit.aspx"
                dependencies(1) = "~/admin/users/edit.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim litControl As New System.Web.UI.WebControls.Literal()
            litHead = litControl
            litControl.ID = "litHead"
            Return litControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(__w, 0, 323, True)
            __w.Write(AuthenticationOption.ClientID)
            Me.WriteUTF8ResourceString(__w, 323, 599, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim litControl As System.Web.UI.WebControls.Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = CType(head, System.Web.UI.IParserAccessor)
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            litControl = Me.__BuildControllitHead()
            parser.AddParsedSubObject(litControl)
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        'SEPARATE PASSWORD SETTING

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateSeparatePasswordButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "GenerateSeparatePasswordButton"
            Me.__BuildControl__control6(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailSeparatePasswordButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
            __ctrl.Add(second)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "EmailSeparatePasswordButton"
            Me.__BuildControl__control10(setting.UpdatedControls)
            Return setting
        End Function

        'PIN SETTING

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GeneratePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ScramblePadPin"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailScramblePadPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control15()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control18()
            __ctrl.Add(fourth)
            Dim fifth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(fifth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "GeneratePinButton"
            Me.__BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        'Google KEY

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SecretKey"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadBarcode1"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control23()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control24()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
            __ctrl.Add(fourth)
            Dim fifth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control26()
            __ctrl.Add(fifth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "GenerateGoogleKeyButton"
            Me.__BuildControl__control21(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SecretKey"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearGoogleKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "RadBarcode1"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control30()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control32()
            __ctrl.Add(fourth)
            Dim fifth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(fifth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ClearGoogleKeyButton"
            Me.__BuildControl__control28(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GeneratePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ScramblePadPin"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailScramblePadPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control36()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control38()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control39()
            __ctrl.Add(fourth)
            Dim fifth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control40()
            __ctrl.Add(fifth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "EmailScramblePadPinButton"
            Me.__BuildControl__control35(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GeneratePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ScramblePadPin"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SeparatePassword"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailScramblePadPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearPinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control43()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control44()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control45()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control46()
            __ctrl.Add(fourth)
            Dim fifth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control47()
            __ctrl.Add(fifth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ClearPinButton"
            Me.__BuildControl__control42(setting.UpdatedControls)
            Return setting
        End Function

        'MOBILE PIN SETTING

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateMobilePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MobileAccessPin"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "EmailMobilePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ClearMobilePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control49(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim first As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control50()
            __ctrl.Add(first)
            Dim second As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control51()
            __ctrl.Add(second)
            Dim third As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control52()
            __ctrl.Add(third)
            Dim fourth As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control53()
            __ctrl.Add(fourth)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "GenerateMobilePinButton"
            Me.__BuildControl__control49(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "GenerateMobilePinButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MobileAccessPin"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

    End Class

End Namespace
