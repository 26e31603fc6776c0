Imports System.Web
Imports System.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_recyclebin_aspx
        Inherits Global.passwords_shared_recyclebin

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As WebControls.LinkButton
            Dim button As WebControls.LinkButton = New WebControls.LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField1Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control73()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            AddHandler button.DataBinding, AddressOf __DataBinding__control72
            Return button
        End Function

        Public Sub __DataBinding__control72(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField1").ToString()), GetPasswordStrengthText2(Eval("GenericField1").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), Globalization.CultureInfo.CurrentCulture))
            target.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "false", "true")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control74() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control74
            Return literal
        End Function

        Public Sub __DataBind__control74(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "none", "block"), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField1").ToString()), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control71(ByVal __ctrl As Control)
            Dim button As WebControls.LinkButton
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            button = __BuildControl__control72()
            parser.AddParsedSubObject(button)
            literal = __BuildControl__control74()
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control70() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control71), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1Password"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control77
            Return literal
        End Function

        Public Sub __DataBind__control77(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(ToScriptUrlArgument(Eval("GenericField1")), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "none", "block"), Globalization.CultureInfo.CurrentCulture))
        End Sub

        Private Shared Function ToScriptUrlArgument(ByVal value As Object) As String
            Return Uri.EscapeDataString(HttpUtility.JavaScriptStringEncode(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control78() As WebControls.Image
            Dim image As WebControls.Image = New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "LaunchURLImageGen1"
            image.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
            image.ImageUrl = "/images/black-internet-16.png"
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf __DataBinding__control78
            Return image
        End Function

        Public Sub __DataBinding__control78(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            CType(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(DataBinder.Eval(container.DataItem, "GenericField1").ToString(), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As WebControls.Image
            Dim image As WebControls.Image = New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "URLFillerGen1"
            image.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
            image.ImageUrl = "~/images/spacer.gif"
            CType(image, IAttributeAccessor).SetAttribute("title", "")
            AddHandler image.DataBinding, AddressOf __DataBinding__control79
            Return image
        End Function

        Public Sub __DataBinding__control79(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "True", "False")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control77()
            Dim launchImage, fillerImage As WebControls.Image
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
            launchImage = __BuildControl__control78()
            parser.AddParsedSubObject(launchImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))
            fillerImage = __BuildControl__control79()
            parser.AddParsedSubObject(fillerImage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control76), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL1"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control82() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control82
            Return literal
        End Function

        Public Sub __DataBind__control82(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(ToScriptUrlArgument(Eval("GenericField1")), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1"))), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control81(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control82()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control81), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL2"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As Telerik.Web.UI.GridDateTimeColumn
            Dim column As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1Date"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(DateTime)
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New WebControls.Unit(140.0, WebControls.UnitType.Pixel)
            column.HeaderStyle.Width = New WebControls.Unit(140.0, WebControls.UnitType.Pixel)
            column.FilterControlWidth = New WebControls.Unit(110.0, WebControls.UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control86
            Return literal
        End Function

        Public Sub __DataBind__control86(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control85(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control86()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control85), Nothing)
            column.DataField = "GenericField2"
            column.UniqueName = "GenericField2"
            column.SortExpression = "GenericField2"
            column.HeaderText = "Field 2"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control90
            Return literal
        End Function

        Public Sub __DataBind__control90(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField2").ToString()), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As WebControls.LinkButton
            Dim button As WebControls.LinkButton = New WebControls.LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField2Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control90()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            AddHandler button.DataBinding, AddressOf __DataBinding__control89
            Return button
        End Function

        Public Sub __DataBinding__control89(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField2").ToString()), GetPasswordStrengthText2(Eval("GenericField2").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), Globalization.CultureInfo.CurrentCulture))
            target.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "false", "true")
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control91
            Return literal
        End Function

        Public Sub __DataBind__control91(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField2").ToString()), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control88(ByVal __ctrl As Control)
            Dim button As WebControls.LinkButton
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            button = __BuildControl__control89()
            parser.AddParsedSubObject(button)
            literal = __BuildControl__control91()
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control88), Nothing)
            column.DataField = "GenericField2"
            column.UniqueName = "GenericField2Password"
            column.SortExpression = "GenericField2"
            column.HeaderText = "Field 2"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

    End Class
End Namespace
