Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Public Sub __DataBinding__control305(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DocumentButton"
        button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.CommandName = "ViewDocuments"
        button.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler button.DataBinding, AddressOf __DataBinding__control306
        result = button
        Return result
    End Function

    Public Sub __DataBinding__control306(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        button.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "LinkedPasswordButton"
        button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.CommandName = "LinkedPasswords"
        button.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control307
        result = button
        Return result
    End Function

    Public Sub __DataBinding__control307(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
        button.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "LinkID").ToString() Is DBNull.Value Or System.Web.UI.DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As System.Web.UI.WebControls.ImageButton
        Dim result As System.Web.UI.WebControls.ImageButton
        Dim button As New System.Web.UI.WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "IndividualPermissionsButton"
        button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.CommandName = "ViewPermissions"
        button.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        button.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control308
        result = button
        Return result
    End Function

    Public Sub __DataBinding__control308(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim button As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(button.BindingContainer, Telerik.Web.UI.GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture))
        button.Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control299(ByVal ctrl As System.Web.UI.Control)
        Dim firstImage As System.Web.UI.WebControls.Image
        Dim titleLink As System.Web.UI.WebControls.LinkButton
        Dim secondImage As System.Web.UI.WebControls.Image
        Dim toolTip As Telerik.Web.UI.RadToolTip
        Dim favoriteImage As System.Web.UI.WebControls.Image
        Dim documentButton, linkedPasswordButton, permissionsButton As System.Web.UI.WebControls.ImageButton
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        firstImage = __BuildControl__control300()
        parser.AddParsedSubObject(firstImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(72)))
        titleLink = __BuildControl__control301()
        parser.AddParsedSubObject(titleLink)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(72) & "<div style=""float: right;"">" & vbCrLf & Space(76)))
        secondImage = __BuildControl__control303()
        parser.AddParsedSubObject(secondImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76)))
        toolTip = __BuildControl__control304()
        parser.AddParsedSubObject(toolTip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76)))
        favoriteImage = __BuildControl__control305()
        parser.AddParsedSubObject(favoriteImage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(75)))
        documentButton = __BuildControl__control306()
        parser.AddParsedSubObject(documentButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76)))
        linkedPasswordButton = __BuildControl__control307()
        parser.AddParsedSubObject(linkedPasswordButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76)))
        permissionsButton = __BuildControl__control308()
        parser.AddParsedSubObject(permissionsButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & vbCrLf & Space(68)))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control299), Nothing)
        column.UniqueName = "Title"
        column.DataField = "Title"
        column.SortExpression = "Title"
        column.HeaderText = "Title"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        result = column
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control312
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control312(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "TreePath").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "TreePath").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(CStr(Eval("TreePath")), CStr(Eval("PasswordList"))))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As System.Web.UI.WebControls.LinkButton
        Dim result As System.Web.UI.WebControls.LinkButton
        Dim linkButton As New System.Web.UI.WebControls.LinkButton()
        linkButton.TemplateControl = Me
        linkButton.ApplyStyleSheetSkin(Me)
        linkButton.ID = "TreePathLinkButton2"
        linkButton.CssClass = "GridHyperlink"
        linkButton.CommandName = "NavViaTreePath"
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control312()
        Dim parser As System.Web.UI.IParserAccessor = linkButton
        parser.AddParsedSubObject(literal)
        AddHandler linkButton.DataBinding, AddressOf __DataBinding__control311
        result = linkButton
        Return result
    End Function

    Public Sub __DataBinding__control311(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim linkButton As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        container = CType(linkButton.BindingContainer, Telerik.Web.UI.GridItem)
        linkButton.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control310(ByVal ctrl As System.Web.UI.Control)
        Dim linkButton As System.Web.UI.WebControls.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        linkButton = __BuildControl__control311()
        parser.AddParsedSubObject(linkButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(68)))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control313(ByVal style As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Telerik.Web.UI.GridTemplateColumn
        Dim result As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control310), Nothing)
        column.DataField = "TreePath"
        column.UniqueName = "TreePath"
        column.SortExpression = "TreePath"
        column.HeaderText = "Tree Path"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        __BuildControl__control313(column.ItemStyle)
        result = column
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & Space(76) & "<div style=""margin-right: 16px; float: left;"">" & vbCrLf & Space(80))
        literal.SetStaticString(1, vbCrLf & Space(76) & "</div>" & vbCrLf & vbCrLf & Space(76))
        AddHandler literal.DataBinding, AddressOf __DataBind__control317
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control317(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(CBool(System.Web.HttpUtility.HtmlEncode(CObj(System.Web.UI.DataBinder.Eval(container.DataItem, "UserName").ToString() = ""))), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As System.Web.UI.DataBoundLiteralControl
        Dim result As System.Web.UI.DataBoundLiteralControl
        Dim literal As New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.SetStaticString(0, vbCrLf & Space(80) & "<div class=""multiple"" style=""margin-top: 2px;"" id=""")
        literal.SetStaticString(1, """ clipValue="""" commandargument=""")
        literal.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler literal.DataBinding, AddressOf __DataBind__control319
        result = literal
        Return result
    End Function

    Public Sub __DataBind__control319(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        literal.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim clipContainer As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        clipContainer.ID = "d_clip_container"
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control319()
        Dim parser As System.Web.UI.IParserAccessor = clipContainer
        parser.AddParsedSubObject(literal)
        AddHandler clipContainer.DataBinding, AddressOf __DataBinding__control318
        result = clipContainer
        Return result
    End Function

    Public Sub __DataBinding__control318(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim clipContainer As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        container = CType(clipContainer.BindingContainer, Telerik.Web.UI.GridItem)
        clipContainer.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim wrapper As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        wrapper.TemplateControl = Me
        wrapper.ID = "UserNameWrapper1"
        CType(wrapper, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control317()
        Dim clipContainer As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = wrapper
        parser.AddParsedSubObject(literal)
        clipContainer = __BuildControl__control318()
        parser.AddParsedSubObject(clipContainer)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76)))
        result = wrapper
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control315(ByVal ctrl As System.Web.UI.Control)
        Dim wrapper As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        wrapper = __BuildControl__control316()
        parser.AddParsedSubObject(wrapper)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & Space(68)))
    End Sub

End Class
End Namespace
