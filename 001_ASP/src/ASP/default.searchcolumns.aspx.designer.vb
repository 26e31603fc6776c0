Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As System.Web.UI.WebControls.ImageButton

        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "LinkedPasswordButton"

        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.CommandName = "LinkedPasswords"

        ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Attributes("title") = "Click to view Linked Passwords"

        ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control123

        Return ctrl

    End Function

    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "LinkID").ToString() = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As System.Web.UI.WebControls.ImageButton

        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ctrl = New System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "IndividualPermissionsButton"

        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.CommandName = "ViewPermissions"

        ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Attributes("title") = "Click to view Individual Permissions for the Password"

        ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control124

        Return ctrl

    End Function

    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordACLID").ToString() = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control115(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Image

        __ctrl1 = Me.__BuildControl__control116

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                        "))

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton

        __ctrl2 = Me.__BuildControl__control117

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                         <div style=""float: right;"">" & vbCrLf & "                                                                            "))

        Dim __ctrl3 As System.Web.UI.WebControls.Image

        __ctrl3 = Me.__BuildControl__control119

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            "))

        Dim __ctrl4 As Telerik.Web.UI.RadToolTip

        __ctrl4 = Me.__BuildControl__control120

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            "))

        Dim __ctrl5 As System.Web.UI.WebControls.Image

        __ctrl5 = Me.__BuildControl__control121

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            "))

        Dim __ctrl6 As System.Web.UI.WebControls.ImageButton

        __ctrl6 = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            "))

        Dim __ctrl7 As System.Web.UI.WebControls.ImageButton

        __ctrl7 = Me.__BuildControl__control123

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            "))

        Dim __ctrl8 As System.Web.UI.WebControls.ImageButton

        __ctrl8 = Me.__BuildControl__control124

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf & vbCrLf & "                                                                    "))

    End Sub

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control115), Nothing)

        ctrl.UniqueName = "Title"

        ctrl.DataField = "Title"

        ctrl.SortExpression = "Title"

        ctrl.HeaderText = "Title"

        ctrl.DataType = GetType(String)

        ctrl.AutoPostBackOnFilter = True

        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf __DataBind__control128

        Return ctrl

    End Function

    Public Sub __DataBind__control128(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(If(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "TreePath").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "TreePath").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(ReturnFullTreePath(CStr(Eval("TreePath")), CStr(Eval("PasswordList"))))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As System.Web.UI.WebControls.LinkButton

        Dim ctrl As System.Web.UI.WebControls.LinkButton

        ctrl = New System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "TreePathLinkButton1"

        ctrl.CssClass = "GridHyperlink"

        ctrl.CommandName = "NavViaTreePath"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = Me.__BuildControl__control128

        __parser.AddParsedSubObject(__ctrl)

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control127

        Return ctrl

    End Function

    Public Sub __DataBinding__control127(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton

        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control126(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton

        __ctrl1 = Me.__BuildControl__control127

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control129(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control126), Nothing)

        ctrl.DataField = "TreePath"

        ctrl.UniqueName = "TreePath"

        ctrl.SortExpression = "TreePath"

        ctrl.HeaderText = "Tree Path"

        ctrl.DataType = GetType(String)

        ctrl.AutoPostBackOnFilter = True

        Me.__BuildControl__control129(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.SetStaticString(0, vbCrLf & "                                                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                                                ")

        ctrl.SetStaticString(1, vbCrLf & "                                                                            </div>" & vbCrLf & vbCrLf & "                                                                            ")

        AddHandler ctrl.DataBinding, AddressOf __DataBind__control133

        Return ctrl

    End Function

    Public Sub __DataBind__control133(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.SetStaticString(0, vbCrLf & "                                                                                <div class=""multiple"" style=""margin-top: 2px;"" id=""")

        ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")

        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")

        AddHandler ctrl.DataBinding, AddressOf __DataBind__control135

        Return ctrl

    End Function

    Public Sub __DataBind__control135(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.ID = "d_clip_container"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = Me.__BuildControl__control135

        __parser.AddParsedSubObject(__ctrl)

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control134

        Return ctrl

    End Function

    Public Sub __DataBinding__control134(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.TemplateControl = Me

        ctrl.ID = "UserNameWrapper1"

        ctrl.Attributes("style") = "width: 100%;"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control133

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl2 = Me.__BuildControl__control134

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            "))

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control131(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl1 = Me.__BuildControl__control132

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                    "))

    End Sub

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control131), Nothing)

        ctrl.UniqueName = "UserName"

        ctrl.DataField = "UserName"

        ctrl.SortExpression = "UserName"

        ctrl.HeaderText = "User Name"

        ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.AutoPostBackOnFilter = True

        ctrl.Visible = False

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                                                        ")

        ctrl.SetStaticString(1, vbCrLf & "                                                                    ")

        AddHandler ctrl.DataBinding, AddressOf __DataBind__control138

        Return ctrl

    End Function

    Public Sub __DataBind__control138(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control137(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control138

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control139(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Telerik.Web.UI.GridTemplateColumn

        ctrl = New Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control137), Nothing)

        ctrl.DataField = "Description"

        ctrl.UniqueName = "Description"

        ctrl.SortExpression = "Description"

        ctrl.HeaderText = "Description"

        ctrl.DataType = GetType(String)

        ctrl.AutoPostBackOnFilter = True

        Me.__BuildControl__control139(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image

        ctrl = New System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "AccountTypeImage"

        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control142

        Return ctrl

    End Function

End Class
End Namespace
