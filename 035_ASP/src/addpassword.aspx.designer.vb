Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/addpassword.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/passwords/shared/addpassword.aspx"
            dependencies(1) = "~/passwords/shared/addpassword.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control4))
        Return ctrl
    End Function

    Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(__w, 349, 767, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim ctrl As New RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 1116, 1325, True)
        __w.Write(Raddatepicker1.ClientID)
        Me.WriteUTF8ResourceString(__w, 2441, 2066, True)
        __w.Write(RadMultiPage1.ClientID)
        __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                var titleTextHeight = $(""#titleText"").height();" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & vbCrLf & "                $get(""")
        __w.Write(RadEditor1.ClientID)
        Me.WriteUTF8ResourceString(__w, 4507, 797, True)
        __w.Write(RadMultiPage1.ClientID)
        Me.WriteUTF8ResourceString(__w, 5304, 258, True)
        __w.Write(RadEditor1.ClientID)
        Me.WriteUTF8ResourceString(__w, 5562, 7205, False)
        __w.Write(Session("BadPasswordStrengthIndicator"))
        Me.WriteUTF8ResourceString(__w, 12767, 7398, False)
        If Session("UseRegExMatchingBadPasswords") = True Then
            Me.WriteUTF8ResourceString(__w, 20165, 503, True)
        End If
        Me.WriteUTF8ResourceString(__w, 20668, 515, True)
        __w.Write(Session("CalculationWeightings"))
        __w.Write("';" & vbCrLf & "            var PreferredPasswordLength = '")
        __w.Write(Session("PreferredPasswordLength"))
        __w.Write("';" & vbCrLf & "            var MinimumLowerCaseCharacters = '")
        __w.Write(Session("MinimumLowerCaseCharacters"))
        __w.Write("';" & vbCrLf & "            var MinimumNumericCharacters = '")
        __w.Write(Session("MinimumNumericCharacters"))
        __w.Write("';" & vbCrLf & "            var MinimumSymbolCharacters = '")
        __w.Write(Session("MinimumSymbolCharacters"))
        __w.Write("';" & vbCrLf & "            var MinimumUpperCaseCharacters = '")
        __w.Write(Session("MinimumUpperCaseCharacters"))
        __w.Write("';" & vbCrLf & "            var RequiresUpperAndLowerCase = '")
        __w.Write(Session("RequiresUpperAndLowerCase"))
        Me.WriteUTF8ResourceString(__w, 21183, 5350, True)
        __w.Write(ImageComboBox.ClientID)
        Me.WriteUTF8ResourceString(__w, 26533, 1893, True)
        __w.Write(RadEditor1.ClientID)
        Me.WriteUTF8ResourceString(__w, 28426, 666, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim styleLink As HtmlLink = Me.__BuildControl__control2()
        Dim pageTitle As HtmlTitle
        Dim headLiteral As Literal
        Dim skinCodeBlock As RadCodeBlock
        Dim scriptCodeBlock As RadCodeBlock
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(styleLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & "    "))
        pageTitle = Me.__BuildControl__control3()
        parser.AddParsedSubObject(pageTitle)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        skinCodeBlock = Me.__BuildControl__control4()
        parser.AddParsedSubObject(skinCodeBlock)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29092, 1190, True))
        scriptCodeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(scriptCodeBlock)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim ctrl As New RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control8()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control9()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField1VisibilityButton"
        Me.__BuildControl__control7(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField1Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField1GeneratePasswordButton"
        Me.__BuildControl__control11(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField2VisibilityButton"
        Me.__BuildControl__control15(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField2Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control21()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField2GeneratePasswordButton"
        Me.__BuildControl__control19(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control24()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField3VisibilityButton"
        Me.__BuildControl__control23(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField3Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField3GeneratePasswordButton"
        Me.__BuildControl__control27(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control32()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control33()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField4VisibilityButton"
        Me.__BuildControl__control31(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField4Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField4GeneratePasswordButton"
        Me.__BuildControl__control35(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control40()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control41()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField5VisibilityButton"
        Me.__BuildControl__control39(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField5Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control45()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField5GeneratePasswordButton"
        Me.__BuildControl__control43(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6VisibilityButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control48()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control49()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "GenericField6VisibilityButton"
        Me.__BuildControl__control47(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6GeneratePasswordButton"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxUpdatedControl
        Dim ctrl As New AjaxUpdatedControl()
        ctrl.ControlID = "GenericField6Password"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim firstControl As AjaxUpdatedControl = Me.__BuildControl__control52()
        __ctrl.Add(firstControl)
        Dim secondControl As AjaxUpdatedControl = Me.__BuildControl__control53()
        __ctrl.Add(secondControl)
    End Sub

End Class
End Namespace
