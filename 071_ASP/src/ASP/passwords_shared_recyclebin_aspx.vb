Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_recyclebin_aspx
        Inherits Global.passwords_shared_recyclebin

        ''' <summary>
        ''' Builds Telerik grid columns and their per-row item templates for Field 8 to Field 10.
        ''' The same field can appear as plain text, a masked password with show/hide and copy
        ''' controls, a launchable link, or a date. Each column builder creates a column and points
        ''' its ItemTemplate at a build method, which the grid calls for every row to add literal,
        ''' link and image controls to that row's container in a fixed order. Each control registers
        ''' a DataBinding handler that reads the row's data item and fills that control's data-bound
        ''' text or attributes, so nothing is filled until the grid data-binds. An empty field value
        ''' is the common switch: it gives &amp;nbsp;, display: none, a hidden show/hide button or a
        ''' visible spacer image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control199() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' Passing Nothing as the extract method makes the template one-way: the grid can
            ' render values through it but cannot read edited values back out of it.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control200), Nothing)
            column.DataField = "GenericField8"
            ' Several columns bind the same DataField, so UniqueName is what tells them apart in
            ' the grid; it must stay distinct from the other Field 8 and Field 9 variants.
            column.UniqueName = "GenericField8URL2"
            column.SortExpression = "GenericField8"
            column.HeaderText = "Field 8"
            column.DataType = GetType(String)
            ' Filtering posts back as soon as the filter box value is committed, instead of
            ' waiting for a choice from the filter menu.
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As GridDateTimeColumn
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField8"
            ' Date variant of Field 8; it shares DataField and SortExpression with the template
            ' columns, so sorting and filtering work on the same underlying value.
            column.UniqueName = "GenericField8Date"
            column.SortExpression = "GenericField8"
            column.HeaderText = "Field 8"
            column.DataType = GetType(Date)
            ' Empty strings coming from the field are treated as null, so blank text never has to
            ' parse as a date.
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' The filter input is 30 px narrower than the 140 px column, which leaves room inside
            ' the cell beside it.
            column.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As DataBoundLiteralControl
            ' Two static strings around one bound slot; the control renders static 0, bound 0,
            ' static 1, so only the whitespace wraps the value.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control205
            Return literal
        End Function

        Public Sub __DataBind__control205(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            ' The template is only valid inside a grid row; any other binding container makes this
            ' cast throw.
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' IIf evaluates both branches, so the value is read and encoded twice. Example: a
            ' database null gives "" and renders as &nbsp; so the cell keeps its height, while
            ' "a<b" renders as "a&lt;b".
            target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField9").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control204(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control205()
            ' Controls added through IParserAccessor become children of the row's template
            ' container, in the order they are added.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control204), Nothing)
            column.DataField = "GenericField9"
            ' Plain-text variant of Field 9; the Password, URL1, URL2 and Date variants below
            ' reuse the same data field under other UniqueName values.
            column.UniqueName = "GenericField9"
            column.SortExpression = "GenericField9"
            column.HeaderText = "Field 9"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As DataBoundLiteralControl
            ' No static text is set, so the literal renders only the masked value.
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control209
            Return literal
        End Function

        Public Sub __DataBind__control209(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' Only the masked form reaches the markup here; the raw Field 9 text is never written
            ' into this literal.
            target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As System.Web.UI.WebControls.LinkButton
            Dim button As New System.Web.UI.WebControls.LinkButton()
            button.TemplateControl = Me
            ' Skins must be applied before the properties below are set, or the explicit values
            ' would be overwritten.
            button.ApplyStyleSheetSkin(Me)
            ' This ID repeats in every row, because the template is instantiated once per row.
            button.ID = "MaskedGenericField9Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            ' Returning false cancels the LinkButton's postback, so a click only runs the
            ' client-side show/hide script with the button's id and its current inner HTML.
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            ' The masked literal is the button's only bound child, so the button's inner HTML is
            ' the masked text that the click script receives.
            Dim literal As DataBoundLiteralControl = __BuildControl__control209()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            AddHandler button.DataBinding, AddressOf __DataBinding__control208
            Return button
        End Function

        Public Sub __DataBinding__control208(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' Seven values joined by ¿: PasswordID, encoded Title, an always-empty slot, masked
            ' value, strength text, encoded UserName, encoded Description. Whatever splits this
            ' attribute depends on this exact order and count.
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField9").ToString()), GetPasswordStrengthText2(Eval("GenericField9").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
            ' Example: an empty field makes the comparison True, which HtmlEncode turns into
            ' "True", CBool into True, and IIf into "false", so the button is hidden. Any other
            ' value gives Visible = True.
            target.Visible = CBool(IIf(CBool(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString() = "")), "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As DataBoundLiteralControl
            ' Four static strings and three bound slots. They interleave as: wrapper div display
            ' value, inner div id, and commandargument, which builds a hidden-or-shown copy block
            ' per row.
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control210
            Return literal
        End Function

        Public Sub __DataBind__control210(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' Example: an empty field gives "none", which hides the copy block; any text gives
            ' "block".
            target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
            ' The inner div's id is the field value passed through the XOR encryption helper with
            ' a fixed key; the clipValue attribute in the static text stays empty.
            target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture))
            ' Five values joined by ¿: the column's UniqueName, encoded Title, encoded
            ' Description, PasswordID and encoded UserName. This order differs from hiddenValues,
            ' so the two formats must not be mixed up.
            target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control207(ByVal __ctrl As Control)
            Dim button As System.Web.UI.WebControls.LinkButton
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' Children are added as leading whitespace, then the show/hide button, then the copy
            ' block, so the button renders before the clipboard div in every cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            button = __BuildControl__control208()
            parser.AddParsedSubObject(button)
            literal = __BuildControl__control210()
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control207), Nothing)
            column.DataField = "GenericField9"
            ' The Password variant of Field 9; its UniqueName is also the first value written into
            ' each row's commandargument.
            column.UniqueName = "GenericField9Password"
            column.SortExpression = "GenericField9"
            column.HeaderText = "Field 9"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As DataBoundLiteralControl
            ' Three static strings and two bound slots: the script URL argument, then the display
            ' value, which together form the opening anchor tag.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control213
            Return literal
        End Function

        Public Sub __DataBind__control213(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' The field text is placed inside a single-quoted JavaScript string within a
            ' javascript: href, so it goes through EncodeScriptUrlArgument rather than plain HTML
            ' encoding.
            target.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
            ' The anchor is hidden with display: none when the field is empty, and the spacer
            ' image built below takes its place.
            target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        Private Function EncodeScriptUrlArgument(ByVal value As Object) As String
            ' A null or DBNull value converts to "", so the script receives an empty string
            ' argument.
            Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
            Return HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(text).Replace("%", "\u0025"))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As System.Web.UI.WebControls.Image
            Dim launchImage As New System.Web.UI.WebControls.Image()
            launchImage.TemplateControl = Me
            launchImage.ApplyStyleSheetSkin(Me)
            launchImage.ID = "LaunchURLImageGen9"
            ' A zero-pixel border stops the image inside the anchor from getting a link border.
            launchImage.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' This path is site-root absolute, while the spacer below uses "~/", which the Image
            ' control resolves against the application root.
            launchImage.ImageUrl = "/images/black-internet-16.png"
            CType(launchImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler launchImage.DataBinding, AddressOf __DataBinding__control214
            Return launchImage
        End Function

        Public Sub __DataBinding__control214(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' The tooltip shows the full field text, since the icon itself shows none of it.
            CType(target, IAttributeAccessor).SetAttribute("title", System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField9").ToString(), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As System.Web.UI.WebControls.Image
            Dim fillerImage As New System.Web.UI.WebControls.Image()
            fillerImage.TemplateControl = Me
            fillerImage.ApplyStyleSheetSkin(Me)
            fillerImage.ID = "URLFillerGen9"
            fillerImage.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            fillerImage.ImageUrl = "~/images/spacer.gif"
            CType(fillerImage, IAttributeAccessor).SetAttribute("title", "")
            AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control215
            Return fillerImage
        End Function

        Public Sub __DataBinding__control215(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' This is the inverse of the anchor's display rule. Example: an empty field gives
            ' "True" and shows the spacer, while any text gives "False" and hides it, so each cell
            ' keeps its width either way.
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "True", "False"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control212(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control213()
            Dim launchImage, fillerImage As System.Web.UI.WebControls.Image
            Dim parser As IParserAccessor = __ctrl
            ' The opening anchor markup must come first, because the launch image and the closing
            ' </a> literal after it complete the same tag.
            parser.AddParsedSubObject(literal)
            launchImage = __BuildControl__control214()
            parser.AddParsedSubObject(launchImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            ' The spacer sits outside the anchor, so it stays on screen when the anchor is hidden.
            fillerImage = __BuildControl__control215()
            parser.AddParsedSubObject(fillerImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control212), Nothing)
            column.DataField = "GenericField9"
            column.UniqueName = "GenericField9URL1"
            column.SortExpression = "GenericField9"
            column.HeaderText = "Field 9"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            ' Header and cells are both centered, so the icon lines up under the column title.
            column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            ' The third static string closes the anchor, so the link text in bound slot 1 sits
            ' inside it.
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control218
            Return literal
        End Function

        Public Sub __DataBind__control218(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
            ' The field text doubles as the link text and is HTML-encoded for display. Example: ""
            ' gives &nbsp;, so the empty link still takes up space.
            target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) Is System.DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField9"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control217(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control218()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control217), Nothing)
            column.DataField = "GenericField9"
            ' The URL2 variant shows the field text as a clickable link, while URL1 shows only an
            ' icon.
            column.UniqueName = "GenericField9URL2"
            column.SortExpression = "GenericField9"
            column.HeaderText = "Field 9"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As GridDateTimeColumn
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField9"
            column.UniqueName = "GenericField9Date"
            column.SortExpression = "GenericField9"
            column.HeaderText = "Field 9"
            column.DataType = GetType(Date)
            ' Same date handling as the Field 8 date column: blank values become null instead of
            ' failing date parsing.
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0, System.Web.UI.WebControls.UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As DataBoundLiteralControl
            ' Same two-static, one-bound layout as the Field 9 plain-text cell, applied to Field
            ' 10.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control222
            Return literal
        End Function

        Public Sub __DataBind__control222(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' Example: an empty Field 10 renders as &nbsp;, and "x&y" renders as "x&amp;y".
            target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField10").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control221(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control222()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' Same one-way template pattern as the other text columns: the build method is given
            ' and the extract method is Nothing.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control221), Nothing)
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As DataBoundLiteralControl
            ' As with Field 9's masked literal, no static text is set, so only the bound slot
            ' renders.
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control226
            Return literal
        End Function

        Public Sub __DataBind__control226(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As GridItem = CType(target.BindingContainer, GridItem)
            ' Field 10 is masked the same way as Field 9, and ToString turns a database null into
            ' "" before masking.
            target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

    End Class
End Namespace
