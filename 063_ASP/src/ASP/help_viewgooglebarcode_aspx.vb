Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Public Class help_viewgooglebarcode_aspx
        Inherits Global.help_viewgooglebarcode

        ''' <summary>
        ''' Shared across all instances of the page class, so the first constructed instance loads
        ''' the string resource and file dependency list once and every later instance reuses them.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Sets the page's app-relative path on every instance, but reads the string resource and
        ''' builds the dependency list only while __initialized is still False.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/help/viewgooglebarcode.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A VB array declared with upper bound 1 holds two elements: the markup file and
                ' its code-behind file.
                Dim dependencies(1) As String
                dependencies(0) = "~/help/viewgooglebarcode.aspx"
                dependencies(1) = "~/help/viewgooglebarcode.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False means page events are not wired up by method name; the base class binds
        ''' its handlers through Handles clauses instead, such as Page_Load with Handles Me.Load.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildFaviconLink() As HtmlLink
            Dim link As New HtmlLink()
            ' rel and type have no typed properties on HtmlLink, so they are written as raw
            ' attributes through IAttributeAccessor.
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The "~" prefix is resolved against the application root when the link renders, so
            ' the icon path works wherever the application is mounted.
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStyleSheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTitle() As HtmlTitle
            Dim htmlTitle As New HtmlTitle()
            Return htmlTitle
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            ' Storing the control in the inherited litHead field lets Page_Load write the styling
            ' text into the head.
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Return headLiteral
        End Function

        ''' <summary>
        ''' Builds the head in render order: favicon, stylesheet, title, the litHead literal, then a
        ''' literal cut from the page's string resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim favicon As HtmlLink = BuildFaviconLink()
            Dim styleSheet As HtmlLink
            Dim htmlTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(favicon)
            styleSheet = BuildStyleSheetLink()
            parser.AddParsedSubObject(styleSheet)
            htmlTitle = BuildTitle()
            parser.AddParsedSubObject(htmlTitle)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' Takes the first slice of the string resource, starting at offset 0 with length 544.
            ' The form's slices continue from offset 544, so the pieces follow one another without
            ' gaps.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 544, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' The timeout is in seconds, so 3600 allows asynchronous postbacks to run for up to an
            ' hour.
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        ''' <summary>
        ''' Each AjaxSetting names a control that triggers an AJAX request and lists the controls to
        ''' refresh. Both logon settings below refresh StatusLabel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function BuildLogonButtonUpdatedControl() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildLogonButtonUpdatedControls(ByVal updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildLogonButtonUpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildLogonButtonSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "LogonButton"
            BuildLogonButtonUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLogonButton2UpdatedControl() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildLogonButton2UpdatedControls(ByVal updatedControls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildLogonButton2UpdatedControl()
            updatedControls.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildLogonButton2Setting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "LogonButton2"
            BuildLogonButton2UpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(ByVal settings As AjaxSettingsCollection)
            Dim logonSetting As AjaxSetting = BuildLogonButtonSetting()
            settings.Add(logonSetting)
            Dim logon2Setting As AjaxSetting = BuildLogonButton2Setting()
            settings.Add(logon2Setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' The skin is applied before the ID and other properties are set, so values assigned
            ' afterwards take precedence over skin values.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' The timeout is passed as an attribute string, unlike the typed AsyncPostBackTimeout
            ' property set on the script manager.
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDialogTitleLabel() As Label
            Dim titleLabel As New Label()
            DialogTitleLabel = titleLabel
            titleLabel.ApplyStyleSheetSkin(Me)
            titleLabel.ID = "DialogTitleLabel"
            Return titleLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLogo() As HtmlImage
            Dim image As New HtmlImage()
            Logo = image
            image.ID = "Logo"
            ' This root-relative default is what renders unless Page_Load replaces the src
            ' attribute with a logo name taken from session.
            image.Src = "/images/logos/dialog_logo.png"
            image.Alt = ""
            image.Border = 0
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSecretKey() As Label
            Dim secretKeyLabel As New Label()
            SecretKey = secretKeyLabel
            secretKeyLabel.ApplyStyleSheetSkin(Me)
            secretKeyLabel.ID = "SecretKey"
            ' The left padding only shifts the displayed key text; the label's content comes from
            ' Page_Load.
            CType(secretKeyLabel, IAttributeAccessor).SetAttribute("style", "padding-left: 18px;")
            Return secretKeyLabel
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildQRCodeSettings(ByVal settings As Telerik.Web.UI.Barcode.QRCodeSettings)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadBarcode1() As RadBarcode
            Dim barcode As New RadBarcode()
            RadBarcode1 = barcode
            barcode.ApplyStyleSheetSkin(Me)
            barcode.ID = "RadBarcode1"
            ' The QR code type makes the control read QRCodeSettings, which Page_Load adjusts once
            ' it knows the text to encode.
            barcode.Type = BarcodeType.QRCode
            ' The same 220-pixel value is built twice, once for Width and once for Height, so the
            ' symbol renders as a square.
            Dim size As Unit = New Unit(220.0R, UnitType.Pixel)
            barcode.Width = size
            size = New Unit(220.0R, UnitType.Pixel)
            barcode.Height = size
            CType(barcode, IAttributeAccessor).SetAttribute("style", "margin-top: -10px;")
            BuildQRCodeSettings(barcode.QRCodeSettings)
            Return barcode
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLoginButton() As LinkButton
            Dim loginLink As New LinkButton()
            LoginButton = loginLink
            loginLink.ApplyStyleSheetSkin(Me)
            loginLink.ID = "LoginButton"
            loginLink.CssClass = "stLink2"
            loginLink.Text = "Login to Passwordstate"
            Return loginLink
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHiddenGoogleSecretKey() As TextBox
            Dim hiddenKeyBox As New TextBox()
            HiddenGoogleSecretKey = hiddenKeyBox
            hiddenKeyBox.ApplyStyleSheetSkin(Me)
            hiddenKeyBox.ID = "HiddenGoogleSecretKey"
            ' The inline style hides the box in the browser, but its text is still part of the
            ' form and is posted back with it.
            CType(hiddenKeyBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return hiddenKeyBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim titleLabel As Label
            Dim image As HtmlImage
            Dim secretKeyLabel As Label
            Dim barcode As RadBarcode
            Dim loginLink As LinkButton
            Dim hiddenKeyBox As TextBox
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ' The script manager is added first among the form's controls because the AJAX manager
            ' and the barcode are added after it and rely on its script support.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(544, 518, True))
            titleLabel = __BuildControlDialogTitleLabel()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1062, 472, True))
            image = __BuildControlLogo()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1534, 1101, True))
            secretKeyLabel = __BuildControlSecretKey()
            parser.AddParsedSubObject(secretKeyLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2635, 331, True))
            barcode = __BuildControlRadBarcode1()
            parser.AddParsedSubObject(barcode)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2966, 322, True))
            loginLink = __BuildControlLoginButton()
            parser.AddParsedSubObject(loginLink)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3288, 360, True))
            hiddenKeyBox = __BuildControlHiddenGoogleSecretKey()
            parser.AddParsedSubObject(hiddenKeyBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal pageControl As help_viewgooglebarcode_aspx)
            ' Forces view state to be encrypted on every request to this page, not only when a
            ' control asks for it.
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any control is built, so culture-dependent formatting applies
            ' to the whole tree.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""BaseColor"">" & vbCrLf))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' Closes the body and html elements opened by the earlier literals, so the head, the
            ' form and these literals together form one complete document.
            parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so query-string and form values are checked when they
            ' are first read. That happens before Page_Load reads Secret and UserID.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1171654084
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
