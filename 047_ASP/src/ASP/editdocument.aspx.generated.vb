' Builds the control tree for a page whose form edits a document's file name and description. The
' head holds a stylesheet, two script references, an empty title, a literal and resource-backed
' markup. The form holds Telerik script and AJAX managers, an AJAX panel with the property
' fieldset and Save/Cancel links, a hidden postback link and three invisible text boxes.
' FrameworkInitialize points the page at the shared string resource and then calls
' __BuildControlTree, which descends through the __BuildControl functions. Each builder stores its
' control in the matching page field so the partial code-behind class can reach it. Within every
' builder, the order of AddParsedSubObject calls is the order the markup renders.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' Inherits the partial code-behind class, so every field assigned below (litHead,
    ''' DocumentName, SaveButton and the rest) belongs to that base class and is shared with its
    ''' event code.
    ''' </summary>
    Public Class passwords_documents_editdocument_aspx
        Inherits Global.passwords_documents_editdocument

        ''' <summary>
        ''' Shared across all instances: it turns true after the first constructor call, so the
        ''' resource and dependency lookups run once per application domain rather than once per
        ''' request.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the page's string resource once it has been read; FrameworkInitialize hands it to
        ''' SetStringResourcePointer so CreateResourceBasedLiteralControl can slice markup out of
        ''' it.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped list of the two files this page depends on, built once in the constructor and
        ''' re-registered on each instance in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            ' Set before the shared setup so the dependency paths and resource lookup agree with
            ' the page's own virtual path.
            Me.AppRelativeVirtualPath = "~/passwords/documents/editdocument.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In VB, Dim dependencies(1) gives indices 0 through 1, which makes two slots for
                ' exactly the two paths assigned next.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/documents/editdocument.aspx"
                dependencies(1) = "~/passwords/documents/editdocument.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from binding Page_Load-style handlers by name, so the
        ''' code-behind has to wire its page events explicitly, for example with Handles.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Creates the head's stylesheet link; the "~" in Href is resolved against the application
        ''' root when the page renders.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' The title starts empty and renders as an empty title element until something sets
        ''' Page.Title, which writes into this control.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        ''' <summary>
        ''' Literal placed inside the head; the code-behind can write extra head markup into it
        ''' through litHead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal = New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The block's only child is resource markup starting at offset 0 with length 2068.
        ''' Wrapping it in a RadCodeBlock lets any server expressions in that markup coexist with
        ''' Telerik AJAX updates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
            Dim __ctrl As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' Both resource slices come from the same string resource. The head's slice begins at
            ' 2068, right where this one ends (0 + 2068), so together they cover 0 through 2564
            ' with no overlap.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2068, True))
            Return __ctrl
        End Function

        ''' <summary>
        ''' The "head" tag name gives the page a server-side header. The theme stylesheet link,
        ''' script tags, title, literal and resource markup are added in this exact sequence and
        ''' render in that sequence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __ctrl2 As HtmlTitle
            Dim __ctrl3 As Literal
            Dim __ctrl4 As RadCodeBlock
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            ' jQuery is referenced before the second library script, so that script can rely on
            ' jQuery already being loaded when it runs.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl3)
            ' The 497-character resource slice renders between litHead and RadCodeBlock1, even
            ' though its offset follows RadCodeBlock1's slice.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2068, 497, True))
            __ctrl4 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl4)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Built first inside the form: Telerik AJAX controls such as RadAjaxManager and
        ''' RadAjaxPanel need a script manager already on the page.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim __ctrl As RadScriptManager = New RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            ' The timeout is in seconds, so 3600 lets an asynchronous postback run for up to one
            ' hour before the client gives up.
            __ctrl.AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim __ctrl As RadAjaxManager = New RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            ' The skin is applied before ID and the other assignments, so any value set explicitly
            ' afterward overrides the skin's value. The same order appears in each skinned builder
            ' below.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RadAjaxManager1"
            ' Goes through IAttributeAccessor, so the value lands in the control's attribute
            ' collection as the string "3600" rather than setting a typed property.
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
            Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
            Me.Image2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image2"
            ' A "~" URL, resolved against the application root, for the 16-pixel icon shown before
            ' the "Edit Document Properties" heading.
            __ctrl.ImageUrl = "~/images/black-document-16.png"
            __ctrl.ImageAlign = ImageAlign.Baseline
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadCodeBlock3() As RadCodeBlock
            Dim __ctrl As RadCodeBlock = New RadCodeBlock()
            Me.RadCodeBlock3 = __ctrl
            __ctrl.ID = "RadCodeBlock3"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' Static instruction text; placing it in a RadCodeBlock keeps it beside the
            ' AJAX-updated content without changing what it says.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        To edit the Document Properties, please specify appropriate values below and click on the 'Save' button." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel1() As Label
            Dim __ctrl As Label = New Label()
            Me.Label1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label1"
            __ctrl.Text = "File Name:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDocumentName() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.DocumentName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DocumentName"
            __ctrl.Width = New Unit(380.0R, UnitType.Pixel)
            ' MaxLength renders as the input's maxlength attribute, so the browser stops typing at
            ' 100 characters. The same limit applies to Description.
            __ctrl.MaxLength = 100
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlFileNameDIV() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.FileNameDIV = __ctrl
            __ctrl.ID = "FileNameDIV"
            ' The fixed 15px height leaves the floated label and text box to overflow it, and the
            ' following br then starts the next row.
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 15px;")
            Dim __ctrl1 As Label
            Dim __ctrl2 As TextBox
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div style=""float: left; width: 80px;"">"))
            __ctrl1 = Me.__BuildControlLabel1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                    <div style=""float: left; width: 275px;"">"))
            __ctrl2 = Me.__BuildControlDocumentName()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLabel7() As Label
            Dim __ctrl As Label = New Label()
            Me.Label7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Label7"
            __ctrl.Text = "Description:"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDescription() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.Description = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Description"
            __ctrl.Width = New Unit(380.0R, UnitType.Pixel)
            __ctrl.MaxLength = 100
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlMyFieldSet() As HtmlGenericControl
            ' The fieldset is fixed at 530 by 120 pixels and wraps two rows: the File Name div and
            ' a Description label and text box, each pair in 80px and 275px floated columns.
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("fieldset")
            Me.MyFieldSet = __ctrl
            __ctrl.ID = "MyFieldSet"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 530px; height: 120px;")
            Dim __ctrl1 As HtmlGenericControl
            Dim __ctrl2 As Label
            Dim __ctrl3 As TextBox
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <legend>Document Properties : </legend>" & vbCrLf & vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                            " & vbCrLf & "                                "))
            __ctrl1 = Me.__BuildControlFileNameDIV()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <br />" & vbCrLf & "                                <div style=""float: left; width: 80px;"">"))
            __ctrl2 = Me.__BuildControlLabel7()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                                <div style=""float: left; width: 275px;"">"))
            __ctrl3 = Me.__BuildControlDescription()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            </div>" & vbCrLf & "                        "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' With CausesValidation False, a click posts back without running any page validators; the
        ''' server-side handler has to check the values itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.SaveButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SaveButton"
            __ctrl.Text = "Save"
            __ctrl.CssClass = "stLink2"
            __ctrl.CausesValidation = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.CancelButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CancelButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Cancel"
            __ctrl.CausesValidation = False
            ' The script call goes into the link's onclick. Because the text returns nothing, the
            ' link's href postback still follows unless that function throws or cancels the event.
            __ctrl.OnClientClick = "Cancel_Clicked();"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 20px;")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Every visible part of the page sits in this AJAX panel: heading, instructions, fieldset
        ''' and the footer links. Postbacks from inside it can therefore refresh it asynchronously
        ''' instead of reloading the whole page.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim __ctrl As RadAjaxPanel = New RadAjaxPanel()
            Me.MainPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MainPanel"
            Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
            Dim __ctrl2 As RadCodeBlock
            Dim __ctrl3 As HtmlGenericControl
            Dim __ctrl4 As LinkButton
            Dim __ctrl5 As LinkButton
            Dim __parser As IParserAccessor
            ' Width and height are set after ApplyStyleSheetSkin, so these 100% values win over
            ' any skin settings.
            __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            __ctrl.CssClass = "mainPanel"
            __parser = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            __ctrl1 = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;Edit Document Properties</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px;""></div>  " & vbCrLf & "        <div style=""padding-left: 4px; padding-right: 4px;"">" & vbCrLf & "                        "))
            __ctrl2 = Me.__BuildControlRadCodeBlock3()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & "                 "))
            __ctrl3 = Me.__BuildControlMyFieldSet()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl("                       " & vbCrLf & vbTab & vbTab & "            </div>          " & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "    " & vbCrLf & "    <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        "))
            __ctrl4 = Me.__BuildControlSaveButton()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbTab & vbCrLf & "        "))
            __ctrl5 = Me.__BuildControlCancelButton()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div> " & vbCrLf & vbCrLf & "    "))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Rendered with display:none and empty text, so the user cannot see or click it. Its
        ''' postback can only be set off from client script or by the server treating it as the
        ''' event source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlSaveChangesButton() As LinkButton
            Dim __ctrl As LinkButton = New LinkButton()
            Me.SaveChangesButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "SaveChangesButton"
            __ctrl.Text = ""
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHiddenDocumentName() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.HiddenDocumentName = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HiddenDocumentName"
            ' Visible False means the box is never rendered to HTML. Its Text can only round-trip
            ' through view state, which this page always encrypts, and never through posted form
            ' fields. HiddenDescription and LinkID work the same way.
            __ctrl.Visible = False
            __ctrl.CausesValidation = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHiddenDescription() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.HiddenDescription = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "HiddenDescription"
            __ctrl.Visible = False
            __ctrl.CausesValidation = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLinkID() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            Me.LinkID = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LinkID"
            __ctrl.Visible = False
            __ctrl.CausesValidation = False
            Return __ctrl
        End Function

        ''' <summary>
        ''' Order inside the form matters: the script manager comes first, then the AJAX manager,
        ''' the wrapper div with MainPanel, and finally the hidden link and the three invisible text
        ''' boxes outside the panel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __ctrl1 As RadScriptManager
            Dim __ctrl2 As RadAjaxManager
            Dim __ctrl3 As RadAjaxPanel
            Dim __ctrl4 As LinkButton
            Dim __ctrl5 As TextBox
            Dim __ctrl6 As TextBox
            Dim __ctrl7 As TextBox
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            __ctrl1 = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            __ctrl3 = Me.__BuildControlMainPanel()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "       "))
            __ctrl4 = Me.__BuildControlSaveChangesButton()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "      "))
            __ctrl5 = Me.__BuildControlHiddenDocumentName()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      "))
            __ctrl6 = Me.__BuildControlHiddenDescription()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      "))
            __ctrl7 = Me.__BuildControlLinkID()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Receives the page itself as __ctrl and fills it with the doctype and html markup, the
        ''' server head and the form, in render order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_documents_editdocument_aspx)
            ' Set before any child exists, so view state from every control built below is
            ' encrypted on every response, not only when a control asks for it.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Called before any control is created, so culture-dependent formatting in the
            ' builders and later events uses the culture chosen there.
            Me.InitializeCulture()
            Dim __ctrl1 As HtmlHead
            Dim __ctrl2 As HtmlForm
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            __ctrl1 = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            __ctrl2 = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must run before __BuildControlTree: the CreateResourceBasedLiteralControl calls in
            ' the head builders read their offsets from the resource set here.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the .aspx and .aspx.vb paths from the constructor, so the runtime notices
            ' when either file changes.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for the form, query string and cookies, so
            ' dangerous-looking input raises an exception the first time the page reads that
            ' collection.
            Me.Request.ValidateInput()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1110900638
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace

Namespace __ASP

    ''' <summary>
    ''' Supplies a shared function that returns a new instance of the page class; the private
    ''' constructor means the class itself is never instantiated.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_editdocument_aspx_b41c4899

        Private Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Returns the page as Object; callers cast it to the handler type they need, and each call
        ''' gives a fresh page for one request.
        ''' </summary>
        Public Shared Function Create_ASP_passwords_documents_editdocument_aspx() As Object
            Return New Global.ASP.passwords_documents_editdocument_aspx()
        End Function
    End Class
End Namespace
