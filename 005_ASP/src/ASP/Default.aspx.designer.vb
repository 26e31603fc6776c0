Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/preferences/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/preferences/Default.aspx"
            dependencies(1) = "~/preferences/default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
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
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        __ctrl.SetAttribute("rel", "stylesheet")
        __ctrl.SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 0, 1469, False)
        __w.Write(Me.AuthenticationOption.ClientID)
        Me.WriteUTF8ResourceString(__w, 1469, 749, True)
        __w.Write(Session("MobileAccessPinCodeLength"))
        Me.WriteUTF8ResourceString(__w, 2218, 903, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl3 As System.Web.UI.WebControls.Literal
        Dim __ctrl4 As Telerik.Web.UI.RadCodeBlock
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        __ctrl2 = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl4)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadTreeView1"
        __ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "RadTreeView1"
        Me.__BuildControl__control6(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton"
        Me.__BuildControl__control9(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveCloseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveCloseButton"
        Me.__BuildControl__control12(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePinButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadPin"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GeneratePinButton"
        Me.__BuildControl__control15(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AuthenticationOption"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control21()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control24()
        __ctrl.Add(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GenerateButton"
        Me.__BuildControl__control19(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ShowButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AuthenticationOption"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control27()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control30()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control32()
        __ctrl.Add(__ctrl6)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ClearButton"
        Me.__BuildControl__control26(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control35()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control39()
        __ctrl.Add(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "GenerateGoogleKeyButton"
        Me.__BuildControl__control34(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "EmailGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control46()
        __ctrl.Add(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ClearGoogleKeyButton"
        Me.__BuildControl__control41(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ShowButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control50()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control51()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control52()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control53()
        __ctrl.Add(__ctrl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "ShowButton"
        Me.__BuildControl__control48(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ShowOTPSecretButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ClearOTPSecretButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateOTPSecretButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function
End Class
End Namespace
