Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Page class that builds the fixed control tree for the history compare popup on top of
    ''' passwords_Shared_viewhistory. VB names are case-insensitive, so "shared" here and "Shared"
    ''' in the base type name refer to the same folder and type.
    ''' </summary>
    Public Class passwords_shared_viewhistory_aspx
        Inherits Global.passwords_Shared_viewhistory

        ''' <summary>
        ''' These three fields are Shared, so they hold one copy for every request in the
        ''' application domain. The first instance fills them and every later instance reuses them.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds all of the page's static HTML as one shared block. Nine slices are cut from it,
        ''' and together they cover offsets 0 to 8857 with no gap or overlap: 0+5518, 5518+818,
        ''' 6336+593, 6929+390, 7319+274, 7593+274, 7867+300, 8167+431 and 8598+259. Offsets are
        ''' positions in the resource, not render order. For example, the head's slice at 5518
        ''' renders before RadCodeBlock2's slice at 0.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the two dependency paths. GetWrappedFileDependencies builds it once, and
        ''' AddWrappedFileDependencies receives it unchanged on every request in
        ''' FrameworkInitialize. It is typed Object because this class only passes it between those
        ''' two base calls and never looks inside it.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' A new instance is made for each request. The constructor sets the per-instance path
        ''' every time but fills the Shared resource and dependency fields only once.
        ''' FrameworkInitialize later relies on both Shared fields already holding values.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' Runs the base page's constructor first, so anything it initialises is in place
            ' before AppRelativeVirtualPath is assigned.
            MyBase.New()
            ' Set on every instance because it is per-page state, unlike the Shared fields that
            ' follow.
            Me.AppRelativeVirtualPath = "~/passwords/shared/viewhistory.aspx"
            ' Only the first construction reads the resource and builds the dependency list. Later
            ' constructions just skip this block.
            If Not __initialized Then
                ' Holds the large literal HTML chunks that CreateResourceBasedLiteralControl
                ' slices by offset and length further down. FrameworkInitialize points the page at
                ' it before the tree is built, so it must be loaded here first.
                __stringResource = Me.ReadStringResource()
                ' In VB the number is the upper index, so dependencies(1) gives two slots, 0 and
                ' 1.
                Dim dependencies(1) As String
                ' Listing both the markup file and its code file ties the page to both. A change
                ' to either one makes the page be rebuilt instead of served from the old build.
                dependencies(0) = "~/passwords/shared/viewhistory.aspx"
                dependencies(1) = "~/passwords/shared/viewhistory.aspx.vb"
                ' The paths never vary between requests, so the converted result is stored in the
                ' Shared field instead of being recomputed by each instance.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is set only after both Shared fields are assigned. If
                ' ReadStringResource or GetWrappedFileDependencies throws, the exception leaves
                ' the constructor before this line, the flag stays False, and the next
                ' construction tries the whole block again.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not hooked up by method name. They
        ''' run only if attached explicitly, for example with Handles on the WithEvents fields.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Stylesheet link for the head. HtmlLink is a server control, so the ~ in Href is
        ''' rewritten to the application path when rendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type go in as raw attributes and are written out exactly as given.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            ' Written through the attribute accessor, so it renders as given. The browser needs
            ' rel="stylesheet" to apply the file as a stylesheet rather than ignore it.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Empty title element. Any page title has to be supplied at run time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            ' Because this title sits inside the server-side head, assigning Page.Title from page
            ' code writes into this element. Left alone, it renders as an empty title tag.
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' Literal placed in the head after the title. Its text is empty here, so anything it emits
        ''' is assigned at run time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            ' Assigning the inherited field gives the base page a typed reference to this control,
            ' so page code reaches it without a lookup by ID. Every builder below that sets a Me
            ' field follows the same pattern, always before the ID is set.
            Me.litHead = ctrl
            ' A Literal writes no tag of its own, so this ID never appears in the HTML. It matters
            ' only for server-side lookups such as FindControl.
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        ''' <summary>
        ''' RadCodeBlock whose whole body is one 5518-character chunk taken from the string
        ''' resource.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
            ' Telerik container whose only child is static resource text. No server controls are
            ' placed inside it here.
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock2 = ctrl
            ctrl.ID = "RadCodeBlock2"
            ' Children go in through IParserAccessor.AddParsedSubObject, the same entry point the
            ' markup parser uses. The container therefore receives them as if they had been parsed
            ' from markup rather than added with Controls.Add, and every container builder below
            ' uses this path.
            Dim parser As IParserAccessor = ctrl
            ' This chunk runs from offset 0 for 5518 characters. The next head chunk starts at
            ' 5518, so the chunks are read back to back from the same resource.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 5518, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the server-side head. Child order here is the order of the rendered markup:
        ''' stylesheet link, the two script tags, title, litHead, a resource chunk, then
        ''' RadCodeBlock2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' A server-side head is needed for theme stylesheets and for code that reads
            ' Page.Header.
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ' The page may hold only one server-side head, so Head1 must remain the only HtmlHead
            ' in the tree.
            ctrl.ID = "Head1"
            ' The link is added first, so any style rules that come later in the head can override
            ' rules of equal specificity from this stylesheet.
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            ' These script paths are plain text, so unlike the ~ link above they are not rewritten
            ' for the application's virtual path. jQuery is emitted first, and the browser runs
            ' the two scripts in document order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControl__control3())
            ' litHead is placed right after the title and before the 818-character chunk, so any
            ' text assigned to it at run time lands at exactly that point in the head.
            parser.AddParsedSubObject(Me.__BuildControllitHead())
            ' 5518 + 818 = 6336, which is exactly where TopHorizLine's first chunk begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5518, 818, True))
            ' RadCodeBlock2 is added last, so its 5518 characters render after every other child
            ' added to the head here.
            parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock2())
            Return ctrl
        End Function

        ''' <summary>
        ''' Built first inside the form. Script-manager-based controls such as RadAjaxManager1 and
        ''' the ajax panels require it to appear earlier in the control tree.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' Unlike most builders below, this one calls no ApplyStyleSheetSkin, so no theme skin
            ' is ever applied to the script manager.
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' 3600 seconds, so a partial postback may run for up to one hour before the client
            ' reports a timeout.
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        ''' <summary>
        ''' No AjaxSettings are added here. Any pairing of a triggering control with the controls it
        ''' updates must be configured for RadAjaxManager1 at run time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ' The skin is applied before ID and the other properties. Values set explicitly
            ' afterwards therefore win over the stylesheet theme, and this order repeats in every
            ' builder below.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Set through IAttributeAccessor, so this value is stored in the Attributes collection
            ' as a plain string. It is separate from the 3600-second timeout on RadScriptManager1.
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return ctrl
        End Function

        ''' <summary>
        ''' History icon shown in the popup title bar.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            ' The only server control in MainPanel's title div. It renders just before the
            ' 431-character resource chunk.
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ' Image resolves the ~ path against the application root when it renders, so the icon
            ' loads whether the site runs at the root or in a virtual directory. The same holds
            ' for every ~ image path below.
            ctrl.ImageUrl = "~/images/black-history-16.png"
            ' Baseline puts the bottom edge of the 16px icon on the text baseline of the title
            ' line.
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        ''' <summary>
        ''' Date label above the left value column. It starts empty, so nothing shows unless text is
        ''' assigned on the server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDateChanged1() As Label
            ' A Label renders as a span, so this date sits inline inside the 275px left header
            ' cell.
            Dim ctrl As New Label()
            Me.DateChanged1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DateChanged1"
            ' With empty text the span still renders. It just has no content, so it keeps its
            ' place in the header cell.
            ctrl.Text = ""
            ' Becomes the span's inline style. The grey #494949 colour sets the dates apart from
            ' the row captions below, which are only bold.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Date label above the right value column, with the same empty start as DateChanged1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDateChanged2() As Label
            ' Mirror of DateChanged1 for the right column. Both labels carry the same inline
            ' style, so a style change should be made to both.
            Dim ctrl As New Label()
            Me.DateChanged2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DateChanged2"
            ctrl.Text = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "color: #494949; font-weight: bold;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Header row of the two dates, aligned with the value columns of the comparison rows
        ''' below.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHeaderDiv() As HtmlGenericControl
            ' A plain server div whose ID renders as the element's id. Through the field, page
            ' code can hide or fill the whole header row at once.
            Dim ctrl As New HtmlGenericControl("div")
            Me.HeaderDiv = ctrl
            ctrl.ID = "HeaderDiv"
            ' Floated children add no height to their parent, so this fixed 20px is what reserves
            ' the header row's space. It equals the 20px each inner float declares.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 20px;")
            Dim parser As IParserAccessor = ctrl
            ' The widths line up with the rows below. A 165px blank cell sits over the captions,
            ' then 275px holds the left date. Adding the 25px spacer, the 275px right cell and its
            ' 25px padding, the row spans 165 + 275 + 25 + 275 + 25 = 765px.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 165px; height: 20px;""></div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px;"">"))
            ' DateChanged1 sits between the literal that opens the 275px cell and the literal that
            ' closes it. Moving either literal would leave the float unclosed.
            parser.AddParsedSubObject(Me.__BuildControlDateChanged1())
            ' Closes the left date cell, emits the 25px spacer column, then opens the right cell.
            ' That cell is 275px wide plus 25px of left padding, so it takes 300px.
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div class=""spacerColumn"" style=""width: 25px;"">&nbsp;</div>" & vbCrLf & "                <div style=""float: left; width: 275px; height: 20px; padding-left: 25px;"">"))
            parser.AddParsedSubObject(Me.__BuildControlDateChanged2())
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' A 1 by 1 pixel spacer image, sized explicitly so it adds no visible height to the 5px
        ''' line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            ' A second 1 by 1 spacer with the same source as Image1 in the bottom divider. Unlike
            ' Image1, it has no float.
            Dim ctrl As New Image()
            Me.Image4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image4"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ' Width and Height are given in pixels through Unit, so the 1px size holds whatever
            ' the gif's own dimensions are.
            ctrl.Width = New Unit(1, UnitType.Pixel)
            ctrl.Height = New Unit(1, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Top divider, 5px tall, built from two resource chunks around the spacer image.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTopHorizLine() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.TopHorizLine = ctrl
            ctrl.ID = "TopHorizLine"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 5px;")
            Dim parser As IParserAccessor = ctrl
            ' The two chunks around the spacer are adjacent in the resource: 6336 + 593 = 6929,
            ' and the second runs 6929 + 390 = 7319.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6336, 593, True))
            ' The spacer sits between two slices. The first slice must open whatever markup the
            ' second slice closes, so editing one without the other unbalances the tags around the
            ' image.
            parser.AddParsedSubObject(Me.__BuildControlImage4())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6929, 390, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Row caption in the field column, made bold through an inline style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChangedByLabel() As Label
            ' Caption for the first comparison row. Like every row caption, it is a Label whose
            ' weight of 700 is the CSS numeric value for bold.
            Dim ctrl As New Label()
            Me.ChangedByLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedByLabel"
            ctrl.Text = "Changed By"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left-side value cell. It is an empty div and shows nothing until content is put into it
        ''' on the server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChangedBy1() As HtmlGenericControl
            ' As an HtmlGenericControl, this cell's content can be set through InnerText, which
            ' HTML-encodes the value, or through InnerHtml, which writes it as raw markup. The
            ' same choice applies to every value cell on this page.
            Dim ctrl As New HtmlGenericControl("div")
            Me.ChangedBy1 = ctrl
            ctrl.ID = "ChangedBy1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Change marker between the two values. Every marker on this page starts as
        ''' compare_same.png, so a row shows that image unless ImageUrl is changed on the server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChangedByImage() As Image
            Dim ctrl As New Image()
            Me.ChangedByImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChangedByImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ' TextTop aligns the top of the marker with the top of the surrounding text, so it
            ' lines up with the first line of the value cells beside it.
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right-side value cell. It is empty at first, like ChangedBy1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChangedBy2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.ChangedBy2 = ctrl
            ctrl.ID = "ChangedBy2"
            Return ctrl
        End Function

        ''' <summary>
        ''' One comparison row: a borderless four-cell table holding the caption, left value, marker
        ''' and right value. Title, UserName, Description, the ten generic fields, URL, Password,
        ''' ExpiryDate and Notes repeat this exact layout with their own controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlChangedByDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.ChangedByDiv = ctrl
            ctrl.ID = "ChangedByDiv"
            Dim parser As IParserAccessor = ctrl
            ' The table tags come from literals, while the cell contents are controls. The opening
            ' and closing literals around each control must stay paired, or the table markup ends
            ' up unbalanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            ' No widths are set on these cells. Their widths come from the fieldColumn,
            ' recordColumn and spacerColumn classes in the stylesheet and from their content.
            parser.AddParsedSubObject(Me.__BuildControlChangedByLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            ' Left value first, then the marker, then the right value. Code that fills ChangedBy1
            ' and ChangedBy2 should keep the same left and right sense as DateChanged1 and
            ' DateChanged2 in the header.
            parser.AddParsedSubObject(Me.__BuildControlChangedBy1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlChangedByImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlChangedBy2())
            ' Closes the last cell, the row and the table. The line break and indentation that
            ' follow only format the output before the next row.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the Title row, with the same bold 700 inline style as every other caption.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitleLabel() As Label
            Dim ctrl As New Label()
            Me.TitleLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TitleLabel"
            ctrl.Text = "Title"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the Title row, paired with Title2 on the right.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitle1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Title1 = ctrl
            ctrl.ID = "Title1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker between Title1 and Title2. It is built in the same way as ChangedByImage, so
        ''' switching it to another image is just a matter of setting ImageUrl.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitleImage() As Image
            Dim ctrl As New Image()
            Me.TitleImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TitleImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the Title row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitle2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Title2 = ctrl
            ctrl.ID = "Title2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Title row, with the same four-cell layout as ChangedByDiv.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTitleDiv() As HtmlGenericControl
            ' Each row is wrapped in its own server div. Setting TitleDiv.Visible to False
            ' therefore drops the whole row, table included, without touching its cells.
            Dim ctrl As New HtmlGenericControl("div")
            Me.TitleDiv = ctrl
            ctrl.ID = "TitleDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlTitleLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            ' Following this pattern, a row has five controls: the Div, the Label, the left cell,
            ' the marker and the right cell. Each has its own field in the inherited class and its
            ' own builder here.
            parser.AddParsedSubObject(Me.__BuildControlTitle1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlTitleImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlTitle2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the UserName row. The text has no space, unlike captions such as "Changed
        ''' By" and "Account Type".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserNameLabel() As Label
            Dim ctrl As New Label()
            Me.UserNameLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserNameLabel"
            ctrl.Text = "UserName"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the UserName row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserName1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.UserName1 = ctrl
            ctrl.ID = "UserName1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the UserName row. It stays compare_same.png unless page code changes
        ''' ImageUrl.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserNameImage() As Image
            Dim ctrl As New Image()
            Me.UserNameImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserNameImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the UserName row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserName2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.UserName2 = ctrl
            ctrl.ID = "UserName2"
            Return ctrl
        End Function

        ''' <summary>
        ''' UserName row, with the same four-cell layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserNameDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' Field assignment works by reference, so page code using Me.UserNameDiv does not
            ' depend on the "UserNameDiv" string. Only lookups by ID or client script aimed at the
            ' rendered id rely on that string.
            Me.UserNameDiv = ctrl
            ctrl.ID = "UserNameDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlUserNameLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlUserName1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlUserNameImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlUserName2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the Description row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionLabel() As Label
            Dim ctrl As New Label()
            Me.DescriptionLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DescriptionLabel"
            ctrl.Text = "Description"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the Description row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Description1 = ctrl
            ctrl.ID = "Description1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the Description row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionImage() As Image
            Dim ctrl As New Image()
            Me.DescriptionImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DescriptionImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the Description row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Description2 = ctrl
            ctrl.ID = "Description2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Description row, with the same four-cell layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.DescriptionDiv = ctrl
            ctrl.ID = "DescriptionDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlDescriptionLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlDescription1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlDescriptionImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlDescription2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The caption is a fixed default text. Any field-specific name for this slot has to be
        ''' assigned at run time, and the same holds for the other nine generic captions.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Label() As Label
            Dim ctrl As New Label()
            Me.GenericField1Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1Label"
            ' The number in the default text matches the number in the control ID. For example,
            ' GenericField1Label shows "Generic Field 1" until other text is assigned.
            ctrl.Text = "Generic Field 1"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left and right cells use the suffixes _1 and _2 after the row number. For row 10, that
        ''' gives GenericField10_1 and GenericField10_2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField1_1 = ctrl
            ctrl.ID = "GenericField1_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Image() As Image
            Dim ctrl As New Image()
            Me.GenericField1Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField1_2 = ctrl
            ctrl.ID = "GenericField1_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' First of ten generic rows. The rows are identical except for the number in every control
        ''' ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' For every generic row N, form1 also holds a text box named GenericFieldNFieldType.
            ' The rows are built inside RadAjaxPanel1, while those boxes are built outside
            ' MainPanel.
            Me.GenericField1Div = ctrl
            ctrl.ID = "GenericField1Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField1Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField1_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField1Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField1_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 2. Its default text is "Generic Field 2".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Label() As Label
            Dim ctrl As New Label()
            Me.GenericField2Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2Label"
            ctrl.Text = "Generic Field 2"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField2_1 = ctrl
            ctrl.ID = "GenericField2_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Image() As Image
            Dim ctrl As New Image()
            Me.GenericField2Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField2_2 = ctrl
            ctrl.ID = "GenericField2_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 2, laid out exactly like row 1 apart from the IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField2Div = ctrl
            ctrl.ID = "GenericField2Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Label() As Label
            Dim ctrl As New Label()
            Me.GenericField3Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3Label"
            ctrl.Text = "Generic Field 3"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField3_1 = ctrl
            ctrl.ID = "GenericField3_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Image() As Image
            Dim ctrl As New Image()
            Me.GenericField3Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField3_2 = ctrl
            ctrl.ID = "GenericField3_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField3Div = ctrl
            ctrl.ID = "GenericField3Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Label() As Label
            Dim ctrl As New Label()
            Me.GenericField4Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4Label"
            ctrl.Text = "Generic Field 4"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField4_1 = ctrl
            ctrl.ID = "GenericField4_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Image() As Image
            Dim ctrl As New Image()
            Me.GenericField4Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField4_2 = ctrl
            ctrl.ID = "GenericField4_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField4Div = ctrl
            ctrl.ID = "GenericField4Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Label() As Label
            Dim ctrl As New Label()
            Me.GenericField5Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5Label"
            ctrl.Text = "Generic Field 5"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField5_1 = ctrl
            ctrl.ID = "GenericField5_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Image() As Image
            Dim ctrl As New Image()
            Me.GenericField5Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField5_2 = ctrl
            ctrl.ID = "GenericField5_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField5Div = ctrl
            ctrl.ID = "GenericField5Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Label() As Label
            Dim ctrl As New Label()
            Me.GenericField6Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6Label"
            ctrl.Text = "Generic Field 6"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField6_1 = ctrl
            ctrl.ID = "GenericField6_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Image() As Image
            Dim ctrl As New Image()
            Me.GenericField6Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField6_2 = ctrl
            ctrl.ID = "GenericField6_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField6Div = ctrl
            ctrl.ID = "GenericField6Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Label() As Label
            Dim ctrl As New Label()
            Me.GenericField7Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7Label"
            ctrl.Text = "Generic Field 7"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField7_1 = ctrl
            ctrl.ID = "GenericField7_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Image() As Image
            Dim ctrl As New Image()
            Me.GenericField7Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField7_2 = ctrl
            ctrl.ID = "GenericField7_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField7Div = ctrl
            ctrl.ID = "GenericField7Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Label() As Label
            Dim ctrl As New Label()
            Me.GenericField8Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8Label"
            ctrl.Text = "Generic Field 8"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField8_1 = ctrl
            ctrl.ID = "GenericField8_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Image() As Image
            Dim ctrl As New Image()
            Me.GenericField8Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField8_2 = ctrl
            ctrl.ID = "GenericField8_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField8Div = ctrl
            ctrl.ID = "GenericField8Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Label() As Label
            Dim ctrl As New Label()
            Me.GenericField9Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9Label"
            ctrl.Text = "Generic Field 9"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField9_1 = ctrl
            ctrl.ID = "GenericField9_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Image() As Image
            Dim ctrl As New Image()
            Me.GenericField9Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField9_2 = ctrl
            ctrl.ID = "GenericField9_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField9Div = ctrl
            ctrl.ID = "GenericField9Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for generic row 10. "Generic Field 10" is the longest default caption among the
        ''' generic rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Label() As Label
            Dim ctrl As New Label()
            Me.GenericField10Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10Label"
            ctrl.Text = "Generic Field 10"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of generic row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10_1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField10_1 = ctrl
            ctrl.ID = "GenericField10_1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for generic row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Image() As Image
            Dim ctrl As New Image()
            Me.GenericField10Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10Image"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of generic row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10_2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField10_2 = ctrl
            ctrl.ID = "GenericField10_2"
            Return ctrl
        End Function

        ''' <summary>
        ''' Last of the ten generic rows. The row after it is AccountType, which uses a different
        ''' layout.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Div() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.GenericField10Div = ctrl
            ctrl.ID = "GenericField10Div"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10Label())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10_1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10Image())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10_2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the account type row. It sits in the fieldColumn cell opened by the same
        ''' literal that starts the standard rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeLabel() As Label
            Dim ctrl As New Label()
            Me.AccountTypeLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountTypeLabel"
            ctrl.Text = "Account Type"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Icon beside the left account type text. It starts as spacer.gif, so it is only a
        ''' placeholder until a real image URL is assigned. AbsMiddle centres it against the text
        ''' line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType1Image() As Image
            Dim ctrl As New Image()
            Me.AccountType1Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType1Image"
            ' ImageAlign is set before ImageUrl here, the reverse of the marker images. Both are
            ' plain property sets, so the order has no effect on the output.
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' No Width or Height is set, so unlike the 1 by 1 spacers elsewhere, this one renders
            ' at the gif's own size.
            ctrl.ImageUrl = "~/images/spacer.gif"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left account type text. It goes in the second cell of the nested table, after the icon
        ''' cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.AccountType1 = ctrl
            ctrl.ID = "AccountType1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the account type row. It sits in the outer row's spacerColumn cell, outside
        ''' both nested tables.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeImage() As Image
            Dim ctrl As New Image()
            Me.AccountTypeImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountTypeImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right-side counterpart of AccountType1Image, with the same placeholder start.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType2Image() As Image
            Dim ctrl As New Image()
            Me.AccountType2Image = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType2Image"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ctrl.ImageUrl = "~/images/spacer.gif"
            Return ctrl
        End Function

        ''' <summary>
        ''' Right account type text, placed in the right nested table's second cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountType2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.AccountType2 = ctrl
            ctrl.ID = "AccountType2"
            Return ctrl
        End Function

        ''' <summary>
        ''' The account type row differs from the others. Each value cell holds a nested table that
        ''' pairs an icon with the text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.AccountTypeDiv = ctrl
            ctrl.ID = "AccountTypeDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlAccountTypeLabel())
            ' This 274-character chunk must open the value cell and a nested table row. The
            ' literal after AccountType1 closes "</td></tr></table></td>", so it depends on those
            ' tags being open. 7319 + 274 = 7593, where the matching chunk for the right side
            ' starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7319, 274, True))
            parser.AddParsedSubObject(Me.__BuildControlAccountType1Image())
            ' The &nbsp; keeps a gap between the icon and the text. The literal then closes the
            ' icon cell and opens the text cell, so each nested row has two cells: icon, then
            ' text.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">"))
            parser.AddParsedSubObject(Me.__BuildControlAccountType1())
            ' Closes the nested table and the left value cell before the marker cell opens. It has
            ' to stay in step with the chunk at 7319.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            ' The marker renders between the left and right value cells, in the same position as
            ' in the standard four-cell rows.
            parser.AddParsedSubObject(Me.__BuildControlAccountTypeImage())
            ' Same length as the left chunk. 7593 + 274 = 7867, which is the start of
            ' BottomHorizLine's chunk.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7593, 274, True))
            parser.AddParsedSubObject(Me.__BuildControlAccountType2Image())
            ' Same separator as on the left. The two sides keep identical markup so the icon and
            ' text line up across the comparison.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & vbTab & "                            <td style=""vertical-align: top;"">"))
            parser.AddParsedSubObject(Me.__BuildControlAccountType2())
            ' Closes the text cell, the nested row and table, and the value cell. It then adds the
            ' closing tags for the outer row and table, because no further cell follows on this
            ' side.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the URL row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlURLLabel() As Label
            Dim ctrl As New Label()
            Me.URLLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLLabel"
            ctrl.Text = "URL"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the URL row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlURL1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.URL1 = ctrl
            ctrl.ID = "URL1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the URL row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlURLImage() As Image
            Dim ctrl As New Image()
            Me.URLImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URLImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the URL row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlURL2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.URL2 = ctrl
            ctrl.ID = "URL2"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlURLDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' URL row, back to the standard four-cell layout after the account type row.
            Me.URLDiv = ctrl
            ctrl.ID = "URLDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlURLLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlURL1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlURLImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlURL2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Password row caption. The row itself uses the same four-cell layout, with the values in
        ''' Password1 and Password2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordLabel() As Label
            Dim ctrl As New Label()
            Me.PasswordLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordLabel"
            ctrl.Text = "Password"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the Password row. It is a separate control from Password1HID, which
        ''' is built later in form1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Password1 = ctrl
            ctrl.ID = "Password1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the Password row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordImage() As Image
            Dim ctrl As New Image()
            Me.PasswordImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the Password row, paired with Password2HID in the same way as
        ''' Password1 is paired with Password1HID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Password2 = ctrl
            ctrl.ID = "Password2"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' Password row, in the standard four-cell layout.
            Me.PasswordDiv = ctrl
            ctrl.ID = "PasswordDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlPasswordLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlPassword1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlPasswordImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlPassword2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the Expiry Date row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateLabel() As Label
            Dim ctrl As New Label()
            Me.ExpiryDateLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDateLabel"
            ctrl.Text = "Expiry Date"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the Expiry Date row. It is a div like every other value cell, so page
        ''' code has to format any date it places here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDate1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.ExpiryDate1 = ctrl
            ctrl.ID = "ExpiryDate1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the Expiry Date row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateImage() As Image
            Dim ctrl As New Image()
            Me.ExpiryDateImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDateImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the Expiry Date row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDate2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.ExpiryDate2 = ctrl
            ctrl.ID = "ExpiryDate2"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' Expiry Date row, in the standard four-cell layout.
            Me.ExpiryDateDiv = ctrl
            ctrl.ID = "ExpiryDateDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlExpiryDateLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlExpiryDate1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlExpiryDateImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlExpiryDate2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption for the Notes row, the last comparison row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesLabel() As Label
            Dim ctrl As New Label()
            Me.NotesLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotesLabel"
            ctrl.Text = "Notes"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: 700;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Left value cell of the Notes row. With vertical-align: top on its cell, a long value
        ''' grows downward while the caption stays on the first line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotes1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Notes1 = ctrl
            ctrl.ID = "Notes1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Marker for the Notes row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesImage() As Image
            Dim ctrl As New Image()
            Me.NotesImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotesImage"
            ctrl.ImageUrl = "~/images/compare_same.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        ''' <summary>
        ''' Right value cell of the Notes row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNotes2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Notes2 = ctrl
            ctrl.ID = "Notes2"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNotesDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ' Notes row. After it come only the bottom divider and bottomPositionDiv.
            Me.NotesDiv = ctrl
            ctrl.ID = "NotesDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing =""0"" style=""border: 0px;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""fieldColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlNotesLabel())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlNotes1())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""spacerColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlNotesImage())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        <td style=""vertical-align: top;"" class=""recordColumn"">"))
            parser.AddParsedSubObject(Me.__BuildControlNotes2())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' 1 by 1 pixel spacer floated left inside the bottom divider.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/spacer.gif"
            ctrl.ImageAlign = ImageAlign.TextTop
            ctrl.Width = New Unit(1, UnitType.Pixel)
            ctrl.Height = New Unit(1, UnitType.Pixel)
            ' float: left takes the spacer out of the normal line flow inside the div that the
            ' 300-character chunk opens.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Bottom divider, 1px high with 10px of left padding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlBottomHorizLine() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.BottomHorizLine = ctrl
            ctrl.ID = "BottomHorizLine"
            ' The 1px height matches the 1px top border of the rule that follows, and the 10px
            ' left padding indents the floats inside.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 1px; padding-left: 10px;")
            Dim parser As IParserAccessor = ctrl
            ' 7867 + 300 = 8167, which is where MainPanel's title chunk begins. The literal after
            ' Image1 starts with "</div>", so this chunk must leave a div open around the spacer.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7867, 300, True))
            parser.AddParsedSubObject(Me.__BuildControlImage1())
            ' A 299px rule on the right. With 6px and 3px of padding it takes 299 + 6 + 3 = 308px
            ' of width.
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left; width: 299px; height: 1px; border-top: 1px solid #e5e5e5; padding-left: 6px; padding-right: 3px;""></div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' A 1 by 1 pixel div at the end of the content. position: relative makes it the anchor for
        ''' any absolutely positioned child placed in it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbottomPositionDiv() As HtmlGenericControl
            ' The last element inside the wrapper div, after the bottom divider.
            Dim ctrl As New HtmlGenericControl("div")
            Me.bottomPositionDiv = ctrl
            ctrl.ID = "bottomPositionDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 1px; width: 1px; position: relative;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Inner ajax panel that holds every comparison row. It sits inside MainPanel, so an update
        ''' of MainPanel re-renders it as well.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            ' The 30px top padding separates the first row from the title area that MainPanel
            ' renders above this panel.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 30px;")
            Dim parser As IParserAccessor = ctrl
            ' overflow: hidden clips content wider or taller than the wrapper instead of adding
            ' scrollbars.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""width: 100%; height: 100%; text-align: left; overflow: hidden;"">" & vbCrLf & vbCrLf & "            "))
            ' HeaderDiv comes first, so the two dates sit above the value columns of every row.
            parser.AddParsedSubObject(Me.__BuildControlHeaderDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            ' The top divider separates the date header from the first comparison row.
            parser.AddParsedSubObject(Me.__BuildControlTopHorizLine())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            ' Rows render in the order of these calls, so moving a call moves that row on screen.
            parser.AddParsedSubObject(Me.__BuildControlChangedByDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            ' Following the pattern, adding a row means a new Div builder with its four cell
            ' builders, a call at the chosen position in this list, and a whitespace literal
            ' around it.
            parser.AddParsedSubObject(Me.__BuildControlTitleDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         " & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlUserNameDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlDescriptionDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            ' The ten generic rows come after Description and before AccountType, in numeric order
            ' from 1 to 10.
            parser.AddParsedSubObject(Me.__BuildControlGenericField1Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "           "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "             "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            ' AccountType is the only row here that reads resource chunks, using the 274-character
            ' slices at 7319 and 7593.
            parser.AddParsedSubObject(Me.__BuildControlAccountTypeDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlURLDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlPasswordDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlExpiryDateDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlNotesDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              " & vbCrLf & "            "))
            ' The bottom divider follows the Notes row and closes the list of rows.
            parser.AddParsedSubObject(Me.__BuildControlBottomHorizLine())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            "))
            parser.AddParsedSubObject(Me.__BuildControlbottomPositionDiv())
            ' Closes the wrapper div opened by the first literal of this panel. These two literals
            ' must stay paired.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             " & vbCrLf & "        </div>" & vbCrLf & "       "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Footer buttons. CausesValidation is off on all four, so a click posts back even if a
        ''' validator on the page would fail.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPreviousButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.PreviousButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PreviousButton"
            ' stLink2 is the class shared by all four footer buttons, so restyling it changes them
            ' together.
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Previous"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Second footer button. Like the others, it posts back from inside MainPanel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNextButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.NextButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NextButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Next"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Third footer button. It is the only one created hidden.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUnmaskButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.UnmaskButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UnmaskButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Unmark Passwords"
            ctrl.CausesValidation = False
            ' Not rendered at all while Visible is False. It appears only after server code turns
            ' it on.
            ctrl.Visible = False
            ' A control with Visible set to False renders nothing, so the browser receives no link
            ' to click until page code sets Visible to True.
            Return ctrl
        End Function

        ''' <summary>
        ''' Last footer button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.CloseButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloseButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Close"
            ctrl.CausesValidation = False
            ' The 70px right margin keeps Close away from the right edge of the footer.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 70px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Outer ajax panel wrapping the title, the rows and the footer buttons. Its postbacks
        ''' update this area in place instead of reloading the page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ' 100% width makes the panel stretch across its container.
            ctrl.Width = New Unit(100, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            Dim parser As IParserAccessor = ctrl
            ' Opens three divs: innerPageContainer, paddingContainer and the title div. The
            ' literal after RadAjaxPanel1 closes only two, so for the markup to balance, the
            ' 431-character chunk must close the title div.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            parser.AddParsedSubObject(Me.__BuildControlImage2())
            ' 8167 + 431 = 8598, the offset of the chunk that opens the form body around
            ' MainPanel.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8167, 431, True))
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxPanel1())
            ' Closes paddingContainer and then innerPageContainer, then opens the popupFooter div
            ' that holds the buttons. The literal at the end of this panel closes popupFooter.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "    <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        "))
            ' The buttons render in call order: Previous, Next, the hidden unmask button, then
            ' Close.
            parser.AddParsedSubObject(Me.__BuildControlPreviousButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlNextButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlUnmaskButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlCloseButton())
            ' Closes popupFooter, the last element inside MainPanel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' An invisible TextBox is not rendered, so its Text travels only in view state and is
        ''' never posted as a form value. It starts at "1" on every request unless a value saved in
        ''' view state replaces it. The other nine field-type boxes behave the same way.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField1FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 2.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField2FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField3FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 4.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField4FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 5.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField5FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 6.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField6FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField7FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 8.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField8FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField9FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Box for generic row 10.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10FieldType() As TextBox
            Dim ctrl As New TextBox()
            Me.GenericField10FieldType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10FieldType"
            ctrl.Visible = False
            ctrl.Text = "1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Left history record id, empty at first. Like the field-type boxes it is invisible, so no
        ''' input element is rendered for it and its value survives postbacks only through view
        ''' state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLeftPasswordHistoryID() As TextBox
            Dim ctrl As New TextBox()
            Me.LeftPasswordHistoryID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LeftPasswordHistoryID"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Right history record id, held the same way as LeftPasswordHistoryID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRightPasswordHistoryID() As TextBox
            Dim ctrl As New TextBox()
            Me.RightPasswordHistoryID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RightPasswordHistoryID"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Rendered with display: none, so this div is in the markup but not shown. This differs
        ''' from the invisible TextBoxes above, which are not rendered at all.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword1HID() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Password1HID = ctrl
            ctrl.ID = "Password1HID"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden the same way as Password1HID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword2HID() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.Password2HID = ctrl
            ctrl.ID = "Password2HID"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' The single server form. ASP.NET allows only one per page, so every control that posts
        ''' back must live in it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ' The ID renders as the form's id attribute. An HtmlForm posts back to the page
            ' itself, so every button postback returns to this page.
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ' Order here matters: script manager first, then the ajax manager, then MainPanel.
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' Placed after the script manager, as the ajax manager requires.
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            ' 8598 + 259 = 8857, the end of the last chunk this page reads. The literal after
            ' MainPanel closes "</div></td></tr></table>", so this chunk must open that table and
            ' div.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8598, 259, True))
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            ' Everything from here on sits outside MainPanel, so ajax updates of MainPanel do not
            ' re-render these controls.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    " & vbCrLf & "    <!-- We use a hidden field to track the PasswordHistoryID record value so we can cycle through the records -->" & vbCrLf & "        "))
            ' The HTML comment in the previous literal is sent to the browser as part of the page.
            ' The ten field-type boxes follow in row order, from 1 to 10.
            parser.AddParsedSubObject(Me.__BuildControlGenericField1FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField2FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField3FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField4FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField5FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField6FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField7FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField8FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField9FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlGenericField10FieldType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The two history-id boxes come after the field-type boxes. Because they are
            ' invisible, they add nothing to the markup, so only the whitespace literals around
            ' them render.
            parser.AddParsedSubObject(Me.__BuildControlLeftPasswordHistoryID())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlRightPasswordHistoryID())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            ' The last children of the form. Unlike the text boxes before them, these two divs do
            ' render, as hidden elements.
            parser.AddParsedSubObject(Me.__BuildControlPassword1HID())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.__BuildControlPassword2HID())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the whole page in render order: doctype, html element, head, then the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewhistory_aspx)
            ' Set before any control is added, so the whole page's view state is always encrypted.
            ' This includes the history ids and field types kept there, not only what a control
            ' asks to encrypt.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before the children are built, so any culture-sensitive values
            ' created during the build use the request's culture.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            ' Output begins with two line breaks and then the HTML5 doctype, which puts browsers
            ' in standards mode for the layout above.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            ' The head is built and added before the body opens, so all four head parts render
            ' ahead of the form.
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            ' The single form is the only server control directly inside body. Everything that
            ' posts back lives under it.
            parser.AddParsedSubObject(Me.__BuildControlform1())
            ' Closes body and html. Nothing follows the form in the body.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
        End Sub

        ''' <summary>
        ''' Runs once per request, before the Init stage.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base framework setup runs first, before this page sets its resource pointer and
            ' builds its tree.
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree. The resource-based literals read through this
            ' pointer at offsets from 0 up to 8857.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' Every control is created again on each request. Nothing in the control tree is
            ' shared between requests, only the Shared resource block and the dependency list.
            Me.__BuildControlTree(Me)
            ' Registers the two file dependencies captured in the constructor.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for this request. Form, query string and cookie values
            ' are checked when first read, and markup-like input throws
            ' HttpRequestValidationException instead of reaching the page.
            Me.Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a fixed number for this page type rather than computing one on each request.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 569507417
        End Function

        ''' <summary>
        ''' Adds nothing beyond the base call. The whole page lifecycle, including
        ''' FrameworkInitialize above, runs inside MyBase.ProcessRequest.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
