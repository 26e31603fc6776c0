Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_recyclebin_aspx
        Inherits Global.passwords_shared_recyclebin

        ''' <summary>
        ''' Builds grid columns for the GenericField10 value, plus an account-type column and a URL
        ''' cell body. Each __BuildControl function creates a column, a template body or a control
        ''' and attaches a DataBinding handler. That handler fills per-row values from the GridItem
        ''' the control sits in when the grid binds that row. A template column wraps a builder Sub
        ''' in CompiledBindableTemplateBuilder, so the grid runs that Sub for each row with the cell
        ''' as container. The order of AddParsedSubObject calls is the render order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control225() As LinkButton
            ' This link toggles the masked value. Its inner content is the literal from
            ' __BuildControl__control226, and its hiddenValues attribute is filled per row during
            ' binding.
            Dim button As New LinkButton()
            button.TemplateControl = Me
            ' ApplyStyleSheetSkin runs before the property settings below, so those explicit
            ' values override any theme skin.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField10Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            ' Returning false cancels the LinkButton's postback, so the click runs only in the
            ' browser and the server receives no event.
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            ' Set through IAttributeAccessor, the text is rendered as a raw Style attribute rather
            ' than going through the control's Style collection.
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control226()
            Dim accessor As IParserAccessor = button
            ' Added as a parsed child, the literal becomes the link's inner content. This is what
            ' this.innerHTML passes to initiateShowHidePassword.
            accessor.AddParsedSubObject(literal)
            ' The handler runs when the grid binds the row holding this link, after the template
            ' has built it.
            AddHandler button.DataBinding, AddressOf __DataBinding__control225
            Return button
        End Function

        Public Sub __DataBinding__control225(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim button As LinkButton = CType(sender, LinkButton)
            ' BindingContainer is the grid row. The cast throws InvalidCastException if this link
            ' is bound anywhere other than inside a GridItem.
            container = CType(button.BindingContainer, GridItem)
            ' The attribute holds seven ¿-separated parts in this order: PasswordID, encoded
            ' Title, an empty slot, MaskPassword of the field, GetPasswordStrengthText2 of the
            ' field, encoded UserName and encoded Description. For example, ID 7, Title "Web",
            ' UserName "adm" and Description "x" give "7¿Web¿¿mask¿strength¿adm¿x". Any client
            ' code splitting on ¿ depends on these positions.
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField10").ToString()), GetPasswordStrengthText2(Eval("GenericField10").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
            ' Trace for an empty field: the comparison gives True, HtmlEncode turns it into
            ' "True", CBool gives True, IIf picks "false", and CBool("false") hides the link. Any
            ' non-empty value leaves the link visible.
            button.Visible = CBool(IIf(CBool(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString() = "")), "false", "true"))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control227() As DataBoundLiteralControl
            ' The control holds four static and three bound strings, rendered interleaved: static
            ' 0, bound 0, static 1, bound 1, static 2, bound 2, static 3. The bound slots
            ' therefore fill the outer div's display value, the inner div's id, and its
            ' commandargument.
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            ' The clipValue attribute is written empty, and the per-row values go only into the id
            ' and commandargument around it.
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            ' The three bound slots stay unset until this handler runs for the row.
            AddHandler literal.DataBinding, AddressOf __DataBind__control227
            Return literal
        End Function

        Public Sub __DataBind__control227(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' An empty field gives "none", which hides the copy control; anything else gives
            ' "block". This matches the toggle link's visibility rule. Eval and DataBinder.Eval on
            ' container.DataItem read the same row here.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
            ' The inner div's id is the field value passed through Crypto.XOREncryption with a
            ' fixed key, not the field value as it stands.
            literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField10").ToString()), CultureInfo.CurrentCulture))
            ' This holds five parts: the text GenericField10Password, encoded Title, encoded
            ' Description, PasswordID and encoded UserName. The order differs from hiddenValues,
            ' where PasswordID comes first and Description last. The first part equals this
            ' column's UniqueName.
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control224(__ctrl As Control)
            Dim button As LinkButton
            Dim literal As DataBoundLiteralControl
            Dim accessor As IParserAccessor = __ctrl
            ' The cell renders, in order, a whitespace literal, the toggle link and the
            ' copy-control markup.
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            button = __BuildControl__control225()
            accessor.AddParsedSubObject(button)
            literal = __BuildControl__control227()
            accessor.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control223() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' No extract method is given (Nothing), so the template returns no values for two-way
            ' binding.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control224), Nothing)
            ' DataField, SortExpression and DataType make sorting and filtering treat
            ' GenericField10 as a string. The cell itself shows the template's controls, not the
            ' raw value.
            column.DataField = "GenericField10"
            ' The grid identifies columns by UniqueName. This one must stay distinct from
            ' GenericField10URL1, GenericField10URL2 and GenericField10Date, which read the same
            ' field.
            column.UniqueName = "GenericField10Password"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            ' With AutoPostBackOnFilter, typing in the filter box posts back to apply the filter
            ' without the filter menu.
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control230() As DataBoundLiteralControl
            ' The control holds three static and two bound strings: static 0, URL argument, static
            ' 1, display value, static 2. The anchor opened here is closed by the "</a>" literal
            ' that __BuildControl__control229 adds after the launch image.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control230
            Return literal
        End Function

        Public Sub __DataBind__control230(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' ScriptUrlArgument's result is placed inside the single quotes of
            ' MM_openBrWindow('...'), so its output has to fit within that quoted script string.
            literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField10")), CultureInfo.CurrentCulture))
            ' An empty field gives "none", which hides the anchor and its icon.
            ' __DataBinding__control232 shows the spacer in exactly that case, so each row shows
            ' either the icon or the spacer.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control231() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            ' The ID is fixed, but each grid row is its own naming container, so the rendered IDs
            ' still differ from row to row.
            image.ID = "LaunchURLImageGen10"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            ' This path starts with "/", so it is taken from the site root. The spacer below uses
            ' "~/", which resolves against the application root.
            image.ImageUrl = "/images/black-internet-16.png"
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf __DataBinding__control231
            Return image
        End Function

        Public Sub __DataBinding__control231(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim image As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(image.BindingContainer, GridItem)
            ' The tooltip is the field's text, so hovering the icon shows the URL it opens.
            CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(DataBinder.Eval(container.DataItem, "GenericField10").ToString(), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control232() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "URLFillerGen10"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            image.ImageUrl = "~/images/spacer.gif"
            ' An empty title, so the spacer shows no tooltip.
            CType(image, IAttributeAccessor).SetAttribute("title", "")
            AddHandler image.DataBinding, AddressOf __DataBinding__control232
            Return image
        End Function

        Public Sub __DataBinding__control232(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim image As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(image.BindingContainer, GridItem)
            ' The spacer is visible only when the field is empty. For example, "" gives "True" and
            ' a URL gives "False", the reverse of the anchor's display rule.
            image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control229(__ctrl As Control)
            ' The anchor's opening literal is built first because the launch image has to render
            ' between it and the closing "</a>".
            Dim literal As DataBoundLiteralControl = __BuildControl__control230()
            Dim launchImage, fillerImage As WebControls.Image
            Dim accessor As IParserAccessor = __ctrl
            accessor.AddParsedSubObject(literal)
            launchImage = __BuildControl__control231()
            accessor.AddParsedSubObject(launchImage)
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            fillerImage = __BuildControl__control232()
            ' The spacer goes after the closed anchor, so it is never part of the link.
            accessor.AddParsedSubObject(fillerImage)
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control228() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control229), Nothing)
            column.DataField = "GenericField10"
            ' This is the centred icon variant of Field 10. It shares DataField and SortExpression
            ' with the other Field 10 columns but has its own UniqueName.
            column.UniqueName = "GenericField10URL1"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control235() As DataBoundLiteralControl
            ' Static 0, URL argument, static 1, link text and static 2 form a complete anchor.
            ' Unlike __BuildControl__control230, no separate closing literal is needed.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control235
            Return literal
        End Function

        Public Sub __DataBind__control235(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("GenericField10")), CultureInfo.CurrentCulture))
            ' When the encoded value is empty, the link text is "&nbsp;", so the anchor still has
            ' content. Otherwise the text is the HtmlEncode of the field. Both sides of Or are
            ' evaluated every time.
            literal.SetDataBoundString(1, Convert.ToString(IIf(CObj(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString())) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField10"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control234(__ctrl As Control)
            ' This single literal makes up the whole cell.
            Dim literal As DataBoundLiteralControl = __BuildControl__control235()
            Dim accessor As IParserAccessor = __ctrl
            accessor.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control233() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control234), Nothing)
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10URL2"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control236() As GridDateTimeColumn
            ' DataType is DateTime here, so this column sorts and filters GenericField10 as a
            ' date, while the other Field 10 columns treat the same field as a string.
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10Date"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(DateTime)
            ' Empty strings are converted to null rather than read as dates.
            column.ConvertEmptyStringToNull = True
            ' The item and header widths are both 140 pixels so cells line up under the header.
            ' The filter box is 110 pixels within that width.
            column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control239() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "AccountTypeImage"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf __DataBinding__control239
            Return image
        End Function

        Public Sub __DataBinding__control239(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim image As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(image.BindingContainer, GridItem)
            ' An empty ImageFileName gives the spacer. Otherwise, for example, "server.png"
            ' becomes "~/images/LookupImages/server.png", with the name passed through HtmlEncode
            ' first.
            image.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
            ' The cell shows only an image, so the AccountType text appears only as the tooltip.
            CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(DataBinder.Eval(container.DataItem, "AccountType").ToString(), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control238(__ctrl As Control)
            Dim image As WebControls.Image
            Dim accessor As IParserAccessor = __ctrl
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            image = __BuildControl__control239()
            accessor.AddParsedSubObject(image)
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control237() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control238), Nothing)
            ' Sorting and DataField use AccountType while the picture comes from ImageFileName, so
            ' rows sort by the type's name, not by the image.
            column.DataField = "AccountType"
            column.UniqueName = "AccountType"
            column.SortExpression = "AccountType"
            column.HeaderText = "Account Type"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            ' With AllowFiltering False the column gets no filter box, so the AutoPostBackOnFilter
            ' setting above has no box to act on.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control242() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control242
            Return literal
        End Function

        Public Sub __DataBind__control242(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(ScriptUrlArgument(Eval("URL")), CultureInfo.CurrentCulture))
            ' This follows the Field 10 anchor pattern but reads URL: an empty URL gives "none"
            ' and hides the anchor and its icon.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control243() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "LaunchURLImage"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            ' Like the Field 10 launch icon, the path is rooted at the site root, not the
            ' application root.
            image.ImageUrl = "/images/black-internet-16.png"
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf __DataBinding__control243
            Return image
        End Function

        Public Sub __DataBinding__control243(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim image As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(image.BindingContainer, GridItem)
            ' The tooltip is the row's URL text.
            CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(DataBinder.Eval(container.DataItem, "URL").ToString(), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control244() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "URLFiller"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            image.ImageUrl = "~/images/spacer.gif"
            CType(image, IAttributeAccessor).SetAttribute("title", "")
            AddHandler image.DataBinding, AddressOf __DataBinding__control244
            Return image
        End Function

        Public Sub __DataBinding__control244(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim image As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(image.BindingContainer, GridItem)
            ' The spacer is visible only when URL is empty, so each row shows either the launch
            ' icon or the spacer.
            image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control241(__ctrl As Control)
            ' This mirrors __BuildControl__control229 for the URL field: anchor opening, launch
            ' image, closing "</a>", spacer, then trailing whitespace, in that render order.
            Dim literal As DataBoundLiteralControl = __BuildControl__control242()
            Dim launchImage, fillerImage As WebControls.Image
            Dim accessor As IParserAccessor = __ctrl
            accessor.AddParsedSubObject(literal)
            launchImage = __BuildControl__control243()
            accessor.AddParsedSubObject(launchImage)
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            fillerImage = __BuildControl__control244()
            accessor.AddParsedSubObject(fillerImage)
            accessor.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub
    End Class
End Namespace
