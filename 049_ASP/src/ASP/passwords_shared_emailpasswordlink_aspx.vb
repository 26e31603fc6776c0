' Builds the server control tree for a form that collects a recipient address, a subject, a
' permalink and a message body, plus Send and Close links. FrameworkInitialize points the page at
' a shared string resource and calls __BuildControlTree, which calls one builder per control. Each
' builder creates its control, stores it in the matching inherited field, sets its properties and
' returns it to its parent's builder. Parents add children and literal HTML fragments through
' IParserAccessor in render order, so reordering the calls reorders the markup. The string
' resource and file dependency list are loaded by the first instance constructed and reused by
' every later one in the application domain.
Namespace ASP
    Public Class passwords_shared_emailpasswordlink_aspx
        Inherits Global.passwords_shared_emailpasswordlink

        ''' <summary>
        ''' Becomes True once the first instance has loaded the shared resource and dependencies;
        ''' being Shared, it holds for every later instance in the application domain.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Page markup text read from the assembly resource; CreateResourceBasedLiteralControl cuts
        ''' literal controls out of it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Dependency list for the markup file and its code-behind, handed to
        ''' AddWrappedFileDependencies each time an instance initializes.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/emailpasswordlink.aspx"
            ' Only the first instance does this setup; later instances skip the block and reuse
            ' the Shared values.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Dim dependencies(1) gives two slots, indices 0 and 1: one for the markup file
                ' and one for the code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/emailpasswordlink.aspx"
                dependencies(1) = "~/passwords/shared/emailpasswordlink.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' False turns off wiring of Page_Load-style handlers by method name, so event handlers in
        ''' the inherited class must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStylesheetLink() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            ' The ~ prefix is app-relative; HtmlLink resolves it to a client URL when it renders.
            link.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type are set as plain attributes through IAttributeAccessor, and they render
            ' as written.
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitle() As System.Web.UI.HtmlControls.HtmlTitle
            ' The title is added with no text set here.
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim literal As New System.Web.UI.WebControls.Literal()
            ' Stores the control in the inherited litHead field so code in the inherited class can
            ' reach it; each builder that assigns a field follows the same pattern.
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As System.Web.UI.IParserAccessor = codeBlock
            ' Characters 0 to 2802 of the shared string resource become the code block's content.
            ' The panel's later slices run on from there without gaps: 2802+647=3449,
            ' 3449+458=3907, 3907+274=4181 and 4181+496=4677. The offsets and lengths must stay in
            ' step with the resource text.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2802, True))
            Return codeBlock
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' HtmlHead takes the tag name it renders as.
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControlStylesheetLink()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim literal As System.Web.UI.WebControls.Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children go in render order: stylesheet link, script tags, title, litHead, then the
            ' code block.
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            ' These script paths are plain literal text, so they reach the browser exactly as
            ' written and are not resolved like the ~ paths of server controls.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControlTitle()
            parser.AddParsedSubObject(title)
            literal = Me.__BuildControllitHead()
            parser.AddParsedSubObject(literal)
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            ' AsyncPostBackTimeout is in seconds, so 3600 allows a partial postback to run for up
            ' to an hour.
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            Image2 = image
            ' The skin is applied before any property is set, so the values set next override
            ' whatever the theme's stylesheet skin supplies.
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/black-email-templates-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Label1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label1"
            label.Text = "Select Email Address"
            label.Font.Bold = True
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserCombobox() As Telerik.Web.UI.RadComboBox
            Dim comboBox As New Telerik.Web.UI.RadComboBox()
            UserCombobox = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "UserCombobox"
            ' Contains filtering matches typed text anywhere in an item's text, so typing part of
            ' a surname or address narrows the list.
            comboBox.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            ' Custom text lets the user enter an address that is not in the list; the required
            ' validator only checks that the field is not empty.
            comboBox.AllowCustomText = True
            comboBox.MarkFirstMatch = False
            comboBox.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.Height = New System.Web.UI.WebControls.Unit(150.0, System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.Skin = "Metro"
            ' Items come from the data source whose ID is SqlDataSource1. The shown text is the
            ' UserDetails column and the kept value is EmailAddress, so renaming a column in the
            ' query needs the matching change here.
            comboBox.DataSourceID = "SqlDataSource1"
            comboBox.DataTextField = "UserDetails"
            comboBox.DataValueField = "EmailAddress"
            comboBox.EmptyMessage = "Search for people..."
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSqlDataSource1() As System.Web.UI.WebControls.SqlDataSource
            Dim dataSource As New System.Web.UI.WebControls.SqlDataSource()
            SqlDataSource1 = dataSource
            dataSource.ID = "SqlDataSource1"
            dataSource.ProviderName = "System.Data.SqlClient"
            ' Only enabled accounts with a non-empty address are listed, ordered by first name
            ' then surname. COALESCE turns NULL parts into empty strings so one missing name does
            ' not blank the whole text. For example, FirstName Ann, Surname NULL and address E
            ' give 'Ann (E)', while Surname Lee gives 'Ann Lee(E)' with no space before the
            ' bracket.
            dataSource.SelectCommand = "SELECT COALESCE(FirstName, '') + ' ' + COALESCE(Surname, '') + '(' + COALESCE(EmailAddress, '') + ')' AS UserDetails, EmailAddress FROM [UserAccounts] WHERE (EmailAddress <> '') AND (Enabled = 1) ORDER BY FirstName, Surname"
            ' The connection string is looked up by name among the application's configured
            ' connection strings each time this control is built.
            dataSource.ConnectionString = System.Convert.ToString(System.Web.Compilation.ConnectionStringsExpressionBuilder.GetConnectionString("PasswordstateConnectionString"), System.Globalization.CultureInfo.CurrentCulture)
            Return dataSource
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Label3 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label3"
            label.Text = "Subject"
            label.Font.Bold = True
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmailSubject() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            EmailSubject = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "EmailSubject"
            textBox.Width = New System.Web.UI.WebControls.Unit(345.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' MaxLength 100 limits what the browser lets the user type to 100 characters.
            textBox.MaxLength = 100
            textBox.Text = ""
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            Label2 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label2"
            label.Text = "Permalink"
            label.Font.Bold = True
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPermalink() As System.Web.UI.WebControls.TextBox
            Dim textBox As New System.Web.UI.WebControls.TextBox()
            Permalink = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "Permalink"
            ' Unlike EmailSubject, no MaxLength or initial text is set, so this box has no length
            ' limit here.
            textBox.Width = New System.Web.UI.WebControls.Unit(345.0, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControld_clip_button() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            d_clip_button = div
            ' A server-side div with class multiple and no children; because its ID is set it
            ' renders with an id attribute that client script can find.
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
            div.ID = "d_clip_button"
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEditorCssFile() As Telerik.Web.UI.EditorCssFile
            Dim cssFile As New Telerik.Web.UI.EditorCssFile()
            ' This stylesheet styles the content inside the editor's editing area, not the page
            ' around it.
            cssFile.Value = "~/App_Themes/EditorContentArea.css"
            Return cssFile
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlEditorCssFiles(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
            ' Adds the single stylesheet to the editor's own collection, which
            ' __BuildControlRadEditor1 passes in.
            Dim cssFile As Telerik.Web.UI.EditorCssFile = Me.__BuildControlEditorCssFile()
            __ctrl.Add(cssFile)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
            Dim editor As New Telerik.Web.UI.RadEditor()
            RadEditor1 = editor
            editor.ApplyStyleSheetSkin(Me)
            editor.ID = "RadEditor1"
            editor.Skin = "Metro"
            editor.Width = New System.Web.UI.WebControls.Unit(655.0, System.Web.UI.WebControls.UnitType.Pixel)
            editor.Height = New System.Web.UI.WebControls.Unit(250.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' With auto resize off, the editor keeps its 250 pixel height however much text it
            ' holds.
            editor.AutoResizeHeight = False
            ' Pressing Enter starts a new paragraph element rather than inserting a line break.
            editor.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
            editor.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
            ' The toolbar's buttons are defined in this XML file, which must exist at this
            ' app-relative path.
            editor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            ' All formatting is stripped from pasted content, leaving only what the editor's own
            ' tools apply.
            editor.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.All
            Me.__BuildControlEditorCssFiles(editor.CssFiles)
            Return editor
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As System.Web.UI.WebControls.RequiredFieldValidator
            Dim validator As New System.Web.UI.WebControls.RequiredFieldValidator()
            RequiredFieldValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator1"
            ' The validator finds the combo box by its ID string, so renaming UserCombobox means
            ' changing this string too.
            validator.ControlToValidate = "UserCombobox"
            ' Display None renders no inline message beside the field.
            validator.Display = System.Web.UI.WebControls.ValidatorDisplay.None
            validator.ErrorMessage = "Email Address is a required field"
            ' Group Val ties this check to SendEmailButton, which is in the same group; buttons
            ' outside the group do not run it.
            validator.ValidationGroup = "Val"
            Return validator
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary
            Dim summary As New System.Web.UI.WebControls.ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New System.Web.UI.WebControls.Unit(67.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Errors appear in a browser alert box instead of text on the page.
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Return summary
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSendEmailButton() As System.Web.UI.WebControls.LinkButton
            Dim button As New System.Web.UI.WebControls.LinkButton()
            SendEmailButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SendEmailButton"
            button.CssClass = "stLink2"
            button.Text = "Send Email"
            ' The script function checkPageValid runs in the browser when the link is clicked,
            ' before the postback.
            button.OnClientClick = "checkPageValid();"
            button.ValidationGroup = "Val"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As System.Web.UI.WebControls.LinkButton
            Dim button As New System.Web.UI.WebControls.LinkButton()
            CloseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CloseButton"
            button.CssClass = "stLink2"
            button.Text = "Close"
            ' Close skips validation, so it posts back even while the address is still empty.
            button.CausesValidation = False
            ' Margin is set as a raw style attribute, rendered as written alongside the stLink2
            ' class.
            CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 32px;")
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim image As System.Web.UI.WebControls.Image
            Dim editor As Telerik.Web.UI.RadEditor
            Dim validator As System.Web.UI.WebControls.RequiredFieldValidator
            Dim summary As System.Web.UI.WebControls.ValidationSummary
            Dim sendButton, closeLinkButton As System.Web.UI.WebControls.LinkButton
            Dim emailLabel As System.Web.UI.WebControls.Label
            Dim comboBox As Telerik.Web.UI.RadComboBox
            Dim dataSource As System.Web.UI.WebControls.SqlDataSource
            Dim subjectLabel As System.Web.UI.WebControls.Label
            Dim subjectBox As System.Web.UI.WebControls.TextBox
            Dim permalinkLabel As System.Web.UI.WebControls.Label
            Dim permalinkBox As System.Web.UI.WebControls.TextBox
            Dim clipButton As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor
            ' Full width and height make the AJAX panel fill its container; postbacks from
            ' controls inside it refresh only this panel's contents.
            panel.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            panel.CssClass = "mainPanel"
            parser = panel
            ' Opens the inner container, padding and title divs; the containers are closed in the
            ' literal after the validation summary.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            image = Me.__BuildControlImage2()
            parser.AddParsedSubObject(image)
            ' Resource slice 2802 to 3449 holds the markup between the title image and the email
            ' label.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2802, 647, True))
            emailLabel = Me.__BuildControlLabel1()
            parser.AddParsedSubObject(emailLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3449, 458, True))
            comboBox = Me.__BuildControlUserCombobox()
            parser.AddParsedSubObject(comboBox)
            ' The data source sits beside the combo box in the same panel, so the combo box can
            ' find it by ID.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                 "))
            dataSource = Me.__BuildControlSqlDataSource1()
            parser.AddParsedSubObject(dataSource)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 160px;"">"))
            subjectLabel = Me.__BuildControlLabel3()
            parser.AddParsedSubObject(subjectLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            subjectBox = Me.__BuildControlEmailSubject()
            parser.AddParsedSubObject(subjectBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 160px;"">"))
            permalinkLabel = Me.__BuildControlLabel2()
            parser.AddParsedSubObject(permalinkLabel)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3907, 274, True))
            permalinkBox = Me.__BuildControlPermalink()
            parser.AddParsedSubObject(permalinkBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            <div style=""margin-left: 20px;"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                "))
            clipButton = Me.__BuildControld_clip_button()
            parser.AddParsedSubObject(clipButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4181, 496, True))
            editor = Me.__BuildControlRadEditor1()
            parser.AddParsedSubObject(editor)
            ' Closes the tables that lay out the label and input rows, before the validator and
            ' summary are added.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td><td valign=""top"">&nbsp;</td><td valign=""top""></td></tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
            validator = Me.__BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            summary = Me.__BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            ' Closes the padding and inner containers and opens the footer that holds both link
            ' buttons.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "          " & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "            "))
            sendButton = Me.__BuildControlSendEmailButton()
            parser.AddParsedSubObject(sendButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            closeLinkButton = Me.__BuildControlCloseButton()
            parser.AddParsedSubObject(closeLinkButton)
            ' Closes the footer; outerPageContainer, opened by the form builder, is closed there
            ' after PopUpMessage.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div> " & vbCrLf & "        "))
            Return panel
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ' An empty server-side div with class popupmessage, reachable through the inherited
            ' PopUpMessage field.
            PopUpMessage = div
            div.ID = "PopUpMessage"
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As New System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim popUp As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' The script manager is the first control in the form, ahead of the AJAX panel and the
            ' other Telerik controls that rely on it.
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            ' Opens outerPageContainer with forced scrolling; it wraps the main panel and the
            ' message div.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         "))
            popUp = Me.__BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_emailpasswordlink_aspx)
            ' Always encrypts view state on every request for this page, not only when a control
            ' asks for it.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set before any control is built, so culture-dependent conversions during
            ' building, such as the connection string one, use the request's culture.
            Me.InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The page starts with a DOCTYPE and html tag as literal text; the head and body
            ' follow in order.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer must be set before the tree is built, because every
            ' CreateResourceBasedLiteralControl call reads from it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the markup and code-behind files as dependencies, so a change to either
            ' one is noticed and the page is rebuilt.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is off for the page, so HTML posted from the editor or any other
            ' field is not rejected before the page's handlers see it.
            Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant; the framework checks posted view state against a page
            ' type's hash code, so changing it makes view state posted before the change fail that
            ' check.
            Return -1734632730
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Adds nothing; the request runs through the base class's normal page life cycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
