' Builds the server-side control tree for the password-reset page and hands it to the ASP.NET page
' pipeline. FrameworkInitialize points the page at a shared string resource, then
' __BuildControlTree assembles the document. The head holds an icon, a stylesheet, scripts, a
' title and a client script block. The form holds the Telerik script and Ajax managers, a disabled
' timer, two password boxes, a Logon button, a strength indicator, a status label and validators.
' Each __BuildControl method creates one control, stores it in the page member of the same name
' and returns it; its caller appends it with AddParsedSubObject in markup order, which fixes
' render order, while static markup in between comes from LiteralControl strings or from
' back-to-back slices of a string resource that the first constructed instance loads into shared
' fields.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Each request gets a new instance, and the Shared fields below carry the one-time setup from
    ''' the first instance to later ones.
    ''' </summary>
    Public Class logins_resetpassword_aspx
        Inherits Global.logins_resetpassword

        ''' <summary>
        ''' Set by the constructor only after both the string resource and the dependency list are
        ''' loaded, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's static markup text, read once by the constructor; every
        ''' CreateResourceBasedLiteralControl call later reads slices of it by offset and length
        ''' once FrameworkInitialize has passed it to SetStringResourcePointer.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup file and its code file, built once and attached to each page
        ''' instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, outside the one-time block, so each page knows its own
            ' virtual path.
            Me.AppRelativeVirtualPath = "~/logins/resetpassword.aspx"
            ' Only while the shared flag is still False are the resource and dependency list
            ' loaded; the flag is set last, after both fields are filled.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A VB array bound of 1 gives two slots, one for each path below.
                Dim dependencies(1) As String
                dependencies(0) = "~/logins/resetpassword.aspx"
                dependencies(1) = "~/logins/resetpassword.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by method name such as Page_Load,
        ''' so page event handlers must be attached explicitly, for example with Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' The ~ in Href is resolved against the application root when the link renders.
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            ' The title starts with no text; nothing here assigns one.
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            ' Starts empty and is stored in litHead, so page code can put head markup into it at
            ' run time.
            Dim literal As New Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' The script is written by __RenderRadCodeBlock1 at render time instead of being held
            ' as child controls, which lets it embed LogonButton's ClientID.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Emits two client functions: pageLoad focuses the element whose id is Password, and
        ''' clickLogonButton finds the client-side Logon button with $find and clicks it. The focus
        ''' call relies on the Password text box rendering with exactly the client id Password, and
        ''' ConfirmPassword's Enter-key handler relies on clickLogonButton existing.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        document.getElementById('Password').focus();" & vbCrLf & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function clickLogonButton() {" & vbCrLf & "        var button = $find(""")
            ' ClientID is read during rendering, after the button has been placed in the form, so
            ' the script gets the id the button actually renders with.
            __w.Write(LogonButton.ClientID)
            __w.Write(""");" & vbCrLf & "        button.click();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "  </script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim iconLink As HtmlLink = __BuildControl__control2()
            Dim styleLink As HtmlLink
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children are appended in the order below, which is the order they render inside the
            ' head element.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(iconLink)
            styleLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            ' Unlike the ~ paths on the links above, these script paths sit in a plain literal, so
            ' they are written as-is and not resolved against the application root.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' First slice of the shared string resource: 1204 characters from offset 0. The form's
            ' slices continue from offset 1204.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1204, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so a partial postback may run up to 3600 s, one
            ' hour, before the client stops waiting.
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTimer1() As System.Web.UI.Timer
            Dim timer As New System.Web.UI.Timer()
            Timer1 = timer
            timer.ID = "Timer1"
            ' Interval is in milliseconds, 1000 giving one tick per second; with Enabled False it
            ' raises no tick postbacks until code turns it on.
            timer.Interval = 1000
            timer.Enabled = False
            Return timer
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            ' StatusLabel is referenced by its ID string, so renaming that label means changing
            ' this value as well.
            updatedControl.ControlID = "StatusLabel"
            Return updatedControl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(updatedControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' Postbacks started by LogonButton go through the Ajax manager and refresh only the
            ' controls listed in UpdatedControls, here just StatusLabel, instead of the whole
            ' page.
            setting.AjaxControlID = "LogonButton"
            __BuildControl__control7(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting As Telerik.Web.UI.AjaxSetting = __BuildControl__control6()
            __ctrl.Add(setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' The skin is applied before the ID and other values are set, so anything assigned
            ' afterwards overrides the skin; every skinned control on the page follows this order.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' Set through IAttributeAccessor, so this is stored as a plain attribute string,
            ' unlike the typed AsyncPostBackTimeout property set on the script manager.
            DirectCast(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The chain __BuildControl__control5 to control8 yields exactly one setting:
            ' LogonButton updates StatusLabel.
            __BuildControl__control5(ajaxManager.AjaxSettings)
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
            image.Src = "/images/logos/dialog_logo.png"
            image.Alt = ""
            image.Border = 0
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim textBox As New TextBox()
            Password = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "Password"
            textBox.Width = New Unit(210.0, UnitType.Pixel)
            ' In Password mode the box renders as a password input and ASP.NET does not write its
            ' value back, so it is empty again after each full postback.
            textBox.TextMode = TextBoxMode.Password
            textBox.AutoCompleteType = AutoCompleteType.Disabled
            ' Both AutoCompleteType and an explicit autocomplete="off" attribute are set, asking
            ' browsers not to offer saved values.
            DirectCast(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlConfirmPassword() As TextBox
            Dim textBox As New TextBox()
            ConfirmPassword = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "ConfirmPassword"
            textBox.Width = New Unit(210.0, UnitType.Pixel)
            textBox.TextMode = TextBoxMode.Password
            textBox.AutoCompleteType = AutoCompleteType.Disabled
            DirectCast(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
            ' Enter (keyCode 13) in the confirm box calls clickLogonButton from the head script
            ' and returns false, which suppresses the browser's default form submit so the click
            ' goes through the Logon button.
            DirectCast(textBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { clickLogonButton(); return false; }")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLogonButton() As Telerik.Web.UI.RadButton
            Dim button As New Telerik.Web.UI.RadButton()
            LogonButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LogonButton"
            button.Skin = "Metro"
            button.Text = "Logon"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrength() As AjaxControlToolkit.PasswordStrength
            Dim strength As New AjaxControlToolkit.PasswordStrength()
            PasswordStrength = strength
            strength.ApplyStyleSheetSkin(Me)
            strength.ID = "PasswordStrength"
            strength.DisplayPosition = AjaxControlToolkit.DisplayPosition.AboveLeft
            strength.StrengthIndicatorType = AjaxControlToolkit.StrengthIndicatorTypes.Text
            ' Names StrengthHelpLabel, which __BuildControlPasswordStrengthDiv places in the same
            ' div right after this extender.
            strength.HelpStatusLabelID = "StrengthHelpLabel"
            strength.PrefixText = "Reset will be required in: "
            ' Only the Password box gets a strength indicator; ConfirmPassword has none.
            strength.TargetControlID = "Password"
            ' The five style names pair by position with the five descriptions below. For example,
            ' the lowest strength level shows "Reset will be required in: 15 days" styled with
            ' formsPasswordReset1, and the highest shows "90 days" with formsPasswordReset5, so
            ' both lists must keep the same count.
            strength.TextStrengthDescriptionStyles = "formsPasswordReset1;formsPasswordReset2;formsPasswordReset3;formsPasswordReset4;formsPasswordReset5"
            strength.TextStrengthDescriptions = "15 days;30 days;45 days;60 days;90 days"
            Return strength
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStrengthHelpLabel() As Label
            Dim helpLabel As New Label()
            StrengthHelpLabel = helpLabel
            helpLabel.ApplyStyleSheetSkin(Me)
            helpLabel.ID = "StrengthHelpLabel"
            ' A fixed 450px width with nowrap and ellipsis keeps long help text on one line
            ' instead of letting it wrap.
            DirectCast(helpLabel, IAttributeAccessor).SetAttribute("style", "width: 450px; max-width: 450px; overflow: hidden; text-overflow:ellipsis; display:inline-block; white-space:nowrap; margin-top: 10px;")
            Return helpLabel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PasswordStrengthDiv = div
            div.ID = "PasswordStrengthDiv"
            DirectCast(div, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 100%; float: left;")
            Dim strength As AjaxControlToolkit.PasswordStrength
            Dim helpLabel As Label
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            strength = __BuildControlPasswordStrength()
            parser.AddParsedSubObject(strength)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <br />"))
            helpLabel = __BuildControlStrengthHelpLabel()
            parser.AddParsedSubObject(helpLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim label As New Label()
            StatusLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "StatusLabel"
            label.Visible = True
            label.Text = ""
            Dim parser As IParserAccessor
            label.Height = New Unit(15.0, UnitType.Pixel)
            parser = label
            ' Text was set empty first and this literal is added afterwards; a Label turns a lone
            ' literal child into its Text, so the label starts out showing "Status: Awaiting
            ' Reset".
            parser.AddParsedSubObject(New LiteralControl("Status: Awaiting Reset"))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlIE11PasswordFieldFix() As TextBox
            Dim textBox As New TextBox()
            IE11PasswordFieldFix = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "IE11PasswordFieldFix"
            textBox.Width = New Unit(300.0, UnitType.Pixel)
            textBox.TextMode = TextBoxMode.Password
            ' Rendered with display:none, so the user neither sees nor fills this box.
            DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            Password_RequiredFieldValidator = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "Password_RequiredFieldValidator"
            validator.ControlToValidate = "Password"
            ' Display None keeps the message out of the page layout; it appears only in
            ' ValidationSummary1's message box.
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Password is a required field"
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlConfirmPassword_RequiredFieldValidator() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            ConfirmPassword_RequiredFieldValidator = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "ConfirmPassword_RequiredFieldValidator"
            ' CompareValidator1 does not check an empty ConfirmPassword, so this validator is what
            ' catches a blank confirm field.
            validator.ControlToValidate = "ConfirmPassword"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Confirm Password is a required field"
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCompareValidator1() As CompareValidator
            Dim validator As New CompareValidator()
            CompareValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "CompareValidator1"
            validator.ControlToValidate = "ConfirmPassword"
            ' Passes only when ConfirmPassword's text equals Password's under the default string
            ' Equal comparison. With Password "abc" and ConfirmPassword "abd", validation fails
            ' and this message is reported.
            validator.ControlToCompare = "Password"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "The Password and Confirm Password fields must match."
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            ' Failed validation is reported only as a client alert listing each failed validator's
            ' ErrorMessage, never as inline summary text.
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Return summary
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim statusLabelControl As Label
            Dim passwordFix As TextBox
            Dim passwordValidator As RequiredFieldValidator
            Dim confirmValidator As RequiredFieldValidator
            Dim compareValidator As CompareValidator
            Dim summary As ValidationSummary
            Dim timer As System.Web.UI.Timer
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim titleLabel As Label
            Dim logoImage As HtmlImage
            Dim passwordBox As TextBox
            Dim confirmBox As TextBox
            Dim button As Telerik.Web.UI.RadButton
            Dim strengthDiv As HtmlGenericControl
            ' Controls and markup are appended in document order, and resource slices fill the
            ' static markup between the controls.
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            timer = __BuildControlTimer1()
            parser.AddParsedSubObject(timer)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            ' The slices run back to back: 1204+514=1718, 1718+472=2190, and so on up to
            ' 3916+307=4223. Each offset must equal the previous offset plus its length, or markup
            ' would be duplicated or skipped.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1204, 514, True))
            titleLabel = __BuildControlDialogTitleLabel()
            parser.AddParsedSubObject(titleLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1718, 472, True))
            logoImage = __BuildControlLogo()
            parser.AddParsedSubObject(logoImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2190, 1060, True))
            passwordBox = __BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3250, 282, True))
            confirmBox = __BuildControlConfirmPassword()
            parser.AddParsedSubObject(confirmBox)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp; " & vbCrLf & "                                            "))
            button = __BuildControlLogonButton()
            parser.AddParsedSubObject(button)
            ' Closes the table cell, row and table opened earlier in the form markup, so the
            ' strength div that follows comes after the table.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                        "))
            strengthDiv = __BuildControlPasswordStrengthDiv()
            parser.AddParsedSubObject(strengthDiv)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3532, 384, True))
            statusLabelControl = __BuildControlStatusLabel()
            parser.AddParsedSubObject(statusLabelControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3916, 307, True))
            passwordFix = __BuildControlIE11PasswordFieldFix()
            parser.AddParsedSubObject(passwordFix)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & " "))
            ' Validators find their targets by ID string at run time, so each ControlToValidate
            ' and ControlToCompare value must match a text box ID.
            passwordValidator = __BuildControlPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(passwordValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & " "))
            confirmValidator = __BuildControlConfirmPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(confirmValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & " "))
            compareValidator = __BuildControlCompareValidator1()
            parser.AddParsedSubObject(compareValidator)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & " "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As logins_resetpassword_aspx)
            ' View state is encrypted on every request, whether or not any control asks for
            ' encryption.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Runs before any control is built, so culture settings made in InitializeCulture are
            ' in place for the whole tree.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' The page itself is the root, and the doctype and html text, the head, the body text,
            ' the form and the closing tags become its direct children in this order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""BaseColor"">" & vbCrLf))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first. The resource pointer must then be set before
            ' __BuildControlTree, because every resource-based literal reads from it.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the markup and code-file paths collected in the constructor with this page
            ' instance.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1089964644
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            ' Adds nothing to the base behaviour; the base page runs the request lifecycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
