Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class remotesessionlauncher_provideaccessreason_aspx
        Inherits Global.remotesessionlauncher_provideaccessreason

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/remotesessionlauncher/provideaccessreason.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/remotesessionlauncher/provideaccessreason.aspx"
                dependencies(1) = "~/remotesessionlauncher/provideaccessreason.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControllitHead() As Literal
            Dim literal As New Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & vbCrLf & "        $(document).ready(function(){    " & vbCrLf & "                ResizeWindow();" & vbCrLf & "        });" & vbCrLf & vbCrLf & "        function pageLoad(sender, args) {" & vbCrLf & "            var ViewPassword = '")
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
            Me.WriteUTF8ResourceString(__w, 0, 1932, True)
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids('');" & vbCrLf & "            ")
            Else
                __w.Write(vbCrLf & "                top.frames['shell_frame'].refreshPasswordsGrid('');" & vbCrLf & "            ")
            End If
            Me.WriteUTF8ResourceString(__w, 1932, 1622, True)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim literal As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            literal = __BuildControllitHead()
            parser.AddParsedSubObject(literal)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3554, 481, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return ajaxManager
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage2() As WebControls.Image
            Dim image As New WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/black-launcher-16.png"
            image.ImageAlign = ImageAlign.Baseline
            Return image
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Remote Session Access Reason"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control4(__ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab As Telerik.Web.UI.RadTab = __BuildControl__control5()
            __ctrl.Add(tab)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 0
            tabStrip.Width = New Unit(637.0R, UnitType.Pixel)
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.CausesValidation = False
            __BuildControl__control4(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel1() As Label
            Dim label As New Label()
            Label1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label1"
            label.Text = "Reason :"
            Return label
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlReason() As TextBox
            Dim textBox As New TextBox()
            Reason = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "Reason"
            textBox.Width = New Unit(480.0R, UnitType.Pixel)
            textBox.TextMode = TextBoxMode.SingleLine
            textBox.MaxLength = 100
            CType(textBox, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { LuanchRemoteSession(); return false; }")
            Return textBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordDetailsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            PasswordDetailsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "PasswordDetailsPage"
            Dim label As Label
            Dim textBox As TextBox
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4035, 311, True))
            label = __BuildControlLabel1()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                    <td style=""width: 480px;"">" & vbCrLf & "                        "))
            textBox = __BuildControlReason()
            parser.AddParsedSubObject(textBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & vbCrLf & "                <br />                " & vbCrLf & "            </div>" & vbCrLf & "            " & vbCrLf & "        "))
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            multiPage.CssClass = "multiPage"
            Dim pageView As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            multiPage.Width = New Unit(635.0R, UnitType.Pixel)
            multiPage.Height = New Unit(70.0R, UnitType.Pixel)
            parser = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        "))
            pageView = __BuildControlPasswordDetailsPage()
            parser.AddParsedSubObject(pageView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Password Details Tab -->" & vbCrLf & "       " & vbCrLf & "        "))
            Return multiPage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim ajaxPanel As New Telerik.Web.UI.RadAjaxPanel()
            RadAjaxPanel1 = ajaxPanel
            ajaxPanel.ApplyStyleSheetSkin(Me)
            ajaxPanel.ID = "RadAjaxPanel1"
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = ajaxPanel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""text-align: left;"">" & vbCrLf & vbCrLf & "           "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & vbCrLf & "        </div>" & vbCrLf & "       "))
            Return ajaxPanel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLaunchButton() As LinkButton
            Dim button As New LinkButton()
            LaunchButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LaunchButton"
            button.CssClass = "stLink2"
            button.CausesValidation = False
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Launch"))
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim button As New LinkButton()
            CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.CssClass = "stLink2"
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 20px;")
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim mainAjaxPanel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = mainAjaxPanel
            mainAjaxPanel.ApplyStyleSheetSkin(Me)
            mainAjaxPanel.ID = "MainPanel"
            Dim image As WebControls.Image
            Dim ajaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim launch As LinkButton
            Dim cancel As LinkButton
            Dim parser As IParserAccessor
            mainAjaxPanel.Width = New Unit(100.0R, UnitType.Percentage)
            mainAjaxPanel.Height = New Unit(100.0R, UnitType.Percentage)
            mainAjaxPanel.CssClass = "mainPanel"
            parser = mainAjaxPanel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            image = __BuildControlImage2()
            parser.AddParsedSubObject(image)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4346, 276, True))
            ajaxPanel = __BuildControlRadAjaxPanel1()
            parser.AddParsedSubObject(ajaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "             "))
            launch = __BuildControlLaunchButton()
            parser.AddParsedSubObject(launch)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             "))
            cancel = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>  " & vbCrLf & "     "))
            Return mainAjaxPanel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim mainAjaxPanel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "   <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute;"">" & vbCrLf & "   <tr>" & vbCrLf & "    <td valign=""top"">" & vbCrLf & vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            mainAjaxPanel = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainAjaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(__ctrl As remotesessionlauncher_provideaccessreason_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1758687540
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
