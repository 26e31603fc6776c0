Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class admin_backups_outagenotification_aspx
    Inherits Global.admin_backups_outagenotification

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/backups/outagenotification.aspx"
        If Not admin_backups_outagenotification_aspx.__initialized Then
            admin_backups_outagenotification_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/backups/outagenotification.aspx"
            dependencies(1) = "~/admin/backups/outagenotification.aspx.vb"
            admin_backups_outagenotification_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            admin_backups_outagenotification_aspx.__initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim __ctrl As HtmlLink = New HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim __ctrl As HtmlTitle = New HtmlTitle()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim __ctrl As Literal = New Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2152, True))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim styleLink As HtmlLink = Me.__BuildControl__control2()
        Dim pageTitle As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(styleLink)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        pageTitle = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(pageTitle)
        headLiteral = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(headLiteral)
        codeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(codeBlock)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SendButton"
        __ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxSetting
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SendButton"
        Me.__BuildControl__control6(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim __ctrl As Image = New Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control9()
        __ctrl.Add(cssFile)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        __ctrl.Height = New Unit(280.0R, UnitType.Pixel)
        __ctrl.NewLineMode = Global.Telerik.Web.UI.EditorNewLineModes.Br
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.PageTop
        __ctrl.OnClientLoad = "OnClientLoad"
        __ctrl.StripFormattingOnPaste = Global.Telerik.Web.UI.EditorStripFormattingOptions.ConvertWordLists
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        Me.__BuildControl__control8(__ctrl.CssFiles)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.SendButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SendButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Send"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCloseButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.CloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Close"
        __ctrl.OnClientClick = "Close_Window();"
        __ctrl.CausesValidation = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 32px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim titleImage As Image
        Dim editor As Global.Telerik.Web.UI.RadEditor
        Dim sendLink As LinkButton
        Dim closeLink As LinkButton
        Dim __parser As IParserAccessor
        __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        __parser = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        titleImage = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(titleImage)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2152, 488, True))
        editor = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(editor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "          " & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "            "))
        sendLink = Me.__BuildControlSendButton()
        __parser.AddParsedSubObject(sendLink)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        closeLink = Me.__BuildControlCloseButton()
        __parser.AddParsedSubObject(closeLink)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div> " & vbCrLf & "        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim __ctrl As HtmlForm = New HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager
        Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
        Dim popUp As HtmlGenericControl
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(scriptManager)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(ajaxManager)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
        panel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
        popUp = Me.__BuildControlPopUpMessage()
        __parser.AddParsedSubObject(popUp)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_backups_outagenotification_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(head)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        __parser.AddParsedSubObject(form)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(admin_backups_outagenotification_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(admin_backups_outagenotification_aspx.__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 567132453
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
