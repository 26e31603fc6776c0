Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        <DebuggerNonUserCode>
        Private Function __BuildControlouterPageContainer() As HtmlGenericControl
            Dim container As HtmlGenericControl = New HtmlGenericControl("div")
            outerPageContainer = container
            container.ID = "outerPageContainer"
            CType(container, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
            CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
            Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel
            Dim getValueButtonControl, oneTimeAccessButtonControl, refreshChartButtonControl As LinkButton
            Dim hiddenPasswordFieldControl As HtmlInputHidden
            Dim addAuditLinkControl As HtmlAnchor
            Dim popUpMessageControl As HtmlGenericControl
            Dim codeBlock4Control As Telerik.Web.UI.RadCodeBlock
            Dim graphTypeBox, graphStackedBox, graphStyleBox, theValueBox, objectIdBox, objectValueBox, passwordIdBox As TextBox
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            mainPanelControl = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainPanelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            codeBlock4Control = __BuildControlRadCodeBlock4()
            parser.AddParsedSubObject(codeBlock4Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        "))
            graphTypeBox = __BuildControlgraphType()
            parser.AddParsedSubObject(graphTypeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            graphStackedBox = __BuildControlgraphStacked()
            parser.AddParsedSubObject(graphStackedBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            graphStyleBox = __BuildControlgraphStyle()
            parser.AddParsedSubObject(graphStyleBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            theValueBox = __BuildControlTheValue()
            parser.AddParsedSubObject(theValueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            objectIdBox = __BuildControlObjectID()
            parser.AddParsedSubObject(objectIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            objectValueBox = __BuildControlObjectValue()
            parser.AddParsedSubObject(objectValueBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordIdBox = __BuildControlPasswordID()
            parser.AddParsedSubObject(passwordIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            getValueButtonControl = __BuildControlGetValueButton()
            parser.AddParsedSubObject(getValueButtonControl)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            oneTimeAccessButtonControl = __BuildControlOneTimeAccessButton()
            parser.AddParsedSubObject(oneTimeAccessButtonControl)
            parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "        "))
            refreshChartButtonControl = __BuildControlRefreshChartButton()
            parser.AddParsedSubObject(refreshChartButtonControl)
            parser.AddParsedSubObject(New LiteralControl("       " & vbCrLf & "        "))
            hiddenPasswordFieldControl = __BuildControlhiddenPasswordField()
            parser.AddParsedSubObject(hiddenPasswordFieldControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            addAuditLinkControl = __BuildControlAddAuditLink()
            parser.AddParsedSubObject(addAuditLinkControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            popUpMessageControl = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUpMessageControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return container
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As HtmlForm = New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManagerControl As Telerik.Web.UI.RadScriptManager
            Dim filterControl As Telerik.Web.UI.RadFilter
            Dim ajaxManagerControl As Telerik.Web.UI.RadAjaxManager
            Dim outerContainerControl As HtmlGenericControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManagerControl = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManagerControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            filterControl = __BuildControlRadFilter1()
            parser.AddParsedSubObject(filterControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ajaxManagerControl = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManagerControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""d_clip_container3""></div>" & vbCrLf & "    "))
            outerContainerControl = __BuildControlouterPageContainer()
            parser.AddParsedSubObject(outerContainerControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_default_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim headControl As HtmlHead
            Dim formControl As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headControl = __BuildControlHead1()
            parser.AddParsedSubObject(headControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            formControl = __BuildControlform1()
            parser.AddParsedSubObject(formControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -10885537
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
