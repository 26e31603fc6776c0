' Builds the control tree for the custom error page on top of the code-behind class
' selfdestruct_customerror. The constructor loads a shared string resource and a file-dependency
' list, guarded by the shared __initialized flag so later instances reuse them.
' FrameworkInitialize then points the page at that resource, builds the tree and registers the
' dependencies. __BuildControlTree emits the doctype, the head from __BuildControlHead1 and the
' form from __BuildControlform1, which call the small builders in render order and store each
' control in the page field that Page_Load fills. Static markup between controls comes from inline
' strings or from consecutive slices of the string resource.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Public Class customerror_aspx
        Inherits selfdestruct_customerror

        ''' <summary>
        ''' Shared by every instance of the page; once True, the resource and dependency list are
        ''' not rebuilt for later requests.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Gives the page its path relative to the application root, which the framework uses
            ' to resolve "~" URLs on this page.
            Me.AppRelativeVirtualPath = "~/customerror.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' VB array bounds are inclusive, so (1) gives two slots: the markup file and its
                ' code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/customerror.aspx"
                dependencies(1) = "~/customerror.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False means the framework does not wire Page_Load by name; the Handles Me.Load
        ''' clause in the code-behind connects the Load handler instead.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim link As New HtmlLink()
            ' HtmlLink has no typed properties for rel and type, so they are set as raw attributes
            ' through IAttributeAccessor.
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' A root-absolute path is used as written, whereas the "~" stylesheet path below is
            ' resolved against the application root when rendered.
            link.Href = "/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7221.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim title As New HtmlTitle()
            Dim parser As IParserAccessor = title
            parser.AddParsedSubObject(New LiteralControl("Passwordstate Self Destruct Message"))
            Return title
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim headLiteral As New Literal()
            ' Storing the control in the page field lets Page_Load later write the per-session CSS
            ' block into it.
            litHead = headLiteral
            headLiteral.ID = "litHead"
            Return headLiteral
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The "head" argument is the tag name the control renders.
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim iconLink As HtmlLink = __BuildControl__control2()
            Dim styleLink As HtmlLink
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            ' Children render in the order they are added: icon, stylesheet, title, litHead, then
            ' the first resource slice, so the session CSS in litHead follows the stylesheet link.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(iconLink)
            styleLink = __BuildControl__control3()
            parser.AddParsedSubObject(styleLink)
            title = __BuildControl__control4()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' Takes 660 characters starting at offset 0 of the string resource set up in
            ' FrameworkInitialize.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 660, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordstateLogo() As HtmlImage
            Dim logo As New HtmlImage()
            PasswordstateLogo = logo
            logo.ID = "PasswordstateLogo"
            logo.Src = "~/images/logos/passwordstate_logo.png"
            logo.Alt = "Passwordstate Home Page"
            CType(logo, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px;")
            Return logo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim errorImage As New System.Web.UI.WebControls.Image()
            Image2 = errorImage
            ' The page's style-sheet skin is applied before ID and properties are set, so the
            ' values set below override skin values.
            errorImage.ApplyStyleSheetSkin(Me)
            errorImage.ID = "Image2"
            errorImage.ImageUrl = "~/images/black-error-16.png"
            errorImage.ImageAlign = ImageAlign.Baseline
            Return errorImage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlErrorLabel() As Label
            Dim lbl As New Label()
            ErrorLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "ErrorLabel"
            Dim parser As IParserAccessor = lbl
            ' This fixed child is the label's whole content; the message itself goes into the
            ' separate ErrorContent label.
            parser.AddParsedSubObject(New LiteralControl("<strong>Error: </strong>"))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlErrorContent() As Label
            Dim lbl As New Label()
            ErrorContent = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "ErrorContent"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStackTraceLabel() As Label
            Dim lbl As New Label()
            StackTraceLabel = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "StackTraceLabel"
            Dim parser As IParserAccessor = lbl
            parser.AddParsedSubObject(New LiteralControl("<strong>Stack Trace: </strong>"))
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStackTraceContent() As Label
            Dim lbl As New Label()
            StackTraceContent = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "StackTraceContent"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim frm As New HtmlForm()
            form1 = frm
            frm.ID = "form1"
            Dim logo As HtmlImage
            Dim errorImage As System.Web.UI.WebControls.Image
            Dim errorLbl, errorText, stackLbl, stackText As Label
            Dim parser As IParserAccessor = frm
            ' Resource slices are contiguous: 0+660 = 660, 660+395 = 1055, 1055+553 = 1608,
            ' 1608+826 = 2434, and the last slice runs from 2434 to 2804.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(660, 395, True))
            logo = __BuildControlPasswordstateLogo()
            parser.AddParsedSubObject(logo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1055, 553, True))
            errorImage = __BuildControlImage2()
            parser.AddParsedSubObject(errorImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1608, 826, True))
            errorLbl = __BuildControlErrorLabel()
            parser.AddParsedSubObject(errorLbl)
            errorText = __BuildControlErrorContent()
            parser.AddParsedSubObject(errorText)
            ' Closes the cell holding the error text and opens a new row and cell for the stack
            ' trace.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                          </tr>" & vbCrLf & "                          <tr>" & vbCrLf & "                            <td style=""vertical-align: top;"">"))
            stackLbl = __BuildControlStackTraceLabel()
            parser.AddParsedSubObject(stackLbl)
            stackText = __BuildControlStackTraceContent()
            parser.AddParsedSubObject(stackText)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2434, 370, True))
            Return frm
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As customerror_aspx)
            ' Called before any control is created, so the request culture is in place while the
            ' tree is built.
            InitializeCulture()
            Dim head As HtmlHead
            Dim frm As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            frm = __BuildControlform1()
            parser.AddParsedSubObject(frm)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree, because CreateResourceBasedLiteralControl reads
            ' its text from this resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so dangerous-looking form, query string or cookie
            ' values raise an error when later read.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -182167856
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal requestContext As System.Web.HttpContext)
            ' Defers to Page.ProcessRequest, which runs the page lifecycle including
            ' FrameworkInitialize and Load.
            MyBase.ProcessRequest(requestContext)
        End Sub

    End Class

End Namespace
