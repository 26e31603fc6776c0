Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Builds the page's controls in code. FrameworkInitialize calls __BuildControlTree, which
    ''' nests the head, form, panel, code block and inputs by passing each child to its parent's
    ''' IParserAccessor.AddParsedSubObject in markup order. Along the way it assigns the Protected
    ''' fields inherited from error_httprequesttimeout, so that class's Page_Load and
    ''' SaveButton_Click can reach the controls.
    ''' </summary>
    Public Class error_httprequesttimeout_aspx
        Inherits Global.error_httprequesttimeout

        ''' <summary>
        ''' This flag is Shared across all instances. It is set by the first constructor so the
        ''' resource read and the dependency wrapping happen once per application domain. The flag
        ''' is read and written without a lock.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource. FrameworkInitialize points each instance at it so
        ''' CreateResourceBasedLiteralControl can cut static markup out of it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the wrapped list of the markup file and its code file. Each instance adds it in
        ''' FrameworkInitialize, so both files are registered as dependencies of the page.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' This is set before any control is built, so app-relative URLs such as the theme
            ' stylesheet and the error image resolve against this page's path.
            Me.AppRelativeVirtualPath = "~/error/httprequesttimeout.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/error/httprequesttimeout.aspx"
                dependencies(1) = "~/error/httprequesttimeout.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False means Page_Load-style methods are not wired up by their names. The
        ''' Handles clauses in the base class connect Load and SaveButton.Click instead.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            ' HtmlLink resolves the ~ prefix when it renders, so the href stays correct wherever
            ' the application is rooted.
            link.Href = "~/App_Themes/stylesheet-7721.css"
            ' HtmlLink has no typed properties for rel and type, so both are written as plain
            ' attributes through IAttributeAccessor.
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            ' No text is set here, so an empty title element is rendered unless Page.Title is
            ' assigned later.
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            ' Assigning the inherited field lets Page_Load write the shared CSS styling into the
            ' head on the first request.
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Return headLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim parser As IParserAccessor = head
            ' Children render in the order they are added: the linked stylesheet, the title, the
            ' litHead styling, then the inline script. Because the litHead styling comes after the
            ' link, its rules can override those of the linked stylesheet.
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' The client AJAX framework calls pageLoad after the page loads and after each partial
            ' postback. The script expects the top window to define shell_frame with a
            ' HideLoadingPanel function, so the page is meant to be shown inside that frame.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" language=""javascript"">" & vbCrLf & "    function pageLoad() {" & vbCrLf & "        //Hide the loading panel" & vbCrLf & "        window.top.shell_frame.HideLoadingPanel();" & vbCrLf & "    } " & vbCrLf & "</script>" & vbCrLf))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is measured in seconds, so 3600 lets a partial postback run for
            ' up to one hour before the client reports a timeout.
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim img As New Image()
            Image2 = img
            ' The stylesheet skin is applied before the properties below, so every property set
            ' afterwards wins over the theme's values.
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/black-error-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyServer() As TextBox
            Dim box As New TextBox()
            ProxyServer = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ProxyServer"
            ' MaxLength is rendered as the browser's maxlength attribute. The server still accepts
            ' whatever text is posted.
            box.MaxLength = 100
            box.Width = New Unit(170.0R, UnitType.Pixel)
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyUserName() As TextBox
            Dim box As New TextBox()
            ProxyUserName = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ProxyUserName"
            box.MaxLength = 100
            box.Width = New Unit(170.0R, UnitType.Pixel)
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlProxyPassword() As TextBox
            Dim box As New TextBox()
            ProxyPassword = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "ProxyPassword"
            box.MaxLength = 100
            box.Width = New Unit(170.0R, UnitType.Pixel)
            ' A password-mode TextBox never writes its Text back into the rendered value, which is
            ' why Page_Load sets the value attribute directly. Autocomplete is turned off both
            ' through AutoCompleteType and through an explicit attribute.
            box.TextMode = TextBoxMode.Password
            box.AutoCompleteType = AutoCompleteType.Disabled
            CType(box, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Do not check for new builds"
            ' Item values are day counts held as strings, and 0 means no checking. Page_Load
            ' selects an item by matching the session value against these strings; for example, a
            ' stored "14" selects Every 14 Days.
            item.Value = "0"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 7 Days"
            item.Value = "7"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 14 Days"
            item.Value = "14"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Every 30 Days"
            item.Value = "30"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(__ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            ' Items are added in display order, so the list reads: no checking, then 7, 14 and 30
            ' days.
            Dim neverItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control5()
            __ctrl.Add(neverItem)
            Dim sevenDaysItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control6()
            __ctrl.Add(sevenDaysItem)
            Dim fourteenDaysItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control7()
            __ctrl.Add(fourteenDaysItem)
            Dim thirtyDaysItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control8()
            __ctrl.Add(thirtyDaysItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckForNewUpdates() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            CheckForNewUpdates = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "CheckForNewUpdates"
            combo.Skin = "Metro"
            combo.Width = New Unit(225.0R, UnitType.Pixel)
            ' The style attribute is written raw through IAttributeAccessor and is emitted as
            ' given.
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' Items go straight into the combo's Items collection after its own properties are
            ' set, not through the parser.
            Me.__BuildControl__control4(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim button As New LinkButton()
            SaveButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveButton"
            button.CssClass = "stLink2"
            button.Text = "Save"
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim serverBox, userNameBox, passwordBox As TextBox
            Dim updatesCombo As Telerik.Web.UI.RadComboBox
            Dim saveLink As LinkButton
            Dim parser As IParserAccessor = codeBlock
            ' The static markup around the three text boxes comes from the string resource in
            ' consecutive slices. They are offset 0 with length 1119, then offset 1119 with length
            ' 417 (ending at 1536), then offset 1536 with length 441 (ending at 1977). Each slice
            ' starts where the previous one ends, so changing one length means shifting every
            ' later offset, or markup will be skipped or repeated.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1119, True))
            serverBox = Me.__BuildControlProxyServer()
            parser.AddParsedSubObject(serverBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1119, 417, True))
            userNameBox = Me.__BuildControlProxyUserName()
            parser.AddParsedSubObject(userNameBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1536, 441, True))
            passwordBox = Me.__BuildControlProxyPassword()
            parser.AddParsedSubObject(passwordBox)
            ' From here on, the code block's markup is inline text that closes the proxy table and
            ' introduces the build-check selector.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            </table>" & vbCrLf & vbCrLf & "          <br /><br /><br />" & vbCrLf & "          <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf & "            "))
            updatesCombo = Me.__BuildControlCheckForNewUpdates()
            parser.AddParsedSubObject(updatesCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <br /><br />" & vbCrLf & "        </td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>&nbsp;</td>" & vbCrLf & "      </tr>" & vbCrLf & "      <tr>" & vbCrLf & "        <td>" & vbCrLf & "         "))
            saveLink = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "      </tr>" & vbCrLf & "    </table>" & vbCrLf & "        "))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            Dim titleImage As Image
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            ' With 100% width and height and overflow: auto, the panel becomes the scrolling
            ' region instead of the page body.
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;HTTP Request Error</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        "))
            codeBlock = Me.__BuildControlRadCodeBlock1()
            ' The code block, which holds all the settings fields and the save link, sits inside
            ' MainPanel. As a result, the save click is posted back through the panel's AJAX
            ' request rather than as a full page post.
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The script manager is added inside the form and before MainPanel, because the AJAX
            ' panel depends on a script manager being present within the form.
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As error_httprequesttimeout_aspx)
            ' This forces encryption of the whole page's view state, whatever individual controls
            ' request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is initialized before any child control is built, so the tree is created
            ' under the request's culture.
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' The page's top-level children are the html opening text, the head, the body text,
            ' the form, and the closing text, added in that order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer must be set before __BuildControlTree runs, because the code
            ' block's resource-based literals read from it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Dependencies are added after the tree is built, using the list wrapped once by the
            ' first constructor.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a constant, so every instance reports the same type hash.
            Return 231200081
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            ' Delegates directly to Page.ProcessRequest, which runs the full page life cycle,
            ' including FrameworkInitialize and the Load and Click handlers.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
