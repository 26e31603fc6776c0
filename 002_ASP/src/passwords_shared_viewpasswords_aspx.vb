Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds the masked-value link button for the Field 5 password column. Each grid row gets
        ''' its own instance, and the button's DataBinding handler fills its attributes and
        ''' visibility from that row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control268() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            ' Every row's button gets this same server ID. The id rendered to the client is what
            ' the click script receives as this.id.
            button.ID = "MaskedGenericField5Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            ' The trailing "return false" cancels the LinkButton's postback. A click therefore
            ' only runs the client toggle, which receives the button's rendered id and its current
            ' inner HTML.
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            ' The literal from __BuildControl__control269 is added as the button's child content,
            ' so it is what this.innerHTML reads on click. It is added before the button is
            ' returned, so it is data-bound together with the button.
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control269()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control268
            Return button
        End Function

        ''' <summary>
        ''' Runs once per row during grid data binding. Eval reads the page's current data item, and
        ''' DataBinder.Eval on container.DataItem reads the same row explicitly. The DirectCast
        ''' throws if the button's binding container is not a Telerik GridItem.
        ''' </summary>
        Public Sub __DataBinding__control268(sender As Object, e As EventArgs)
            Dim button As LinkButton = DirectCast(sender, LinkButton)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(button.BindingContainer, Telerik.Web.UI.GridItem)
            ' Packs seven values joined by "¿" into a custom attribute for client script:
            ' PasswordID, Title, an always-empty slot, the masked value, strength text, UserName
            ' and Description. For example, ID 42 and Title "A&B" give "42¿A&amp;B¿¿…". Only
            ' Title, UserName and Description are HTML-encoded here, so the slot order must match
            ' whatever splits this string.
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField5").ToString()), GetPasswordStrengthText2(Eval("GenericField5").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
            ' HTML-encoding leaves an empty string empty, so this is simply an empty-field test,
            ' and DBNull becomes "" through ToString. IIf yields the strings "false" or "true",
            ' which CBool parses, so the button is hidden when Field 5 is blank.
            button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "false", "true"))
        End Sub

        ''' <summary>
        ''' Markup around a copy-to-clipboard target. With 4 static and 3 bound strings, the literal
        ''' renders static0, bound0, static1, bound1, static2, bound2, static3, so each bound value
        ''' lands in one gap between the fixed markup pieces.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control270() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            ' The clipValue attribute is always rendered empty. The row's data reaches this
            ' element only through its id and commandargument.
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control270
            Return literal
        End Function

        ''' <summary>
        ''' Fills the three gaps of the clipboard markup for the current row. The indices passed to
        ''' SetDataBoundString must match the gaps left between the static strings set above.
        ''' </summary>
        Public Sub __DataBind__control270(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' Gap 0 is the outer div's CSS display value: "none" for an empty Field 5, otherwise
            ' "block". This way the copy target disappears together with the masked button.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
            ' Gap 1 becomes the inner div's id. It is the result of
            ' Passwordstate.Crypto.XOREncryption called with the fixed first argument "9119" and
            ' the field's text.
            literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture))
            ' Gap 2 is the commandargument, made of five "¿"-joined parts: the literal column tag
            ' "GenericField5Password", then encoded Title, encoded Description, PasswordID and
            ' encoded UserName. This order differs from the hiddenValues layout on the button.
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField5Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Item template body for the Field 5 password column, called once per grid cell with that
        ''' cell as __ctrl. Children are added in render order: whitespace, the masked button, then
        ''' the clipboard markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control267(__ctrl As Control)
            Dim maskedButton As LinkButton
            Dim clipLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            maskedButton = __BuildControl__control268()
            parser.AddParsedSubObject(maskedButton)
            clipLiteral = __BuildControl__control270()
            parser.AddParsedSubObject(clipLiteral)
        End Sub

        ''' <summary>
        ''' One of four columns over GenericField5, told apart by UniqueName. This one shows the
        ''' value masked, with show/hide and copy controls. Per-row content comes from
        ''' __BuildControl__control267 through the bindable template builder, with no extract-values
        ''' method passed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control266() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control267), Nothing)
            column.DataField = "GenericField5"
            column.UniqueName = "GenericField5Password"
            column.SortExpression = "GenericField5"
            column.HeaderText = "Field 5"
            column.DataType = GetType(String)
            ' Typing in the filter box posts back at once, instead of waiting for a filter menu
            ' choice.
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        ''' <summary>
        ''' Opening anchor for the launch link. The three static strings leave two gaps, for the
        ''' MM_openBrWindow argument and the anchor's display value, and the anchor is left open for
        ''' the image added after it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control273() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control273
            Return literal
        End Function

        Public Sub __DataBind__control273(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' The field goes through ScriptUrlArgument before it is placed inside single quotes in
            ' a javascript: href. Any change to that helper affects how this script string is
            ' quoted.
            literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField5")), System.Globalization.CultureInfo.CurrentCulture))
            ' Uses the same empty-value test as the other columns: a blank Field 5 renders the
            ' anchor with display: none.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Globe icon placed inside the anchor. Its tooltip is set per row to the field value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control274() As Image
            Dim launchImage As New Image()
            launchImage.TemplateControl = Me
            launchImage.ApplyStyleSheetSkin(Me)
            launchImage.ID = "LaunchURLImageGen5"
            launchImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
            launchImage.ImageUrl = "/images/black-internet-16.png"
            CType(launchImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler launchImage.DataBinding, AddressOf __DataBinding__control274
            Return launchImage
        End Function

        Public Sub __DataBinding__control274(sender As Object, e As EventArgs)
            Dim launchImage As Image = DirectCast(sender, Image)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(launchImage.BindingContainer, Telerik.Web.UI.GridItem)
            ' The title is the field's plain ToString text, so hovering the icon shows the stored
            ' value.
            CType(launchImage, IAttributeAccessor).SetAttribute("title", Convert.ToString(DataBinder.Eval(container.DataItem, "GenericField5").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Spacer image that takes the link's place when Field 5 is empty. Its title is empty and
        ''' is never set during binding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control275() As Image
            Dim fillerImage As New Image()
            fillerImage.TemplateControl = Me
            fillerImage.ApplyStyleSheetSkin(Me)
            fillerImage.ID = "URLFillerGen5"
            fillerImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
            fillerImage.ImageUrl = "~/images/spacer.gif"
            CType(fillerImage, IAttributeAccessor).SetAttribute("title", "")
            AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control275
            Return fillerImage
        End Function

        Public Sub __DataBinding__control275(sender As Object, e As EventArgs)
            Dim fillerImage As Image = DirectCast(sender, Image)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(fillerImage.BindingContainer, Telerik.Web.UI.GridItem)
            ' Visibility is the inverse of the anchor's: "True" when the field is blank. Each row
            ' therefore shows either the launch icon or the spacer.
            fillerImage.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString()) = "", "True", "False"))
        End Sub

        ''' <summary>
        ''' The order matters: the opening anchor literal, then the icon, then a literal holding the
        ''' closing &lt;/a&gt;, so the icon sits inside the link. The spacer is added after the
        ''' anchor closes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control272(__ctrl As Control)
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control273()
            Dim launchImage, fillerImage As Image
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(linkLiteral)
            launchImage = __BuildControl__control274()
            parser.AddParsedSubObject(launchImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            fillerImage = __BuildControl__control275()
            parser.AddParsedSubObject(fillerImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        ''' <summary>
        ''' Icon-only variant of the Field 5 column, with header and cells centred. It sorts and
        ''' filters on the same GenericField5 field as the other variants.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control271() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control272), Nothing)
            column.DataField = "GenericField5"
            column.UniqueName = "GenericField5URL1"
            column.SortExpression = "GenericField5"
            column.HeaderText = "Field 5"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        ''' <summary>
        ''' Text-link variant. The anchor opens through MM_openBrWindow and wraps the field text,
        ''' and it is closed by the third static string.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control278() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control278
            Return literal
        End Function

        Public Sub __DataBind__control278(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField5")), System.Globalization.CultureInfo.CurrentCulture))
            ' The link text is the HTML-encoded value, or &nbsp; when the value's text is empty,
            ' which keeps the anchor and the cell non-empty. For example, "a<b" renders as a&lt;b.
            literal.SetDataBoundString(1, Convert.ToString(IIf(CObj(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString())) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField5").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField5"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template body holding only the text-link literal, so each cell is a single bound anchor.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control277(__ctrl As Control)
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control278()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(linkLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control276() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control277), Nothing)
            column.DataField = "GenericField5"
            column.UniqueName = "GenericField5URL2"
            column.SortExpression = "GenericField5"
            column.HeaderText = "Field 5"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        ''' <summary>
        ''' Date variant with no template: the grid treats GenericField5 as DateTime and converts
        ''' empty strings to null. It uses 140 px item and header widths and a 110 px filter box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control279() As Telerik.Web.UI.GridDateTimeColumn
            Dim column As New Telerik.Web.UI.GridDateTimeColumn()
            column.DataField = "GenericField5"
            column.UniqueName = "GenericField5Date"
            column.SortExpression = "GenericField5"
            column.HeaderText = "Field 5"
            column.DataType = GetType(DateTime)
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        ''' <summary>
        ''' Plain text cell for Field 6. The two static strings are whitespace around the single
        ''' bound value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control282() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control282
            Return literal
        End Function

        Public Sub __DataBind__control282(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' Field 6 is shown HTML-encoded, or as &nbsp; when blank, so the cell still renders
            ' content.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField6").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField6").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control281(__ctrl As Control)
            Dim textLiteral As DataBoundLiteralControl = __BuildControl__control282()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(textLiteral)
        End Sub

        ''' <summary>
        ''' Field 6 shown as a plain text column, sorted and filtered on GenericField6 with an
        ''' immediate filter postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control280() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control281), Nothing)
            column.DataField = "GenericField6"
            column.UniqueName = "GenericField6"
            column.SortExpression = "GenericField6"
            column.HeaderText = "Field 6"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        ''' <summary>
        ''' No static strings are set, so this literal renders only its bound value, the masked
        ''' Field 6. That value becomes the link button's text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control286() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control286
            Return literal
        End Function

        Public Sub __DataBind__control286(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' MaskPassword receives the field's text, and its output is what this.innerHTML passes
            ' to initiateShowHidePassword on click.
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField6").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Field 6 counterpart of the Field 5 masked button, with the same style, tooltip and
        ''' client handler. Only the ID and the bound field differ.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control285() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField6Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control286()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control285
            Return button
        End Function

        Public Sub __DataBinding__control285(sender As Object, e As EventArgs)
            Dim button As LinkButton = DirectCast(sender, LinkButton)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(button.BindingContainer, Telerik.Web.UI.GridItem)
            ' Same seven-slot "¿" layout as the Field 5 button, with the third slot empty. The
            ' masked value and the strength text are computed from GenericField6.
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField6").ToString()), GetPasswordStrengthText2(Eval("GenericField6").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
            ' Hidden when Field 6 is blank. IIf returns a "false" or "true" string, which CBool
            ' parses.
            button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField6").ToString()) = "", "false", "true"))
        End Sub

        ''' <summary>
        ''' Clipboard markup for Field 6, using the same four-static, three-gap layout as the Field
        ''' 5 copy target.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control287() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control287
            Return literal
        End Function

        Public Sub __DataBind__control287(sender As Object, e As EventArgs)
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            Dim container As Telerik.Web.UI.GridItem = DirectCast(literal.BindingContainer, Telerik.Web.UI.GridItem)
            ' Gap 0 hides the copy target with display: none when Field 6 is empty, matching the
            ' button's visibility.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField6").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
            ' Gap 1, the inner div's id, comes from XOREncryption called with the same fixed first
            ' argument and the Field 6 text.
            literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField6").ToString()), System.Globalization.CultureInfo.CurrentCulture))
            ' The commandargument starts with the tag "GenericField6Password", which matches this
            ' column's UniqueName. The remaining parts follow the same order as in the Field 5
            ' version.
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField6Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template body for the Field 6 password column. Children are added in render order:
        ''' whitespace, the masked button, then the clipboard markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control284(__ctrl As Control)
            Dim maskedButton As LinkButton
            Dim clipLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            maskedButton = __BuildControl__control285()
            parser.AddParsedSubObject(maskedButton)
            clipLiteral = __BuildControl__control287()
            parser.AddParsedSubObject(clipLiteral)
        End Sub

        ''' <summary>
        ''' Field 6 password column. Its UniqueName, GenericField6Password, equals the tag written
        ''' first into each row's commandargument.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control283() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control284), Nothing)
            column.DataField = "GenericField6"
            column.UniqueName = "GenericField6Password"
            column.SortExpression = "GenericField6"
            column.HeaderText = "Field 6"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

    End Class
End Namespace
