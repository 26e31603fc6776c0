' Builds the server control tree for a three-step page that imports passwords from an uploaded CSV
' file. The page has a head with styles and a script block, then a form with a script manager, a
' tab strip linked to a three-view multipage, a status row, upload result repeaters and a block of
' invisible checkboxes and text boxes. FrameworkInitialize drives the whole build: it points the
' page at the shared string resource, then calls __BuildControlTree, which calls one builder per
' control in document order. Shared fields cache that resource and the dependency list across
' instances. Grid and repeater cells fill themselves in DataBinding handlers when rows bind.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Derives from passwords_shared_importcsv. Each builder stores its control in a field that is
    ''' not declared here, such as litHead, RadGrid1 or the hidden checkboxes, so those fields
    ''' belong to the base type. Code there therefore works on the same instances that get rendered.
    ''' </summary>
    Public Class passwords_shared_importcsv_aspx
        Inherits Global.passwords_shared_importcsv

        ''' <summary>
        ''' Starts False, so the first constructor to run fills the two shared fields below. While
        ''' it is True, later instances skip reading the resource and wrapping the dependencies, and
        ''' reuse the cached values.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource, read in the constructor and shared by all instances.
        ''' FrameworkInitialize passes it to SetStringResourcePointer so that the offset and length
        ''' slices read by the builders come from it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the markup file and its code file. Every instance shares it, and
        ''' FrameworkInitialize attaches it to each request.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Sets the app-relative path on every instance. The string resource and dependency list
        ''' are loaded only while __initialized is False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/importcsv.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' dependencies(1) declares indexes 0 and 1, which gives exactly two slots: one for
                ' the .aspx file and one for its .aspx.vb file.
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/importcsv.aspx"
                dependencies(1) = "~/passwords/shared/importcsv.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                ' Set last, after both shared fields hold values, so the cached resource and
                ' dependency list are in place before the flag turns True.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of page event methods by name. Handlers such
        ''' as a load handler take effect only if they are attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Dim result As Boolean = False
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Builds the stylesheet link. The href keeps its ~ prefix, which HtmlLink resolves to a
        ''' client URL when it renders.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type are set as raw attributes through IAttributeAccessor because HtmlLink
            ' exposes no properties for them. They render verbatim on the tag.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds an empty title element for the head. It carries no text of its own when the tree
        ''' is built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' Stored in the inherited litHead field so server code can set its Text. Whatever it holds
        ''' renders between the title and the script code block.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a code block whose output comes from __Render__control4, so the skin image URL is
        ''' computed at render time, not at build time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            ' Once a render delegate is set, rendering the control's children calls
            ' __Render__control4 with this control as the container. The method writes the output
            ' directly, so nothing here depends on child controls.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control4))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes two contiguous slices of the page's UTF-8 resource with a skin URL between them.
        ''' The first slice starts at offset 0 with length 349. The second starts at 349 with length
        ''' 440 and so ends at 789, which is where the head's resource literal later picks up.
        ''' </summary>
        Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            ' Asks the skin registrar for the URL of the Metro radActionsSprite.png resource
            ' registered under the RadGrid type. The browser receives a web resource URL rather
            ' than a path to a file on disk.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        ''' <summary>
        ''' Builds the head and appends its children in render order: stylesheet link, title,
        ''' litHead, the script code block, then a resource literal. AddParsedSubObject appends to
        ''' the end of the collection, so reordering these calls reorders the tags in the output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            ' Children go in through IParserAccessor, the same entry point markup parsing uses.
            ' Each call appends one child to the head's Controls collection.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            codeBlock = __BuildControl__control4()
            parser.AddParsedSubObject(codeBlock)
            ' Offset 789 continues exactly where the second slice in __Render__control4 stopped
            ' (349 + 440 = 789). The literal covers 1137 bytes, up to offset 1926.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 1137, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the script manager, which is placed first inside the form, ahead of every Rad
        ''' control that follows it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is measured in seconds, so 3600 lets an asynchronous postback
            ' run for up to one hour before the client stops waiting.
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the icon shown in front of the "Import Passwords" heading text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ' ApplyStyleSheetSkin(Me) applies any stylesheet-theme skin before the property
            ' assignments that follow. Explicit values such as ImageUrl therefore override the
            ' skin's values. Every builder that calls it follows the same order.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-import-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds RadCodeBlock1, whose content is written by __RenderRadCodeBlock1. The session
        ''' lookup therefore happens on each render, not when the tree is built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes the introduction text, with the session's PasswordList value inside quotes and
        ''' bold tags. The value is read on every render, so a change made earlier in the same
        ''' request shows up.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "            To import multiple passwords into the Password List <strong>'")
            ' The value is HTML-encoded before it is written. For example, a list named R&D
            ' renders as R&amp;D, and <x> renders as &lt;x&gt;.
            __w.Write(HttpUtility.HtmlEncode(Session("PasswordList")))
            __w.Write("'</strong>, please follow the instructions in the 3 Tabs below. <br /><br />" & vbCrLf & "            In 'Step 3 - Import Data', you can test the import prior to actually importing to see if any data cleansing is required." & vbCrLf & "            <br /><br /><br />" & vbCrLf & "        ")
        End Sub

        ''' <summary>
        ''' Builds the first tab. Each tab builder applies the skin and then sets only the caption.
        ''' The tab's position in the collection decides which page view it selects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Step 1 - Generate CSV Template"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Step 2 - Populate Template with Data"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Step 3 - Import Data"
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the three tabs in order. Because the strip points at RadMultiPage1, tab index 0, 1
        ''' or 2 selects page view 0, 1 or 2. Reordering the tabs here without reordering the page
        ''' views would pair captions with the wrong content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tab1 As Telerik.Web.UI.RadTab = __BuildControl__control6()
            __ctrl.Add(tab1)
            Dim tab2 As Telerik.Web.UI.RadTab = __BuildControl__control7()
            __ctrl.Add(tab2)
            Dim tab3 As Telerik.Web.UI.RadTab = __BuildControl__control8()
            __ctrl.Add(tab3)
        End Sub

        ''' <summary>
        ''' Builds the tab strip. It is linked to the multipage through the ID string in
        ''' MultiPageID, not by reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ctrl.Width = New Unit(877.0R, UnitType.Pixel)
            ctrl.SelectedIndex = 0
            ' Must equal the ID given in __BuildControlRadMultiPage1. Renaming either ID breaks
            ' the link between tabs and page views. SelectedIndex 0 on both controls shows step 1
            ' on first load.
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ' CausesValidation False means switching tabs does not run any page validators.
            ctrl.CausesValidation = False
            __BuildControl__control5(ctrl.Tabs)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the step 1 link. It shares the stLink2 class with the other action links, but
        ''' unlike the test, import and cancel links it leaves CausesValidation at its default of
        ''' True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenerateButton() As LinkButton
            Dim ctrl As New LinkButton()
            GenerateButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenerateButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Generate CSV Template"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the step 1 page view: a resource slice, the generate link, then a literal that
        ''' closes a div.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStep1PageView() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Step1PageView = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Step1PageView"
            Dim button As LinkButton
            Dim parser As IParserAccessor = ctrl
            ' Offset 1926 follows the head literal (789 + 1137 = 1926). The length of 769 ends
            ' this slice at 2695, which is where the UrlInfo slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1926, 769, True))
            button = __BuildControlGenerateButton()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                 </div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = ImageAlign.AbsBottom
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the UrlInfo div. Because it starts with Visible False, neither the div nor its
        ''' info icon nor its resource text renders until server code sets Visible to True. That
        ''' toggle works because the div is a server control stored in the UrlInfo field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUrlInfo() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            UrlInfo = ctrl
            ctrl.ID = "UrlInfo"
            ' Visible False leaves the element out of the HTML entirely; it is not merely hidden
            ' with CSS.
            ctrl.Visible = False
            Dim infoImage As Image
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            infoImage = __BuildControlImage1()
            parser.AddParsedSubObject(infoImage)
            ' Offset 2695 continues from step 1's slice (1926 + 769). Its length of 310 ends at
            ' 3005, where the account-type slice starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2695, 310, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Column Name cell literal: two static strings around one bound slot, rendered
        ''' as static 0, bound 0, static 1. Slot 0 is filled by __DataBind__control13 each time a
        ''' grid row binds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                     ")
            ctrl.SetStaticString(1, vbCrLf & vbTab & vbTab & vbTab & "                        ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control13
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs during DataBinding for each grid row. It reads ColumnName through Me.Eval, which
        ''' evaluates against the page's current data-binding item.
        ''' </summary>
        Public Sub __DataBind__control13(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The value is turned to text, then HTML-encoded. A column name of <Notes> renders as
            ' &lt;Notes&gt;. Convert.ToString of the resulting string returns it unchanged.
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("ColumnName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control13()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds the Column Name template column. DataField, UniqueName and SortExpression all use
        ''' ColumnName, so sorting and lookups by unique name target the field this template
        ''' displays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Telerik.Web.UI.GridTemplateColumn()
            ' The template builder receives Nothing as its extract method, so no values are read
            ' back out of the cells on postback. The column only displays data.
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control12), Nothing)
            ctrl.UniqueName = "ColumnName"
            ctrl.DataField = "ColumnName"
            ctrl.SortExpression = "ColumnName"
            ctrl.HeaderText = "Column Name"
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Field Type cell literal, which uses the same two-static, one-bound layout as
        ''' the Column Name literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                    ")
            ctrl.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control16
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the Field Type cell from the current data item's FieldType value, HTML-encoded
        ''' after ToString.
        ''' </summary>
        Public Sub __DataBind__control16(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("FieldType").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control16()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds the Field Type column: text-typed, centered, with a 200 px header.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Telerik.Web.UI.GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control15), Nothing)
            ctrl.DataField = "FieldType"
            ctrl.UniqueName = "FieldType"
            ctrl.SortExpression = "FieldType"
            ctrl.HeaderText = "Field Type"
            ctrl.DataType = GetType(String)
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.HeaderStyle.Width = New Unit(200.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                    ")
            ctrl.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control19
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the Size cell from the current data item's Size value, converted with ToString and
        ''' then HTML-encoded.
        ''' </summary>
        Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Size").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control19()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds the Size (Max) column: centered, with an 80 px header. Its data key of the same
        ''' name appears in the table view's key list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Telerik.Web.UI.GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control18), Nothing)
            ctrl.DataField = "Size"
            ctrl.UniqueName = "Size"
            ctrl.SortExpression = "Size"
            ctrl.HeaderText = "Size (Max)"
            ctrl.DataType = GetType(String)
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.HeaderStyle.Width = New Unit(80.0R, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the image that sits in each Required cell. Its URL is chosen at bind time, not at
        ''' build time. The fixed ID RequiredImage repeats on every row; each grid item is its own
        ''' naming container, so the rendered IDs still differ per row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Image
            Dim ctrl As New Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ' A 0 px border and an inline vertical-align: middle keep the icon centered in its row
            ' without a frame.
            ctrl.ID = "RequiredImage"
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control22
            Return ctrl
        End Function

        ''' <summary>
        ''' Evaluates Required on the row's DataItem through DataBinder.Eval, using the grid item as
        ''' the binding container.
        ''' </summary>
        Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As Telerik.Web.UI.GridItem
            Dim target As Image = CType(sender, Image)
            Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' A value that compares equal to the string "True" selects /images/yes.png. Any other
            ' value, such as "False", selects /images/no.png. The result is passed through
            ' Convert.ToString before it is assigned to ImageUrl.
            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "Required") = "True", "/images/yes.png", "/images/no.png"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the Required cell template: whitespace, the per-row image, then whitespace again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Control)
            Dim requiredImage As Image
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            requiredImage = __BuildControl__control22()
            parser.AddParsedSubObject(requiredImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        End Sub

        ''' <summary>
        ''' Builds the Required column: centered, with an 85 px header. Like the other three
        ''' columns, its template cannot read values back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.GridTemplateColumn
            Dim ctrl As New Telerik.Web.UI.GridTemplateColumn()
            ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control21), Nothing)
            ctrl.DataField = "Required"
            ctrl.UniqueName = "Required"
            ctrl.SortExpression = "Required"
            ctrl.HeaderText = "Required"
            ctrl.DataType = GetType(String)
            ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            ctrl.HeaderStyle.Width = New Unit(85.0R, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the four columns in display order. Because AutoGenerateColumns is False on the
        ''' grid, these are the only columns. Fixed header widths total 200 + 80 + 85 = 365 px of
        ''' the 600 px grid, which leaves about 235 px for Column Name, which has no width of its
        ''' own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim columnNameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control11()
            __ctrl.Add(columnNameColumn)
            Dim fieldTypeColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control14()
            __ctrl.Add(fieldTypeColumn)
            Dim sizeColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control17()
            __ctrl.Add(sizeColumn)
            Dim requiredColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control20()
            __ctrl.Add(requiredColumn)
        End Sub

        ''' <summary>
        ''' Configures the master table view. The data key is the triple ColumnName, Size and
        ''' Required: server code reads it through DataKeyNames, and client script reads it through
        ''' ClientDataKeyNames.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            Dim keyNames(2) As String
            keyNames(0) = "ColumnName"
            keyNames(1) = "Size"
            keyNames(2) = "Required"
            __ctrl.DataKeyNames = keyNames
            ' ReDim without Preserve allocates a new three-element array. ClientDataKeyNames
            ' therefore gets its own array instead of sharing the one just given to DataKeyNames.
            ReDim keyNames(2)
            keyNames(0) = "ColumnName"
            keyNames(1) = "Size"
            keyNames(2) = "Required"
            __ctrl.ClientDataKeyNames = keyNames
            __ctrl.AllowFilteringByColumn = False
            ' The table view sets its own pager mode, NextPrev, separately from the Advanced mode
            ' set on the grid in __BuildControlRadGrid1.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
            __BuildControl__control10(__ctrl.Columns)
        End Sub

        ''' <summary>
        ''' Group comparisons ignore case, so values that differ only in letter case fall into the
        ''' same group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        ''' <summary>
        ''' Column widths can be dragged or resized to fit their content. Rows cannot be resized,
        ''' the grid's own width stays fixed while columns change, and widths update only when the
        ''' drag ends, not in real time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        ''' <summary>
        ''' Client settings: row hover highlighting is on, while column reordering and row selection
        ''' are off. Selection and resizing are configured by the two helper builders called below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = False
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control25(__ctrl.Selecting)
            __BuildControl__control26(__ctrl.Resizing)
        End Sub

        ''' <summary>
        ''' The filter menu collapses with OutQuint easing over a duration of 200.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        ''' <summary>
        ''' Gives the filter menu the same Metro skin as the grid and lets themes apply to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control28(__ctrl.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Builds the step 2 grid. Sorting and paging are on, and PageSize 20 splits 45 rows into
        ''' pages of 20, 20 and 5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim ctrl As New Telerik.Web.UI.RadGrid()
            RadGrid1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadGrid1"
            ctrl.AllowPaging = True
            ctrl.AllowSorting = True
            ctrl.Skin = "Metro"
            ctrl.AutoGenerateColumns = False
            ' AllowColumnResize goes into the Attributes collection, so it renders as a plain
            ' attribute on the grid's outer element. Column resizing itself is configured in
            ' __BuildControl__control26.
            CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ctrl.ShowStatusBar = True
            ' EnableLinqExpressions False means the grid does not build LINQ expressions for its
            ' data operations.
            ctrl.EnableLinqExpressions = False
            ctrl.PageSize = 20
            ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            ctrl.Width = New Unit(600.0R, UnitType.Pixel)
            ' The helper builders run after the grid's own properties are set. Each one receives
            ' one sub-object: the table view, grouping settings, client settings or filter menu.
            __BuildControl__control9(ctrl.MasterTableView)
            __BuildControl__control23(ctrl.GroupingSettings)
            __BuildControl__control24(ctrl.ClientSettings)
            __BuildControl__control27(ctrl.FilterMenu)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the italic placeholder entry. Its text matches the combo's EmptyMessage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "- Available Account Types -"
            ctrl.Font.Italic = True
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim item As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control30()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the account type picker. AllowCustomText False limits the value to listed items.
        ''' AutoPostBack False means choosing an item does not post back. MaxHeight caps the
        ''' drop-down at 220 px, and longer lists scroll.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImageComboBox() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            ImageComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ImageComboBox"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(200.0R, UnitType.Pixel)
            ctrl.AutoPostBack = False
            ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
            ctrl.CausesValidation = False
            ctrl.EmptyMessage = "- Available Account Types -"
            ' Contains filtering matches typed text anywhere in an item name. For example, typing
            ' "ail" matches an item named "Email". MarkFirstMatch False means no match is
            ' auto-highlighted as the user types.
            ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            ctrl.AllowCustomText = False
            ctrl.MarkFirstMatch = False
            __BuildControl__control29(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the account-type container: a resource slice at offset 3005 for 261 bytes, then
        ''' the combo box. It starts with Visible False, so none of it renders until server code
        ''' shows it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            AccountTypeDiv = ctrl
            ctrl.ID = "AccountTypeDiv"
            ctrl.Visible = False
            Dim comboBox As Telerik.Web.UI.RadComboBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3005, 261, True))
            comboBox = __BuildControlImageComboBox()
            parser.AddParsedSubObject(comboBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds step 2: a resource slice, the UrlInfo div, then a one-row table with the grid on
        ''' the left, a 20 px spacer cell and the account-type div on the right.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStep2PageView() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Step2PageView = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Step2PageView"
            Dim urlInfoDiv As HtmlGenericControl
            Dim grid As Telerik.Web.UI.RadGrid
            Dim accountTypeContainer As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            ' Offset 3266 follows the account-type slice (3005 + 261). Its length of 389 ends at
            ' 3655, where step 3's slice starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3266, 389, True))
            urlInfoDiv = __BuildControlUrlInfo()
            parser.AddParsedSubObject(urlInfoDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td valign=""top"">" & vbCrLf & "                            "))
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td valign=""top"" style=""width: 20px;""></td>" & vbCrLf & "                        <td valign=""top"">" & vbCrLf & "                            "))
            accountTypeContainer = __BuildControlAccountTypeDiv()
            parser.AddParsedSubObject(accountTypeContainer)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                        " & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The Yes option submits the value "True".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim ctrl As New ListItem()
            ctrl.Value = "True"
            ctrl.Text = "Yes"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As ListItem
            Dim ctrl As New ListItem()
            ctrl.Value = "False"
            ' No is preselected, so the NotifyUsers list submits "False" unless the user picks
            ' Yes.
            ctrl.Selected = True
            ctrl.Text = "No"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control32()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control33()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds a horizontal radio list with the Yes and No items. With No selected at build
        ''' time, SelectedValue starts as "False".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotifyUsers() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            NotifyUsers = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "NotifyUsers"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control31(ctrl.Items)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the step 3 upload box. ControlObjectsVisibility None hides the extra add, remove
        ''' and clear controls and leaves the file input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadUpload1() As Telerik.Web.UI.RadUpload
            Dim ctrl As New Telerik.Web.UI.RadUpload()
            RadUpload1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadUpload1"
            ctrl.ControlObjectsVisibility = Telerik.Web.UI.ControlObjectsVisibility.None
            ctrl.OverwriteExistingFiles = True
            ctrl.Skin = "Metro"
            ' Uploaded files are saved under ~/upload. With OverwriteExistingFiles True, a new
            ' file replaces an earlier one of the same name.
            ctrl.TargetFolder = "~/upload"
            Dim extensions(0) As String
            extensions(0) = ".csv"
            ' The one-element array makes .csv the sole allowed extension. For example, data.csv
            ' passes the check, while data.txt is treated as an invalid file.
            ctrl.AllowedFileExtensions = extensions
            ctrl.Width = New Unit(150.0R, UnitType.Pixel)
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Test Import link. CausesValidation False means validators do not block its
        ''' postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTestImportButton() As LinkButton
            Dim ctrl As New LinkButton()
            TestImportButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TestImportButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Test Import"
            ctrl.CausesValidation = False
            ' The OnClientClicked value testImport goes through IAttributeAccessor, so it is
            ' written out as an ordinary HTML attribute on the link.
            CType(ctrl, IAttributeAccessor).SetAttribute("OnClientClicked", "testImport")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Import Passwords link. It uses the same pattern as the test link, with
        ''' startImport as the attribute value and no validation on click.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImportPasswordsButton() As LinkButton
            Dim ctrl As New LinkButton()
            ImportPasswordsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ImportPasswordsButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Import Passwords"
            ctrl.CausesValidation = False
            CType(ctrl, IAttributeAccessor).SetAttribute("OnClientClicked", "startImport")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds step 3: a resource slice, the notify choice, then a 650 px table with the upload
        ''' in a 220 px cell and the test and import links side by side.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStep3PageView() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            Step3PageView = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Step3PageView"
            Dim notifyList As RadioButtonList
            Dim upload As Telerik.Web.UI.RadUpload
            Dim testButton As LinkButton, importButton As LinkButton
            Dim parser As IParserAccessor = ctrl
            ' Offset 3655 follows step 2's slice (3266 + 389). Its length of 664 ends at 4319,
            ' where the form's slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3655, 664, True))
            notifyList = __BuildControlNotifyUsers()
            parser.AddParsedSubObject(notifyList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br /><br />" & vbCrLf & "              <table cellpadding=""10"" cellspacing=""0"" width=""650px"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td valign=""top"" width=""220px"">" & vbCrLf & "                        "))
            upload = __BuildControlRadUpload1()
            parser.AddParsedSubObject(upload)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                    </td>" & vbCrLf & "                    <td valign=""top"">" & vbCrLf & "                        "))
            testButton = __BuildControlTestImportButton()
            parser.AddParsedSubObject(testButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            importButton = __BuildControlImportPasswordsButton()
            parser.AddParsedSubObject(importButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "              </table>" & vbCrLf & "                " & vbCrLf & "             </div>" & vbCrLf & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the multipage, which holds the three page views in the same order as the tabs.
        ''' SelectedIndex 0 shows Step1PageView first, matching the tab strip's initial selection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ctrl.SelectedIndex = 0
            Dim step1 As Telerik.Web.UI.RadPageView, step2 As Telerik.Web.UI.RadPageView, step3 As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(875.0R, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            parser = ctrl
            ' The HTML comments in these literals mark the start and end of each step in the
            ' rendered page. They do not affect which view shows.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <!-- Beginning of Step 1 Tab -->" & vbCrLf & vbCrLf & "            "))
            step1 = __BuildControlStep1PageView()
            parser.AddParsedSubObject(step1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Step 1 Tab -->" & vbCrLf & vbCrLf & vbCrLf & "            <!-- Beginning of Step 2 Tab -->" & vbCrLf & vbCrLf & "            "))
            step2 = __BuildControlStep2PageView()
            parser.AddParsedSubObject(step2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Step 2 Tab -->" & vbCrLf & vbCrLf & vbCrLf & "            <!-- Beginning of Step 3 Tab -->" & vbCrLf & vbCrLf & "            "))
            step3 = __BuildControlStep3PageView()
            parser.AddParsedSubObject(step3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            <!-- End of Step 3 Tab -->" & vbCrLf & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the status label. It starts with the text "Status: " and floats left with a 10 px
        ''' right margin, so the loading image sits beside it on the same line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As New Label()
            StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ctrl.Text = "Status: "
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "float:left; margin-right: 10px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the loading image, which sits in the status cell next to the label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlloadingImage() As Image
            Dim ctrl As New Image()
            loadingImage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "loadingImage"
            ctrl.ImageUrl = "~/images/loading.gif"
            ctrl.CssClass = "loadingImage"
            ctrl.ImageAlign = ImageAlign.AbsMiddle
            ' display: none hides the image in the browser but still renders the tag, so client
            ' script can reveal it. The Visible False setting used elsewhere on this page would
            ' leave the tag out of the HTML entirely.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Cancel link. CausesValidation False means its postback is not blocked by
        ''' validators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            ' The caption comes from a child literal rather than the Text property, so it renders
            ' as the link's inner content.
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template for the uploaded-files repeater: a title div rendered once, above the
        ''' items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control34(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""title"">" & vbCrLf & "                Uploaded files in the target folder:</div>" & vbCrLf & "        "))
        End Sub

        ''' <summary>
        ''' Builds the item template for uploaded files: three static strings around two bound
        ''' slots. A 120-byte file named a.csv renders as whitespace, a.csv, whitespace, "120
        ''' bytes", then a line break.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(3, 2)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "            ")
            ctrl.SetStaticString(1, vbCrLf & "            ")
            ctrl.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "        ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control36
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs per repeater item. It reads FileName and ContentLength from the item's DataItem
        ''' through DataBinder.Eval.
        ''' </summary>
        Public Sub __DataBind__control36(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture))
            ' ContentLength is converted with ToString and suffixed with " bytes". For example,
            ' 2048 becomes "2048 bytes".
            target.SetDataBoundString(1, System.Convert.ToString(DataBinder.Eval(Container.DataItem, "ContentLength").ToString() & " bytes", System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control36()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds the uploaded-files repeater with a title header and one entry per file.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrepeaterResults() As Repeater
            Dim ctrl As New Repeater()
            repeaterResults = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control34))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control35))
            ctrl.ID = "repeaterResults"
            ' Starts hidden, so neither the header nor any item renders until server code sets
            ' Visible to True.
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the green "No invalid files" label. It starts hidden and appears only when server
        ''' code sets Visible to True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllabelNoInvalidResults1() As Label
            Dim ctrl As New Label()
            labelNoInvalidResults1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "labelNoInvalidResults1"
            ctrl.Visible = False
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "color: green;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("No invalid files"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control37(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            Invalid files:<br>" & vbCrLf & "        "))
        End Sub

        ''' <summary>
        ''' Builds the item template for invalid files: four static strings around three bound
        ''' slots. The output is "File:", the name, "File Size:", the size with " bytes",
        ''' "Mime-type:", the content type, then two breaks. For example: x.txt, 5 bytes,
        ''' text/plain.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(4, 3)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "            File:" & vbCrLf & "            ")
            ctrl.SetStaticString(1, vbCrLf & "            <br />" & vbCrLf & "            File Size:" & vbCrLf & "            ")
            ctrl.SetStaticString(2, vbCrLf & "            <br />" & vbCrLf & "            Mime-type:" & vbCrLf & "            ")
            ctrl.SetStaticString(3, vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "        ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control39
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs per invalid-file item. It fills slot 0 with the encoded file name, slot 1 with the
        ''' byte count and slot 2 with the content type.
        ''' </summary>
        Public Sub __DataBind__control39(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "FileName")), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, System.Convert.ToString(DataBinder.Eval(Container.DataItem, "ContentLength").ToString() & " bytes", System.Globalization.CultureInfo.CurrentCulture))
            ' ContentType is taken as ToString of the evaluated value and placed in the third
            ' bound slot.
            target.SetDataBoundString(2, System.Convert.ToString(DataBinder.Eval(Container.DataItem, "ContentType").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control39()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds the invalid-files repeater. It starts hidden with an "Invalid files:" header and
        ''' one block per file.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrepeaterInvalidResults1() As Repeater
            Dim ctrl As New Repeater()
            repeaterInvalidResults1 = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control37))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control38))
            ctrl.ID = "repeaterInvalidResults1"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the UserName_Visible checkbox. It sets no Text, and Visible False keeps it out of
        ''' the HTML, so the browser neither shows nor posts it. Server code can still set and read
        ''' Checked. The 16 checkboxes built after it follow the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserName_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            UserName_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserName_Visible"
            ' All 17 field checkboxes, UserName through Notes, start hidden in the same way.
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescription_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            Description_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Description_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField1_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField2_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField3_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField4_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField5_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField6_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField7_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField8_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField9_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            GenericField10_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountType_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            AccountType_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AccountType_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlURL_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            URL_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "URL_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPassword_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            Password_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDate_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            ExpiryDate_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiryDate_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotes_Visible() As CheckBox
            Dim ctrl As New CheckBox()
            Notes_Visible = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Notes_Visible"
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the GenericField1_Label text box. It is hidden from the rendered page, and server
        ''' code can change its Text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField1_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField1_Label"
            ctrl.Visible = False
            ' The default Text is the control's ID without the "_Label" suffix, so
            ' GenericField1_Label starts as "GenericField1". The other nine label boxes follow the
            ' same rule with their own numbers.
            ctrl.Text = "GenericField1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField2_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField2_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField2"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField3_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField3_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField3"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField4_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField4_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField4"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField5_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField5_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField5"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField6_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField6_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField6"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField7_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField7_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField7"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField8_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField8_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField8"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField9_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField9_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField9"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10_Label() As TextBox
            Dim ctrl As New TextBox()
            GenericField10_Label = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GenericField10_Label"
            ctrl.Visible = False
            ctrl.Text = "GenericField10"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the form and appends its children in render order: script manager, heading icon
        ''' and text, introduction block, tab strip, multipage, status row, the result repeaters and
        ''' label, and finally the hidden fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            ' The script manager is appended before every Rad control that follows it in the form.
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            ' Offset 4319 continues from step 3's slice (3655 + 664). This is the last resource
            ' slice on the page, at 398 bytes.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4319, 398, True))
            Dim importImage As Image = __BuildControlImage2()
            parser.AddParsedSubObject(importImage)
            ' The literal ends the heading with a non-breaking space and "Import Passwords", then
            ' draws a 180 px line div below it.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Import Passwords</div> " & vbCrLf & "    <div class=""line"" style=""width: 180px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & "        "))
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            Dim multiPage As Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            ' Opens the status row: an 817 px cell for the label and loading image, next to a 50
            ' px cell for Cancel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "             <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""padding-top: 10px;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""width: 817px;"">"))
            Dim statusLbl As Label = __BuildControlStatusLabel()
            parser.AddParsedSubObject(statusLbl)
            Dim loadingImg As Image = __BuildControlloadingImage()
            parser.AddParsedSubObject(loadingImg)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td style=""width: 50px;"">" & vbCrLf & "                        "))
            Dim cancelBtn As LinkButton = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancelBtn)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        </div>" & vbCrLf & "</div>" & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "    "))
            ' The results repeater, the no-invalid label and the invalid-files repeater come after
            ' the closing divs, at form level. All three start hidden.
            Dim resultsRepeater As Repeater = __BuildControlrepeaterResults()
            parser.AddParsedSubObject(resultsRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim noInvalidLabel As Label = __BuildControllabelNoInvalidResults1()
            parser.AddParsedSubObject(noInvalidLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim invalidRepeater As Repeater = __BuildControlrepeaterInvalidResults1()
            parser.AddParsedSubObject(invalidRepeater)
            ' Marks the start of the hidden fields: 17 checkboxes, then 10 text boxes, separated
            ' by whitespace literals. Each one is Visible False, so this block adds only
            ' whitespace and the two HTML comments to the page.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
            Dim userNameCheck As CheckBox = __BuildControlUserName_Visible()
            parser.AddParsedSubObject(userNameCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim descriptionCheck As CheckBox = __BuildControlDescription_Visible()
            parser.AddParsedSubObject(descriptionCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic1Check As CheckBox = __BuildControlGenericField1_Visible()
            parser.AddParsedSubObject(generic1Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic2Check As CheckBox = __BuildControlGenericField2_Visible()
            parser.AddParsedSubObject(generic2Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic3Check As CheckBox = __BuildControlGenericField3_Visible()
            parser.AddParsedSubObject(generic3Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic4Check As CheckBox = __BuildControlGenericField4_Visible()
            parser.AddParsedSubObject(generic4Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic5Check As CheckBox = __BuildControlGenericField5_Visible()
            parser.AddParsedSubObject(generic5Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic6Check As CheckBox = __BuildControlGenericField6_Visible()
            parser.AddParsedSubObject(generic6Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic7Check As CheckBox = __BuildControlGenericField7_Visible()
            parser.AddParsedSubObject(generic7Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic8Check As CheckBox = __BuildControlGenericField8_Visible()
            parser.AddParsedSubObject(generic8Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic9Check As CheckBox = __BuildControlGenericField9_Visible()
            parser.AddParsedSubObject(generic9Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic10Check As CheckBox = __BuildControlGenericField10_Visible()
            parser.AddParsedSubObject(generic10Check)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim accountTypeCheck As CheckBox = __BuildControlAccountType_Visible()
            parser.AddParsedSubObject(accountTypeCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim urlCheck As CheckBox = __BuildControlURL_Visible()
            parser.AddParsedSubObject(urlCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim passwordCheck As CheckBox = __BuildControlPassword_Visible()
            parser.AddParsedSubObject(passwordCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim expiryDateCheck As CheckBox = __BuildControlExpiryDate_Visible()
            parser.AddParsedSubObject(expiryDateCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim notesCheck As CheckBox = __BuildControlNotes_Visible()
            parser.AddParsedSubObject(notesCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The text boxes follow the checkboxes in numeric order, GenericField1 through
            ' GenericField10.
            Dim generic1Label As TextBox = __BuildControlGenericField1_Label()
            parser.AddParsedSubObject(generic1Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic2Label As TextBox = __BuildControlGenericField2_Label()
            parser.AddParsedSubObject(generic2Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic3Label As TextBox = __BuildControlGenericField3_Label()
            parser.AddParsedSubObject(generic3Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic4Label As TextBox = __BuildControlGenericField4_Label()
            parser.AddParsedSubObject(generic4Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic5Label As TextBox = __BuildControlGenericField5_Label()
            parser.AddParsedSubObject(generic5Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic6Label As TextBox = __BuildControlGenericField6_Label()
            parser.AddParsedSubObject(generic6Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic7Label As TextBox = __BuildControlGenericField7_Label()
            parser.AddParsedSubObject(generic7Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic8Label As TextBox = __BuildControlGenericField8_Label()
            parser.AddParsedSubObject(generic8Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic9Label As TextBox = __BuildControlGenericField9_Label()
            parser.AddParsedSubObject(generic9Label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim generic10Label As TextBox = __BuildControlGenericField10_Label()
            parser.AddParsedSubObject(generic10Label)
            ' The final literal closes the hidden-fields block with its end comment.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & "    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the whole document under the page: doctype and html tag, head, body with the
        ''' form, then the closing tags.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_importcsv_aspx)
            ' Always encrypts this page's view state, whether or not any control requests
            ' encryption.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' InitializeCulture runs before the head and form are built, so the culture is in
            ' place before any child control is created.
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

        ''' <summary>
        ''' The order of these steps matters. The base class initializes first. The resource pointer
        ''' must be set before __BuildControlTree, because every resource literal and
        ''' WriteUTF8ResourceString call reads from it. Dependencies and input validation are
        ''' attached afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Points the page at the shared resource starting at offset 0. All slice offsets used
            ' by the builders are measured from there.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Attaches the markup file and code file list cached in __fileDependencies to this
            ' request.
            AddWrappedFileDependencies(__fileDependencies)
            ' ValidateInput makes later reads of Form, QueryString and Cookies check their values
            ' and throw HttpRequestValidationException on content that looks like markup.
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a fixed value, so every instance of this page type reports the same type hash.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Dim hashCode As Integer = 239578489
            Return hashCode
        End Function

        ''' <summary>
        ''' Passes the request straight to the base page's processing, with no extra steps before or
        ''' after.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
