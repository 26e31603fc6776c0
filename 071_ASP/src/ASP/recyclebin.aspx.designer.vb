Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/recyclebin.aspx"
        If Not passwords_shared_recyclebin_aspx.__initialized Then
            passwords_shared_recyclebin_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies() As String
            dependencies = New String(1) {}
            dependencies(0) = "~/passwords/shared/recyclebin.aspx"
            dependencies(1) = "~/passwords/shared/recyclebin.aspx.vb"
            passwords_shared_recyclebin_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            passwords_shared_recyclebin_aspx.__initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl.Href = "~/App_Themes/Menu.Metro.css"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTitle
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim ctrl As Global.System.Web.UI.WebControls.Literal
        ctrl = New Global.System.Web.UI.WebControls.Literal
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control5))
        Return ctrl
    End Function

    Private Sub __Render__control5(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        __w.Write(Global.Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Global.Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 789, 1963, False)
        If Request.QueryString("RefreshTree") = "True" Then
            __w.Write(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "            //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "            window.parent.RefreshPasswordsTree('")
            __w.Write(Session("PasswordListID"))
            __w.Write("');" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "        ")
        End If
        Me.WriteUTF8ResourceString(__w, 2752, 1289, False)
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 4041, 2966, False)
        If Session("AutoHidePasswords").ToString() <> "" Then
            __w.Write(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                timeOutValue = parseInt(")
            __w.Write(Session("AutoHidePasswords"))
            __w.Write(") * 1000;" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                ")
        End If
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 7007, 343, True)
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.WriteUTF8ResourceString(__w, 7350, 971, True)
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 8321, 337, True)
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.WriteUTF8ResourceString(__w, 8658, 676, True)
        End If
        Me.WriteUTF8ResourceString(__w, 9334, 2480, True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlHead
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl2 = Me.__BuildControl__control2()
        parser.AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.HtmlControls.HtmlLink
        ctrl3 = Me.__BuildControl__control3()
        parser.AddParsedSubObject(ctrl3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></s" +
                    "cript>" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script" +
                    ">" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "    "))

        Dim ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTitle
        ctrl4 = Me.__BuildControl__control4()
        parser.AddParsedSubObject(ctrl4)

        Dim ctrl5 As Global.System.Web.UI.WebControls.Literal
        ctrl5 = Me.__BuildControllitHead()
        parser.AddParsedSubObject(ctrl5)

        Dim ctrl6 As Global.Telerik.Web.UI.RadCodeBlock
        ctrl6 = Me.__BuildControl__control5()
        parser.AddParsedSubObject(ctrl6)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "<style type=""text/css"">" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "    " +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "   #searchSubmit1{  " +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "       margin-top: 2px;" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "       position: absolute;" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + Global.Microsoft.VisualBasic.ChrW(9) + "   margin-left: -21px !important;" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "   }  " +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "</style>" +
                    Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10)))

        Dim ctrl7 As Global.Telerik.Web.UI.RadCodeBlock
        ctrl7 = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(ctrl7)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As Global.Telerik.Web.UI.RadScriptManager
        ctrl = New Global.Telerik.Web.UI.RadScriptManager
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"

        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadGrid1"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control9()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control8(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadGrid1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control12()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "RadGrid1"
        Me.__BuildControl__control11(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PasswordColumnsListBox"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control15()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "PasswordColumnsListBox"
        Me.__BuildControl__control14(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadComboBox1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control18()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control19()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "GeneratePasswordButton"
        Me.__BuildControl__control17(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "RadGrid1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control22()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "AddAuditLink"
        Me.__BuildControl__control21(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "TheValue"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control25()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "GetValueButton"
        Me.__BuildControl__control24(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PasswordViewedLink"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control28()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "PasswordViewedLink"
        Me.__BuildControl__control27(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "MainPanel"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control31()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "GridActionsComboBox"
        Me.__BuildControl__control30(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "MainPanel"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl
        ctrl = Me.__BuildControl__control34()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = New Global.Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "multiple"
        Me.__BuildControl__control33(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting
        ctrl = Me.__BuildControl__control7()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control10()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control13()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control16()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control20()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control23()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control26()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control29()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control32()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager
        ctrl = New Global.Telerik.Web.UI.RadAjaxManager
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")

        Me.__BuildControl__control6(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewGuideImage() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image
        Me.ViewGuideImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewGuideImage"
        ctrl.ImageUrl = "~/images/viewguide.png"
        ctrl.ToolTip = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onmouseover", "OpenGuideWindow();")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: wait;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock
        ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock2 = ctrl
        ctrl.ID = "RadCodeBlock2"

        Dim ctrl2 As Global.System.Web.UI.WebControls.Image
        ctrl2 = Me.__BuildControlViewGuideImage()
        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(ctrl2)
        ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                        <h3 class=""passwordList"" style=""padding-bottom: 2px;"">Recycle Bin - ")
        __w.Write(Global.System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        __w.Write("&nbsp;")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</h3>" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                        ")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Linked Passwords"
        ctrl.ImageUrl = "~/images/black-link-16.png"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Restore"
        ctrl.ImageUrl = "~/images/black-undo-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control43()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control44()
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control45()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ctrl.Value = "RootMenu"

        Me.__BuildControl__control42(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control41()
        __ctrl.Add(ctrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu
        ctrl = New Global.Telerik.Web.UI.RadMenu
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu1"
        ctrl.Skin = "Metro"
        ctrl.OnClientItemClicking = "onGridMenuClicked"
        ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        ctrl.BackColor = Global.System.Drawing.Color.Transparent
        ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")

        Me.__BuildControl__control40(ctrl.Items)
        AddHandler ctrl.ItemClick, AddressOf Me.RadMenu1_ItemClick
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim ctrl As Global.Telerik.Web.UI.RadMenu

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = __ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                                                         " +
                        Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                                            "))
        ctrl = Me.__BuildControl__control39()
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "                                        "))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control38), Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"

        ctrl.AllowFiltering = False

        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

End Class
End Namespace
