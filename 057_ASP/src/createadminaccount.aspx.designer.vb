Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class setup_createadminaccount_aspx
    Inherits Global.setup_createadminaccount

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/setup/createadminaccount.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/setup/createadminaccount.aspx"
            dependencies(1) = "~/setup/createadminaccount.aspx.vb"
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
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Passwordstate"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim linkCtrl As HtmlLink = Me.__BuildControl__control2()
        Dim titleCtrl As HtmlTitle
        Dim literalCtrl As Literal
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(linkCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script src=""/App_JScript/jquery-1.9.1.min.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
        titleCtrl = Me.__BuildControl__control3()
        parser.AddParsedSubObject(titleCtrl)
        literalCtrl = Me.__BuildControllitHead()
        parser.AddParsedSubObject(literalCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 946, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim ctrl As New Image()
        Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim ctrl As New Label()
        Label5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label5"
        ctrl.Text = "UserID"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserID() As TextBox
        Dim ctrl As New TextBox()
        UserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserID"
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.MaxLength = 30
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "First Name"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFirstName() As TextBox
        Dim ctrl As New TextBox()
        FirstName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FirstName"
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim ctrl As New Label()
        Label3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label3"
        ctrl.Text = "Surname"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSurname() As TextBox
        Dim ctrl As New TextBox()
        Surname = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Surname"
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.MaxLength = 50
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Label
        Dim ctrl As New Label()
        Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.Text = "Email Address"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailAddress() As TextBox
        Dim ctrl As New TextBox()
        EmailAddress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailAddress"
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.MaxLength = 100
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNextButton() As LinkButton
        Dim ctrl As New LinkButton()
        NextButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NextButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "DisableNextButton(); return false;"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Next"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim imageCtrl As Image
        Dim nextButtonCtrl As LinkButton
        Dim userIdLabel As Label
        Dim userIdBox As TextBox
        Dim firstNameLabel As Label
        Dim firstNameBox As TextBox
        Dim surnameLabel As Label
        Dim surnameBox As TextBox
        Dim emailLabel As Label
        Dim emailBox As TextBox
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        imageCtrl = Me.__BuildControlImage1()
        parser.AddParsedSubObject(imageCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(946, 740, True))
        userIdLabel = Me.__BuildControlLabel5()
        parser.AddParsedSubObject(userIdLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
        userIdBox = Me.__BuildControlUserID()
        parser.AddParsedSubObject(userIdBox)
        parser.AddParsedSubObject(New LiteralControl(" Domain\UserID</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
        firstNameLabel = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(firstNameLabel)
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
        firstNameBox = Me.__BuildControlFirstName()
        parser.AddParsedSubObject(firstNameBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
        surnameLabel = Me.__BuildControlLabel3()
        parser.AddParsedSubObject(surnameLabel)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
        surnameBox = Me.__BuildControlSurname()
        parser.AddParsedSubObject(surnameBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                        <tr>" & vbCrLf & vbTab & "                            <td style=""height: 25px; width: 125px;"">"))
        emailLabel = Me.__BuildControlLabel4()
        parser.AddParsedSubObject(emailLabel)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                            <td style=""height: 25px;"">"))
        emailBox = Me.__BuildControlEmailAddress()
        parser.AddParsedSubObject(emailBox)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & vbTab & "                        </tr>" & vbCrLf & vbTab & "                    </table>" & vbCrLf & "                </td>" & vbCrLf & "             </tr>" & vbCrLf & "             <tr><td><div class=""line""></div></td></tr>" & vbCrLf & "             <tr><td align=""right"">"))
        nextButtonCtrl = Me.__BuildControlNextButton()
        parser.AddParsedSubObject(nextButtonCtrl)
        parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        " & vbCrLf & "        <!-- End of Content Area -->" & vbCrLf & "        <br /><br />" & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "FirstName"
        ctrl.Enabled = False
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "First Name is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67.0R, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManagerCtrl As Global.Telerik.Web.UI.RadScriptManager
        Dim ajaxManagerCtrl As Global.Telerik.Web.UI.RadAjaxManager
        Dim mainPanelCtrl As Global.Telerik.Web.UI.RadAjaxPanel
        Dim validatorCtrl As RequiredFieldValidator
        Dim summaryCtrl As ValidationSummary
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        scriptManagerCtrl = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ajaxManagerCtrl = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManagerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        mainPanelCtrl = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
        validatorCtrl = Me.__BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(validatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        summaryCtrl = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summaryCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As setup_createadminaccount_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim headCtrl As HtmlHead
        Dim formCtrl As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headCtrl = Me.__BuildControlHead1()
        parser.AddParsedSubObject(headCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""helpBody"">" & vbCrLf & "    "))
        formCtrl = Me.__BuildControlform1()
        parser.AddParsedSubObject(formCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -433221997
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
