' Builds the handshake alert page's control tree at run time and renders it through the inherited
' code-behind class. FrameworkInitialize first points the page at a shared string resource, then
' __BuildControlTree assembles the document from the top down. The head holds a stylesheet link,
' scripts, a title, the litHead literal and a script code block; the form holds a script manager,
' an ajax manager and a panel with an alert image and two link buttons. Each builder creates one
' control, stores it in the matching inherited field and returns it for its caller to append. Most
' static markup comes from consecutive slices of the string resource.
Namespace ASP
    Public Class passwords_handshake_handshakealert_aspx
        Inherits Global.passwords_handshake_handshakealert

        ''' <summary>
        ''' Set by the first constructor call. Later instances skip reading the resource and
        ''' building the dependency list, and reuse the shared values below.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/handshake/handshakealert.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A declared upper bound of 1 gives exactly two slots: the markup file and its
                ' code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/handshake/handshakealert.aspx"
                dependencies(1) = "~/passwords/handshake/handshakealert.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based event hookup. The code-behind's Page_Load still
        ''' runs because it is bound with Handles Me.Load.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type are set as plain attributes and render exactly as given.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim ctrl As New System.Web.UI.WebControls.Literal()
            ' Assigning the inherited field is what lets Page_Load set litHead.Text, which is how
            ' the CSS styling reaches the head.
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            CType(ctrl, System.Web.UI.Control).ID = "RadCodeBlock1"
            ' Rendering goes to __RenderRadCodeBlock1 instead of to child controls, so the script
            ' text is produced at render time and can include the current request's query value.
            CType(ctrl, System.Web.UI.Control).SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Return ctrl
        End Function

        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Writes bytes 0 to 1569 of the shared resource. The head's resource literal starts at
            ' 1570, so the slices meet without overlapping.
            Me.WriteUTF8ResourceString(__w, 0, 1570, True)
            ' The HandshakeRequestID query value is written inside a quoted script string that the
            ' text before it leaves open. JavaScriptStringEncode escapes quotes and backslashes,
            ' so the value cannot end that string early.
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
            ' Closes the quoted argument and the call, with 490 and 570 as its last two arguments,
            ' then closes the enclosing brace and the script element.
            __w.Write("', 490, 570);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children are appended through IParserAccessor, and the order of the
            ' AddParsedSubObject calls is the order in which they render.
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' Resource slice from 1570 for 418 bytes covers offsets 1570 to 1987. It sits between
            ' litHead and the code block.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1570, 418, True))
            codeBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            CType(ctrl, System.Web.UI.Control).ID = "RadScriptManager1"
            ' 3600 seconds allows partial-page postbacks to run for up to one hour.
            CType(ctrl, System.Web.UI.ScriptManager).AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            CType(ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            CType(ctrl, System.Web.UI.Control).ID = "RadAjaxManager1"
            ' The same one-hour timeout is given here as a string attribute rather than through a
            ' typed property.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ' The page's stylesheet skin is applied before the explicit properties below, so those
            ' explicit values override any skin values.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-alert-16.png"
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlViewRequestButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.ViewRequestButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ViewRequestButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "View Request"
            ' Runs the named client function when clicked. The code-behind clears this on passive
            ' nodes.
            ctrl.OnClientClick = "Open_Handshake_Window();"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlReminderButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As New System.Web.UI.WebControls.LinkButton()
            Me.ReminderButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ReminderButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Remind Me Later"
            ' Runs the named client function when clicked. The inline margin separates this link
            ' from the view button when they are laid out side by side.
            ctrl.OnClientClick = "Close_Window();"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 20px;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            CType(ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            CType(ctrl, System.Web.UI.Control).ID = "MainPanel"
            Dim alertImage As System.Web.UI.WebControls.Image
            Dim viewButton As System.Web.UI.WebControls.LinkButton
            Dim reminderLink As System.Web.UI.WebControls.LinkButton
            Dim parser As System.Web.UI.IParserAccessor
            ' Width and height of 100 percent make the panel fill its containing
            ' outerPageContainer div.
            CType(ctrl, System.Web.UI.WebControls.WebControl).Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            CType(ctrl, System.Web.UI.WebControls.WebControl).Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            CType(ctrl, System.Web.UI.WebControls.WebControl).CssClass = "mainPanel"
            parser = ctrl
            ' Continues the resource offsets where the head slice ended at 1987. This slice covers
            ' 1988 to 2587 (600 bytes), and the one after the image covers 2588 to 3346 (759
            ' bytes).
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1988, 600, True))
            alertImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(alertImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2588, 759, True))
            viewButton = Me.__BuildControlViewRequestButton()
            parser.AddParsedSubObject(viewButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            reminderLink = Me.__BuildControlReminderButton()
            parser.AddParsedSubObject(reminderLink)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div> " & vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            ' The outerPageContainer div is opened and closed by plain literal text placed around
            ' the panel.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_handshake_handshakealert_aspx)
            ' View state is encrypted for this page no matter what individual controls request. It
            ' is set before any child controls exist.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Called before any control is built, so a culture set there applies to the whole
            ' tree.
            Me.InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf))
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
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
            ' Must come before __BuildControlTree. The resource literal controls and
            ' __RenderRadCodeBlock1 read their slices through this pointer, with offsets counted
            ' from 0.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Marks the request collections for validation, so the QueryString read in the code
            ' block is checked when it happens.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed value that identifies this page type.
            Return -834695822
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Passes the request straight to the base page pipeline, which calls
            ' FrameworkInitialize and renders the tree.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
