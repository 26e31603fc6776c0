Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Public Class passwords_handshake_inlinestatus_aspx
    Inherits Global.passwords_handshake_inlinestatus

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/handshake/inlinestatus.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/passwords/handshake/inlinestatus.aspx"
            dependencies(1) = "~/passwords/handshake/inlinestatus.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStylesheetLink() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageTitle() As HtmlTitle
        Dim pageTitle As New HtmlTitle()
        Return pageTitle
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim control As New Literal()
        Me.litHead = control
        control.ID = "litHead"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim control As New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = control
        control.ID = "RadCodeBlock2"
        control.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
        Return control
    End Function

    Private Sub __RenderRadCodeBlock2(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 0, 766, True)
        writer.Write(Global.System.Uri.EscapeDataString(If(Request.QueryString("HandshakeRequestID"), "")))
        writer.Write("';"", 2000); //We're only passing the HandshakeRequestID value so we can clear the Application variables" & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function HandshakeDeclined() {" & vbCrLf & "            setTimeout(""window.parent.document.location.href='declined.aspx?handshakerequestid=")
        writer.Write(Global.System.Uri.EscapeDataString(If(Request.QueryString("HandshakeRequestID"), "")))
        writer.Write("';"", 2000); //We're only passing the HandshakeRequestID value so we can clear the Application variables" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf & "    ")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim control As New HtmlHead("head")
        Me.Head1 = control
        control.ID = "Head1"
        Dim stylesheetLink As HtmlLink = Me.__BuildControlStylesheetLink()
        Dim pageTitle As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(stylesheetLink)
        pageTitle = Me.__BuildControlPageTitle()
        parser.AddParsedSubObject(pageTitle)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        codeBlock = Me.__BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
        Dim control As New Global.System.Web.UI.Timer()
        Me.Timer1 = control
        control.ID = "Timer1"
        control.Interval = 1000
        control.Enabled = True
        AddHandler control.Tick, AddressOf Me.Timer1_Tick
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim control As New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = control
        control.ID = "RadScriptManager1"
        control.AsyncPostBackTimeout = 3600
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanelUpdatedControl() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        Return updatedControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTimer1UpdatedControls(ByVal updatedControls As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControlMainPanelUpdatedControl()
        updatedControls.Add(updatedControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTimer1AjaxSetting() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "Timer1"
        Me.__BuildControlTimer1UpdatedControls(setting.UpdatedControls)
        Return setting
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlAjaxSettings(ByVal settings As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControlTimer1AjaxSetting()
        settings.Add(setting)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim control As New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RadAjaxManager1"
        CType(control, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControlAjaxSettings(control.AjaxSettings)
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestingAccessToLabel() As Label
        Dim control As New Label()
        Me.RequestingAccessToLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RequestingAccessToLabel"
        control.Text = "Requsting Access To"
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequestingAccessTo() As Label
        Dim control As New Label()
        Me.RequestingAccessTo = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RequestingAccessTo"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLabel() As Label
        Dim control As New Label()
        Me.TitleLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TitleLabel"
        control.Text = "Password"
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitle() As Label
        Dim control As New Label()
        Me.Title = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Title"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordListLabel() As Label
        Dim control As New Label()
        Me.PasswordListLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordListLabel"
        control.Text = "Password List"
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordList() As Label
        Dim control As New Label()
        Me.PasswordList = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordList"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionLabel() As Label
        Dim control As New Label()
        Me.PermissionLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PermissionLabel"
        control.Text = "Permission"
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermission() As Label
        Dim control As New Label()
        Me.Permission = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Permission"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserOrSecurityGroupLabel() As Label
        Dim control As New Label()
        Me.UserOrSecurityGroupLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UserOrSecurityGroupLabel"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserOrSecurityGroup() As Label
        Dim control As New Label()
        Me.UserOrSecurityGroup = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "UserOrSecurityGroup"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccessExpiresAtLabel() As Label
        Dim control As New Label()
        Me.AccessExpiresAtLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AccessExpiresAtLabel"
        control.Text = "Access Expires At"
        CType(control, IAttributeAccessor).SetAttribute("style", "font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccessExpiresAt() As Label
        Dim control As New Label()
        Me.AccessExpiresAt = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AccessExpiresAt"
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim control As New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = control
        control.ID = "RadCodeBlock1"
        Dim requestingAccessToLabelControl, userOrSecurityGroupControl, accessExpiresAtLabelControl, accessExpiresAtControl, requestingAccessToControl, titleLabelControl, titleControl, passwordListLabelControl, passwordListControl, permissionLabelControl, permissionControl, userOrSecurityGroupLabelControl As Label
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        requestingAccessToLabelControl = Me.__BuildControlRequestingAccessToLabel()
        parser.AddParsedSubObject(requestingAccessToLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        requestingAccessToControl = Me.__BuildControlRequestingAccessTo()
        parser.AddParsedSubObject(requestingAccessToControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        titleLabelControl = Me.__BuildControlTitleLabel()
        parser.AddParsedSubObject(titleLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        titleControl = Me.__BuildControlTitle()
        parser.AddParsedSubObject(titleControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        passwordListLabelControl = Me.__BuildControlPasswordListLabel()
        parser.AddParsedSubObject(passwordListLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        passwordListControl = Me.__BuildControlPasswordList()
        parser.AddParsedSubObject(passwordListControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        permissionLabelControl = Me.__BuildControlPermissionLabel()
        parser.AddParsedSubObject(permissionLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        permissionControl = Me.__BuildControlPermission()
        parser.AddParsedSubObject(permissionControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        userOrSecurityGroupLabelControl = Me.__BuildControlUserOrSecurityGroupLabel()
        parser.AddParsedSubObject(userOrSecurityGroupLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        userOrSecurityGroupControl = Me.__BuildControlUserOrSecurityGroup()
        parser.AddParsedSubObject(userOrSecurityGroupControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        accessExpiresAtLabelControl = Me.__BuildControlAccessExpiresAtLabel()
        parser.AddParsedSubObject(accessExpiresAtLabelControl)
        parser.AddParsedSubObject(New LiteralControl(" : "))
        accessExpiresAtControl = Me.__BuildControlAccessExpiresAt()
        parser.AddParsedSubObject(accessExpiresAtControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    "))
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlApprover1Name() As Label
        Dim control As New Label()
        Me.Approver1Name = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Approver1Name"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "float: left; font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlApprover1Status() As Label
        Dim control As New Label()
        Me.Approver1Status = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Approver1Status"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlApprover2Name() As Label
        Dim control As New Label()
        Me.Approver2Name = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Approver2Name"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "float: left; font-weight: bold;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlApprover2Status() As Label
        Dim control As New Label()
        Me.Approver2Status = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Approver2Status"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlInstructionsLabel() As Label
        Dim control As New Label()
        Me.InstructionsLabel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "InstructionsLabel"
        control.Text = ""
        CType(control, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim control As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MainPanel"
        Dim codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim approver1NameControl, approver1StatusControl, approver2NameControl, approver2StatusControl, instructionsControl As Label
        Dim parser As IParserAccessor
        Dim size As New Unit(100.0R, UnitType.Percentage)
        control.Width = size
        size = New Unit(100.0R, UnitType.Percentage)
        control.Height = size
        control.CssClass = "mainPanel"
        CType(control, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        parser = control
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(766, 270, True))
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1036, 330, True))
        approver1NameControl = Me.__BuildControlApprover1Name()
        parser.AddParsedSubObject(approver1NameControl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;:&nbsp;</div>"))
        approver1StatusControl = Me.__BuildControlApprover1Status()
        parser.AddParsedSubObject(approver1StatusControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    <div style=""float: left;"">"))
        approver2NameControl = Me.__BuildControlApprover2Name()
        parser.AddParsedSubObject(approver2NameControl)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;:&nbsp;</div>"))
        approver2StatusControl = Me.__BuildControlApprover2Status()
        parser.AddParsedSubObject(approver2StatusControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    <div style=""float: left;""><strong>Instructions</strong>&nbsp;:&nbsp;</div>"))
        instructionsControl = Me.__BuildControlInstructionsLabel()
        parser.AddParsedSubObject(instructionsControl)
        parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                </div>" & vbCrLf & "                </fieldset>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_PasswordListID() As TextBox
        Dim control As New TextBox()
        Me.Hidden_PasswordListID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_PasswordListID"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_PasswordList() As TextBox
        Dim control As New TextBox()
        Me.Hidden_PasswordList = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_PasswordList"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_PasswordID() As TextBox
        Dim control As New TextBox()
        Me.Hidden_PasswordID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_PasswordID"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_Title() As TextBox
        Dim control As New TextBox()
        Me.Hidden_Title = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_Title"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_UserID() As TextBox
        Dim control As New TextBox()
        Me.Hidden_UserID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_UserID"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_UserName() As TextBox
        Dim control As New TextBox()
        Me.Hidden_UserName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_UserName"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_SecurityGroupID() As TextBox
        Dim control As New TextBox()
        Me.Hidden_SecurityGroupID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_SecurityGroupID"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_SecurityGroupName() As TextBox
        Dim control As New TextBox()
        Me.Hidden_SecurityGroupName = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_SecurityGroupName"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_Permission() As TextBox
        Dim control As New TextBox()
        Me.Hidden_Permission = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_Permission"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_AccessExpiresAt() As TextBox
        Dim control As New TextBox()
        Me.Hidden_AccessExpiresAt = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_AccessExpiresAt"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_AccessExpiresOnPasswordChange() As TextBox
        Dim control As New TextBox()
        Me.Hidden_AccessExpiresOnPasswordChange = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_AccessExpiresOnPasswordChange"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_AccessNotes() As TextBox
        Dim control As New TextBox()
        Me.Hidden_AccessNotes = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_AccessNotes"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_OneTimeAccess() As TextBox
        Dim control As New TextBox()
        Me.Hidden_OneTimeAccess = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_OneTimeAccess"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_MobileAccess() As TextBox
        Dim control As New TextBox()
        Me.Hidden_MobileAccess = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_MobileAccess"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHidden_ResetPasswordAccessExpires() As TextBox
        Dim control As New TextBox()
        Me.Hidden_ResetPasswordAccessExpires = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Hidden_ResetPasswordAccessExpires"
        control.Visible = False
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim control As New HtmlForm()
        Me.form1 = control
        control.ID = "form1"
        Dim timerControl As Global.System.Web.UI.Timer
        Dim userNameField, securityGroupIDField, securityGroupNameField, permissionField, accessExpiresAtField, accessExpiresOnPasswordChangeField, accessNotesField, oneTimeAccessField, mobileAccessField, resetPasswordAccessExpiresField As TextBox
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager
        Dim panel As Global.Telerik.Web.UI.RadAjaxPanel
        Dim passwordListIDField, passwordListField, passwordIDField, titleField, userIDField As TextBox
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        timerControl = Me.__BuildControlTimer1()
        parser.AddParsedSubObject(timerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
        passwordListIDField = Me.__BuildControlHidden_PasswordListID()
        parser.AddParsedSubObject(passwordListIDField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        passwordListField = Me.__BuildControlHidden_PasswordList()
        parser.AddParsedSubObject(passwordListField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        passwordIDField = Me.__BuildControlHidden_PasswordID()
        parser.AddParsedSubObject(passwordIDField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        titleField = Me.__BuildControlHidden_Title()
        parser.AddParsedSubObject(titleField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        userIDField = Me.__BuildControlHidden_UserID()
        parser.AddParsedSubObject(userIDField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        userNameField = Me.__BuildControlHidden_UserName()
        parser.AddParsedSubObject(userNameField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        securityGroupIDField = Me.__BuildControlHidden_SecurityGroupID()
        parser.AddParsedSubObject(securityGroupIDField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        securityGroupNameField = Me.__BuildControlHidden_SecurityGroupName()
        parser.AddParsedSubObject(securityGroupNameField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        permissionField = Me.__BuildControlHidden_Permission()
        parser.AddParsedSubObject(permissionField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        accessExpiresAtField = Me.__BuildControlHidden_AccessExpiresAt()
        parser.AddParsedSubObject(accessExpiresAtField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        accessExpiresOnPasswordChangeField = Me.__BuildControlHidden_AccessExpiresOnPasswordChange()
        parser.AddParsedSubObject(accessExpiresOnPasswordChangeField)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        accessNotesField = Me.__BuildControlHidden_AccessNotes()
        parser.AddParsedSubObject(accessNotesField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        oneTimeAccessField = Me.__BuildControlHidden_OneTimeAccess()
        parser.AddParsedSubObject(oneTimeAccessField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        mobileAccessField = Me.__BuildControlHidden_MobileAccess()
        parser.AddParsedSubObject(mobileAccessField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        resetPasswordAccessExpiresField = Me.__BuildControlHidden_ResetPasswordAccessExpires()
        parser.AddParsedSubObject(resetPasswordAccessExpiresField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    "))
        Return control
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal page As passwords_handshake_inlinestatus_aspx)
        page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf))
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 735799369
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
