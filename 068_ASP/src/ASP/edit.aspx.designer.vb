Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/useraccountpolicies/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/useraccountpolicies/edit.aspx"
            dependencies(1) = "~/admin/useraccountpolicies/edit.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim lit As New Literal()
        litHead = lit
        lit.ID = "litHead"
        Return lit
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        CType(codeBlock, System.Web.UI.Control).ID = "RadCodeBlock1"
        CType(codeBlock, System.Web.UI.Control).SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(writer, 0, 313, True)
        writer.Write(PolicyName.ClientID)
        Me.WriteUTF8ResourceString(writer, 313, 1042, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control2()
        Dim title As HtmlTitle
        Dim lit As Literal
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        title = __BuildControl__control3()
        parser.AddParsedSubObject(title)
        lit = __BuildControllitHead()
        parser.AddParsedSubObject(lit)
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        CType(scriptManager, System.Web.UI.Control).ID = "RadScriptManager1"
        CType(scriptManager, ScriptManager).AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordVisibility"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control7()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "PasswordVisibility"
        __BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "AutoGeneratePasswords"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control10()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "AutoGeneratePasswords"
        __BuildControl__control9(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "EnableSearchStickiness"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control13()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "EnableSearchStickiness"
        __BuildControl__control12(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ShowActionsToolbar"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control16()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ShowActionsToolbar"
        __BuildControl__control15(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ClickToOpenNavMenu"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control19()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ClickToOpenNavMenu"
        __BuildControl__control18(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "LocaleComboBox"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control22()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "LocaleComboBox"
        __BuildControl__control21(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "AuthenticationOption"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control25()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "AuthenticationOption"
        __BuildControl__control24(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "P_ShowHeader"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control28()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "P_ShowHeader"
        __BuildControl__control27(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "P_ShowFilters"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control31()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "P_ShowFilters"
        __BuildControl__control30(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RA_ShowHeader"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control34()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RA_ShowHeader"
        __BuildControl__control33(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RA_Visible"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control36(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control37()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RA_Visible"
        __BuildControl__control36(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PagerStyle"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control40()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "PagerStyle"
        __BuildControl__control39(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "Charts_Visible"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control43()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "Charts_Visible"
        __BuildControl__control42(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SortPasswordListGrids"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control46()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SortPasswordListGrids"
        __BuildControl__control45(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "DockSettings"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control49()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DockSettings"
        __BuildControl__control48(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "Statistics_Visible"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control52()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "Statistics_Visible"
        __BuildControl__control51(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "StatisticsGraphType"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control55()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "StatisticsGraphType"
        __BuildControl__control54(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "StatisticsGraphStacked"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control58()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "StatisticsGraphStacked"
        __BuildControl__control57(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "StatisticsGraphTheme"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control60(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control61()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "StatisticsGraphTheme"
        __BuildControl__control60(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SortHomeFolderGrids"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control64()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SortHomeFolderGrids"
        __BuildControl__control63(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "MobileHomePage"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control67()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "MobileHomePage"
        __BuildControl__control66(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "MobileMaxRecords"
        Return updated
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control70()
        ctrl.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "MobileMaxRecords"
        __BuildControl__control69(setting.UpdatedControls)
        Return setting
    End Function

End Class
End Namespace
