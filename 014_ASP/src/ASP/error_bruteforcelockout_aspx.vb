Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Builds the control tree for the brute-force lockout error page and registers the page's file
    ''' dependencies. FrameworkInitialize sets the shared string resource and then calls
    ''' __BuildControlTree, which adds the document markup, the head and the form in render order.
    ''' Each builder creates one control, stores it in the matching base-class field, sets its
    ''' properties and adds its children. The form holds a script manager, a code block containing a
    ''' logo, an error icon, a CAPTCHA, a verify button and a result label, and then a validation
    ''' summary. The CAPTCHA, the button and the summary share one validation group, and fixed
    ''' offsets into the string resource supply the static markup between the controls.
    ''' </summary>
    Public Class error_bruteforcelockout_aspx
        Inherits Global.error_bruteforcelockout

        ''' <summary>
        ''' These are shared by all instances. The resource and dependencies are read only on the
        ''' first construction in the application domain.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds what ReadStringResource returned. FrameworkInitialize passes it to
        ''' SetStringResourcePointer, and each CreateResourceBasedLiteralControl call slices its
        ''' text from it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wraps the two paths listed in the constructor. FrameworkInitialize attaches it to each
        ''' new page instance after the tree is built.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' This is set on every construction, unlike the shared fields, because each page
            ' instance keeps its own virtual path.
            Me.AppRelativeVirtualPath = "~/error/bruteforcelockout.aspx"
            ' Only the first construction fills the shared fields; later instances skip the block
            ' and reuse what it stored.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives two elements, indexes 0 and 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/error/bruteforcelockout.aspx"
                dependencies(1) = "~/error/bruteforcelockout.aspx.vb"
                ' The list names both the markup file and the code-behind file, so both become
                ' dependencies of the page.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' False means Page_Load runs only through its Handles clause, not by name matching.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            ' HtmlLink has no typed property for rel or type, so these go in as raw attributes and
            ' render exactly as written.
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The "~" prefix is resolved against the application root when the link renders.
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            ' The title starts empty because no text is given here; any title text must be set at
            ' run time.
            Dim title As New HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim literalControl As New Literal()
            ' Assigning the field makes this exact Literal the one the code-behind writes into.
            litHead = literalControl
            literalControl.ID = "litHead"
            Return literalControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The string argument is the tag name that renders, here "head".
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim iconLink As HtmlLink = __BuildControl__control2()
            Dim styleLink As HtmlLink
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            ' Adding children through IParserAccessor puts them in the Controls collection in call
            ' order, and that order is the render order.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(iconLink)
            styleLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            ' Whatever Page_Load puts into litHead renders after the stylesheet link and the
            ' title.
            parser.AddParsedSubObject(headLiteral)
            ' Resource slices run back to back: 0 plus 658 gives 658, 658 plus 439 gives 1097, and
            ' 1097 plus 575 gives 1672. A changed length shifts every later offset.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 658, True))
            ' The head's only static markup is the first resource slice, added last, after
            ' litHead.
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            ' The field gives the code-behind this instance under the same ID.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' The value is in seconds: 3600 allows one hour for a partial postback.
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateLogo() As HtmlImage
            Dim logo As New HtmlImage()
            PasswordstateLogo = logo
            logo.ID = "PasswordstateLogo"
            ' Src is root-relative, not "~"-based, so it points at the site root whatever the
            ' application path is.
            logo.Src = "/images/logos/passwordstate_logo.png"
            logo.Alt = "Passwordstate Home Page"
            ' The inline style goes through IAttributeAccessor and renders verbatim.
            CType(logo, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; margin-left: -3px; padding-right: 10px;")
            Return logo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim errorImage As New System.Web.UI.WebControls.Image()
            Image2 = errorImage
            ' The theme skin is applied before the properties below, so these explicit values
            ' override it.
            errorImage.ApplyStyleSheetSkin(Me)
            errorImage.ID = "Image2"
            errorImage.ImageUrl = "~/images/black-error-16.png"
            ' Baseline lines the icon up with the text beside it.
            errorImage.ImageAlign = ImageAlign.Baseline
            Return errorImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal captchaImage As Telerik.Web.UI.CaptchaImage)
            ' The class applies to the CaptchaImage object passed in from
            ' __BuildControlRadCaptcha1, not to the captcha's outer element.
            captchaImage.ImageCssClass = "imageClass"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCaptcha1() As Telerik.Web.UI.RadCaptcha
            Dim captcha As New Telerik.Web.UI.RadCaptcha()
            ' The field is assigned first so the code-behind reaches this same instance.
            RadCaptcha1 = captcha
            captcha.ApplyStyleSheetSkin(Me)
            captcha.ID = "RadCaptcha1"
            captcha.ErrorMessage = "The code you entered is not valid."
            ' The CAPTCHA, SubmitButton and ValidationSummary1 must share the "SubmitInfo" group.
            ' If the button's group differs, the CAPTCHA is not checked before SubmitButton_Click.
            captcha.ValidationGroup = "SubmitInfo"
            ' Dynamic display reserves no space for the message until validation fails.
            captcha.Display = ValidatorDisplay.Dynamic
            captcha.ForeColor = System.Drawing.Color.Red
            ' The image settings are applied after the captcha's own properties, through its
            ' CaptchaImage sub-object.
            __BuildControl__control5(captcha.CaptchaImage)
            Return captcha
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSubmitButton() As LinkButton
            Dim button As New LinkButton()
            SubmitButton = button
            ' The skin goes on before the properties that follow, so those explicit values take
            ' precedence.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SubmitButton"
            button.CssClass = "stLink2"
            button.ValidationGroup = "SubmitInfo"
            ' With CausesValidation on, a click runs only the "SubmitInfo" validators before the
            ' server click handler.
            button.CausesValidation = True
            Dim parser As IParserAccessor = button
            ' The single literal child becomes the link text "Verify Code".
            parser.AddParsedSubObject(New LiteralControl("Verify Code"))
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblCorrectCode() As Label
            Dim label As New Label()
            ' The label starts with no text and renders green whenever text is set.
            lblCorrectCode = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "lblCorrectCode"
            label.ForeColor = System.Drawing.Color.Green
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' Assigning the field lets the code-behind reach the block and everything inside it.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim logo As HtmlImage
            Dim errorImage As System.Web.UI.WebControls.Image
            Dim captcha As Telerik.Web.UI.RadCaptcha
            Dim button As LinkButton
            Dim label As Label
            Dim parser As IParserAccessor = codeBlock
            ' This slice starts where the head's slice ended, at 658.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(658, 439, True))
            logo = __BuildControlPasswordstateLogo()
            parser.AddParsedSubObject(logo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1097, 575, True))
            errorImage = __BuildControlImage2()
            parser.AddParsedSubObject(errorImage)
            ' 1672 plus 353 gives 2025, where the resource-based text ends; the rest of the markup
            ' here is inline literals.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1672, 353, True))
            captcha = __BuildControlRadCaptcha1()
            parser.AddParsedSubObject(captcha)
            ' This inline markup puts the verify button on its own line below the CAPTCHA.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <br />" & vbCrLf & "                    "))
            button = __BuildControlSubmitButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                     "))
            label = __BuildControllblCorrectCode()
            parser.AddParsedSubObject(label)
            ' This closes the div elements opened earlier in the markup, so the slices and
            ' literals before it must keep their tags balanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return codeBlock
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            ' Without this group the summary would not list the CAPTCHA's error message.
            summary.ValidationGroup = "SubmitInfo"
            ' Errors are summarized only on the server, after a postback.
            summary.EnableClientScript = False
            Return summary
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim summary As ValidationSummary
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The script manager is the first control in the form, ahead of the Telerik controls
            ' in the code block.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     "))
            ' The summary sits outside the code block, after the closing divs, so its messages
            ' render below the whole layout.
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As error_bruteforcelockout_aspx)
            ' View state for this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any control is created.
            InitializeCulture()
            ' The head and the form are the only server controls at page level; everything else
            ' here is literal markup.
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""PageBackground"">" & vbCrLf))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            ' The closing body and html tags are plain text added after the form.
            parser.AddParsedSubObject(New LiteralControl("               " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The string resource pointer must be set before the tree is built, because every
            ' CreateResourceBasedLiteralControl call reads its text from it.
            MyBase.FrameworkInitialize()
            ' Offset 0 makes the resource offsets used by the builders count from the start of the
            ' resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Attaching the dependencies after the tree is built leaves the build itself
            ' independent of them.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is enabled, so posted values that look like markup raise
            ' HttpRequestValidationException when read.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' The fixed value comes back the same for every request; the framework uses it when it
            ' checks posted view state against this page type.
            Return 755561404
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' The base implementation runs the page life cycle, which calls FrameworkInitialize
            ' and then the page events.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
