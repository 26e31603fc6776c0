Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As ImageButton
            Dim permissionsButton As ImageButton = New ImageButton()
            permissionsButton.TemplateControl = Me
            permissionsButton.ApplyStyleSheetSkin(Me)
            permissionsButton.ID = "IndividualPermissionsButton"
            permissionsButton.BorderWidth = New WebControls.Unit(0.0, UnitType.Pixel)
            permissionsButton.CommandName = "ViewPermissions"
            permissionsButton.Width = New WebControls.Unit(14.0, UnitType.Pixel)
            permissionsButton.Height = New WebControls.Unit(14.0, UnitType.Pixel)
            CType(permissionsButton, IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
            CType(permissionsButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler permissionsButton.DataBinding, AddressOf __DataBinding__control181
            Return permissionsButton
        End Function

        Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As ImageButton = CType(sender, ImageButton)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), Globalization.CultureInfo.CurrentCulture)
            target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), Globalization.CultureInfo.CurrentCulture)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), Globalization.CultureInfo.CurrentCulture))
            target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control173(ByVal __ctrl As Control)
            Dim titleButton As LinkButton
            Dim image1 As WebControls.Image
            Dim toolTip1 As RadToolTip
            Dim image2 As WebControls.Image
            Dim imageButton1, imageButton2, permissionsButton As ImageButton
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            titleButton = __BuildControl__control174()
            parser.AddParsedSubObject(titleButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                         <div style=""float: right;"">" & vbCrLf & "                                            "))
            image1 = __BuildControl__control176()
            parser.AddParsedSubObject(image1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            toolTip1 = __BuildControl__control177()
            parser.AddParsedSubObject(toolTip1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
            image2 = __BuildControl__control178()
            parser.AddParsedSubObject(image2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                        " & vbCrLf & "                                            "))
            imageButton1 = __BuildControl__control179()
            parser.AddParsedSubObject(imageButton1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
            imageButton2 = __BuildControl__control180()
            parser.AddParsedSubObject(imageButton2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
            permissionsButton = __BuildControl__control181()
            parser.AddParsedSubObject(permissionsButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                      " & vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control173), Nothing)
            column.DataField = "Title"
            column.UniqueName = "Title"
            column.SortExpression = "Title"
            column.HeaderText = "Title"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control184() As WebControls.Image
            Dim domainHostImage As WebControls.Image = New WebControls.Image()
            domainHostImage.TemplateControl = Me
            domainHostImage.ApplyStyleSheetSkin(Me)
            domainHostImage.ID = "DomainHostImage"
            domainHostImage.BorderWidth = New WebControls.Unit(0.0, UnitType.Pixel)
            domainHostImage.Width = New WebControls.Unit(14.0, UnitType.Pixel)
            domainHostImage.Height = New WebControls.Unit(14.0, UnitType.Pixel)
            CType(domainHostImage, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
            AddHandler domainHostImage.DataBinding, AddressOf __DataBinding__control184
            Return domainHostImage
        End Function

        Public Sub __DataBinding__control184(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As WebControls.Image = CType(sender, WebControls.Image)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ADDomainID").ToString()) = "", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                ")
            literal.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control185
            Return literal
        End Function

        Public Sub __DataBind__control185(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("DomainOrHost").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control183(ByVal __ctrl As Control)
            Dim domainHostImage As WebControls.Image
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            domainHostImage = __BuildControl__control184()
            parser.AddParsedSubObject(domainHostImage)
            literal = __BuildControl__control185()
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control182() As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control183), Nothing)
            column.UniqueName = "DomainOrHost"
            column.DataField = "DomainOrHost"
            column.SortExpression = "DomainOrHost"
            column.HeaderText = "Domain or Host"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control189
            Return literal
        End Function

        Public Sub __DataBind__control189(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserName").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control191() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")
            literal.SetStaticString(1, """ clipValue="""" commandargument=""")
            literal.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control191
            Return literal
        End Function

        Public Sub __DataBind__control191(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As HtmlGenericControl
            Dim clipContainer As HtmlGenericControl = New HtmlGenericControl("div")
            clipContainer.ID = "d_clip_container"
            Dim literal As DataBoundLiteralControl = __BuildControl__control191()
            Dim parser As IParserAccessor = clipContainer
            parser.AddParsedSubObject(literal)
            AddHandler clipContainer.DataBinding, AddressOf __DataBinding__control190
            Return clipContainer
        End Function

        Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As HtmlGenericControl
            Dim wrapper As HtmlGenericControl = New HtmlGenericControl("div")
            wrapper.TemplateControl = Me
            wrapper.ID = "UserNameWrapper"
            CType(wrapper, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control189()
            Dim clipContainer As HtmlGenericControl
            Dim parser As IParserAccessor = wrapper
            parser.AddParsedSubObject(literal)
            clipContainer = __BuildControl__control190()
            parser.AddParsedSubObject(clipContainer)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            Return wrapper
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control187(ByVal __ctrl As Control)
            Dim wrapper As HtmlGenericControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            wrapper = __BuildControl__control188()
            parser.AddParsedSubObject(wrapper)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control187), Nothing)
            column.UniqueName = "UserName"
            column.DataField = "UserName"
            column.SortExpression = "UserName"
            column.HeaderText = "User Name"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, "                                            " & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control194
            Return literal
        End Function

        Public Sub __DataBind__control194(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Description").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Description").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Description"))), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control193(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control194()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control193), Nothing)
            column.DataField = "Description"
            column.UniqueName = "Description"
            column.SortExpression = "Description"
            column.HeaderText = "Description"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control197
            Return literal
        End Function

        Public Sub __DataBind__control197(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1").ToString())), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control196(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control197()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control196), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control201
            Return literal
        End Function

        Public Sub __DataBind__control201(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField1").ToString()), Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As LinkButton
            Dim maskedButton As LinkButton = New LinkButton()
            maskedButton.TemplateControl = Me
            maskedButton.ApplyStyleSheetSkin(Me)
            maskedButton.ID = "MaskedGenericField1Button"
            maskedButton.CssClass = "wordwrap"
            maskedButton.ToolTip = "Click to Show or Hide Password"
            maskedButton.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(maskedButton, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control201()
            Dim parser As IParserAccessor = maskedButton
            parser.AddParsedSubObject(literal)
            AddHandler maskedButton.DataBinding, AddressOf __DataBinding__control200
            Return maskedButton
        End Function

        Public Sub __DataBinding__control200(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As LinkButton = CType(sender, LinkButton)
            Dim container As GridItem = CType(target.BindingContainer, GridItem)
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField1").ToString()), GetPasswordStrengthText2(Eval("GenericField1").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), Globalization.CultureInfo.CurrentCulture))
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "false", "true"))
        End Sub
    End Class
End Namespace
