Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen7"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control181

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control181 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Visible = CType(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = ""), "True", "False"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control179
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control180
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control181
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __template As Global.System.Web.UI.BuildTemplateMethod = AddressOf Me.__BuildControl__control178
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(__template, Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7URL1"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control184

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control184 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control184(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(ScriptLinkArgument(Me.Eval("GenericField7")), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) Is Global.System.DBNull.Value) Or (Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField7"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control183(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control184
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __template As Global.System.Web.UI.BuildTemplateMethod = AddressOf Me.__BuildControl__control183
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(__template, Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7URL2"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Date"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control188

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control188 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control188(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control188
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __template As Global.System.Web.UI.BuildTemplateMethod = AddressOf Me.__BuildControl__control187
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(__template, Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control192

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control192 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control192(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField8").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField8Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control192
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control191

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control191 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control191(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton

        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField8").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField8").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString() = ""), "false", "true"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control193

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control193 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control193(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = ""), "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField8").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField8Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control191
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control193
        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __template As Global.System.Web.UI.BuildTemplateMethod = AddressOf Me.__BuildControl__control190
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(__template, Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8Password"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control196

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control196 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control196(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(ScriptLinkArgument(Me.Eval("GenericField8")), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = ""), "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen8"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control197

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control197 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control197(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Attributes("title") = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen8"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control198

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control198 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBinding__control198(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Visible = CType(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = ""), "True", "False"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control196
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control197
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control198
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __template As Global.System.Web.UI.BuildTemplateMethod = AddressOf Me.__BuildControl__control195
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(__template, Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8URL1"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control201

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control201 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub __DataBind__control201(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)


        target.SetDataBoundString(0, Global.System.Convert.ToString(ScriptLinkArgument(Me.Eval("GenericField8")), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) Is Global.System.DBNull.Value) Or (Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = ""), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control201
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    Private Shared Function ScriptLinkArgument(ByVal value As Object) As String
        Dim text As String = Global.System.Convert.ToString(value, Global.System.Globalization.CultureInfo.CurrentCulture)
        Return Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function


End Class
End Namespace
