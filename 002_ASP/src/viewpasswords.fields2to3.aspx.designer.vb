Option Explicit On

Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBinding__control223 method.
    '''</summary>
    '''<remarks>
    '''__DataBinding__control223 method.
    '''</remarks>
    Public Sub __DataBinding__control223(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField2").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control224 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control224 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224() As System.Web.UI.WebControls.Image

        Dim result As New System.Web.UI.WebControls.Image

        result.TemplateControl = Me

        result.ApplyStyleSheetSkin(Page)
        result.ID = "URLFillerGen2"
        result.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        result.ImageUrl = "~/images/spacer.gif"
        result.Attributes("title") = ""
        AddHandler result.DataBinding, AddressOf Me.__DataBinding__control224

        __BuildControl__control224 = result

    End Function

    '''<summary>
    '''__DataBinding__control224 method.
    '''</summary>
    '''<remarks>
    '''__DataBinding__control224 method.
    '''</remarks>
    Public Sub __DataBinding__control224(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "True", "False")
    End Sub

    '''<summary>
    '''__BuildControl__control221 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control221 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control221(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctl222 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control222
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl222)

        Dim __ctl223 As System.Web.UI.WebControls.Image = Me.__BuildControl__control223
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl223)

        __ctrlAsIParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                         </a>
                                        "))

        Dim __ctl224 As System.Web.UI.WebControls.Image = Me.__BuildControl__control224
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl224)

        __ctrlAsIParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control220 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control220 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As Telerik.Web.UI.GridTemplateColumn

        Dim result As New Telerik.Web.UI.GridTemplateColumn


        result.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control221), Nothing)

        result.DataField = "GenericField2"
        result.UniqueName = "GenericField2URL1"
        result.SortExpression = "GenericField2"
        result.HeaderText = "Field 2"
        result.DataType =  GetType(System.String)
        result.AutoPostBackOnFilter = True
        result.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        result.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __BuildControl__control220 = result

    End Function

    '''<summary>
    '''__BuildControl__control227 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control227 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3,2)

        result.TemplateControl = Me

        result.SetStaticString(0, "
                                            <a href=""javascript: MM_openBrWindow('")
        result.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">
                                                ")
        result.SetStaticString(2, "</a>
                                        ")
        AddHandler result.DataBinding, AddressOf Me.__DataBind__control227

        __BuildControl__control227 = result

    End Function

    '''<summary>
    '''__DataBind__control227 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control227 method.
    '''</remarks>
    Public Sub __DataBind__control227(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField2").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control226 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control226 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control226(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctl227 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control227
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl227)

    End Sub

    '''<summary>
    '''__BuildControl__control225 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control225 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As Telerik.Web.UI.GridTemplateColumn

        Dim result As New Telerik.Web.UI.GridTemplateColumn


        result.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control226), Nothing)

        result.DataField = "GenericField2"
        result.UniqueName = "GenericField2URL2"
        result.SortExpression = "GenericField2"
        result.HeaderText = "Field 2"
        result.DataType =  GetType(System.String)
        result.AutoPostBackOnFilter = True

        __BuildControl__control225 = result

    End Function

    '''<summary>
    '''__BuildControl__control228 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control228 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Telerik.Web.UI.GridDateTimeColumn

        Dim result As New Telerik.Web.UI.GridDateTimeColumn


        result.DataField = "GenericField2"
        result.UniqueName = "GenericField2Date"
        result.SortExpression = "GenericField2"
        result.HeaderText = "Field 2"
        result.DataType =  GetType(System.DateTime)
        result.ConvertEmptyStringToNull = True
        result.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        result.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        result.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        result.AutoPostBackOnFilter = True

        __BuildControl__control228 = result

    End Function

    '''<summary>
    '''__BuildControl__control231 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control231 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control231() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2,1)

        result.TemplateControl = Me

        result.SetStaticString(0, "
                                            ")
        result.SetStaticString(1, "
                                        ")
        AddHandler result.DataBinding, AddressOf Me.__DataBind__control231

        __BuildControl__control231 = result

    End Function

    '''<summary>
    '''__DataBind__control231 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control231 method.
    '''</remarks>
    Public Sub __DataBind__control231(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control230 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control230 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control230(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctl231 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control231
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl231)

    End Sub

    '''<summary>
    '''__BuildControl__control229 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control229 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229() As Telerik.Web.UI.GridTemplateColumn

        Dim result As New Telerik.Web.UI.GridTemplateColumn


        result.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control230), Nothing)

        result.DataField = "GenericField3"
        result.UniqueName = "GenericField3"
        result.SortExpression = "GenericField3"
        result.HeaderText = "Field 3"
        result.DataType =  GetType(System.String)
        result.AutoPostBackOnFilter = True

        __BuildControl__control229 = result

    End Function

    '''<summary>
    '''__BuildControl__control235 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control235 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control235() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1,1)

        AddHandler result.DataBinding, AddressOf Me.__DataBind__control235

        __BuildControl__control235 = result

    End Function

    '''<summary>
    '''__DataBind__control235 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control235 method.
    '''</remarks>
    Public Sub __DataBind__control235(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField3").ToString), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control234 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control234 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control234() As System.Web.UI.WebControls.LinkButton

        Dim result As New System.Web.UI.WebControls.LinkButton

        result.TemplateControl = Me

        result.ApplyStyleSheetSkin(Page)
        result.ID = "MaskedGenericField3Button"
        result.CssClass = "wordwrap"
        result.ToolTip = "Click to Show or Hide Password"
        result.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        result.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"

        Dim __ctl235 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control235
        Dim __parser As System.Web.UI.IParserAccessor = CType(result, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctl235)

        AddHandler result.DataBinding, AddressOf Me.__DataBinding__control234

        __BuildControl__control234 = result

    End Function

    '''<summary>
    '''__DataBinding__control234 method.
    '''</summary>
    '''<remarks>
    '''__DataBinding__control234 method.
    '''</remarks>
    Public Sub __DataBinding__control234(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton

        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField3").ToString), GetPasswordStrengthText2(Me.Eval("GenericField3").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control236 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control236 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(4,3)

        result.TemplateControl = Me

        result.SetStaticString(0, "
                                            <div id=""d_clip_container"" style=""display: ")
        result.SetStaticString(1, ";"">
                                                <div class=""multiple"" id='")
        result.SetStaticString(2, "' clipValue="""" commandargument=""")
        result.SetStaticString(3, """ title=""Copy password to clipboard""></div>
                                            </div>
                                        ")
        AddHandler result.DataBinding, AddressOf Me.__DataBind__control236

        __BuildControl__control236 = result

    End Function

    '''<summary>
    '''__DataBind__control236 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control236 method.
    '''</remarks>
    Public Sub __DataBind__control236(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control233 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control233 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control233(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __ctrlAsIParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                            "))

        Dim __ctl234 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control234
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl234)

        Dim __ctl236 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control236
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl236)

    End Sub

    '''<summary>
    '''__BuildControl__control232 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control232 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control232() As Telerik.Web.UI.GridTemplateColumn

        Dim result As New Telerik.Web.UI.GridTemplateColumn


        result.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control233), Nothing)

        result.DataField = "GenericField3"
        result.UniqueName = "GenericField3Password"
        result.SortExpression = "GenericField3"
        result.HeaderText = "Field 3"
        result.DataType =  GetType(System.String)
        result.AutoPostBackOnFilter = True

        __BuildControl__control232 = result

    End Function

    '''<summary>
    '''__BuildControl__control239 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control239 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control239() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3,2)

        result.TemplateControl = Me

        result.SetStaticString(0, "
                                         <a href=""javascript: MM_openBrWindow('")
        result.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        result.SetStaticString(2, ";"">
                                                ")
        AddHandler result.DataBinding, AddressOf Me.__DataBind__control239

        __BuildControl__control239 = result

    End Function

    '''<summary>
    '''__DataBind__control239 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control239 method.
    '''</remarks>
    Public Sub __DataBind__control239(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control240 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control240 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.Image

        Dim result As New System.Web.UI.WebControls.Image

        result.TemplateControl = Me

        result.ApplyStyleSheetSkin(Page)
        result.ID = "LaunchURLImageGen3"
        result.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        result.ImageUrl = "/images/black-internet-16.png"
        result.Attributes("Style") = "vertical-align: text-top;"
        AddHandler result.DataBinding, AddressOf Me.__DataBinding__control240

        __BuildControl__control240 = result

    End Function

    '''<summary>
    '''__DataBinding__control240 method.
    '''</summary>
    '''<remarks>
    '''__DataBinding__control240 method.
    '''</remarks>
    Public Sub __DataBinding__control240(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField3").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control241 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control241 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control241() As System.Web.UI.WebControls.Image

        Dim result As New System.Web.UI.WebControls.Image

        result.TemplateControl = Me

        result.ApplyStyleSheetSkin(Page)
        result.ID = "URLFillerGen3"
        result.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        result.ImageUrl = "~/images/spacer.gif"
        result.Attributes("title") = ""
        AddHandler result.DataBinding, AddressOf Me.__DataBinding__control241

        __BuildControl__control241 = result

    End Function

    '''<summary>
    '''__DataBinding__control241 method.
    '''</summary>
    '''<remarks>
    '''__DataBinding__control241 method.
    '''</remarks>
    Public Sub __DataBinding__control241(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image

        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "True", "False")
    End Sub

    '''<summary>
    '''__BuildControl__control238 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control238 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control238(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctl239 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control239
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl239)

        Dim __ctl240 As System.Web.UI.WebControls.Image = Me.__BuildControl__control240
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl240)

        __ctrlAsIParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                         </a>
                                        "))

        Dim __ctl241 As System.Web.UI.WebControls.Image = Me.__BuildControl__control241
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl241)

        __ctrlAsIParserAccessor.AddParsedSubObject(New System.Web.UI.LiteralControl("
                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control237 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control237 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control237() As Telerik.Web.UI.GridTemplateColumn

        Dim result As New Telerik.Web.UI.GridTemplateColumn


        result.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control238), Nothing)

        result.DataField = "GenericField3"
        result.UniqueName = "GenericField3URL1"
        result.SortExpression = "GenericField3"
        result.HeaderText = "Field 3"
        result.DataType =  GetType(System.String)
        result.AutoPostBackOnFilter = True
        result.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        result.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __BuildControl__control237 = result

    End Function

    '''<summary>
    '''__BuildControl__control244 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control244 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control244() As System.Web.UI.DataBoundLiteralControl

        Dim result as System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3,2)

        result.TemplateControl = Me

        result.SetStaticString(0, "
                                            <a href=""javascript: MM_openBrWindow('")
        result.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">
                                                ")
        result.SetStaticString(2, "</a>
                                        ")
        AddHandler result.DataBinding, AddressOf Me.__DataBind__control244

        __BuildControl__control244 = result

    End Function

    '''<summary>
    '''__DataBind__control244 method.
    '''</summary>
    '''<remarks>
    '''__DataBind__control244 method.
    '''</remarks>
    Public Sub __DataBind__control244(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeForScriptHref(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control243 method.
    '''</summary>
    '''<remarks>
    '''__BuildControl__control243 method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control243(ByVal __ctrl As System.Web.UI.Control)


        Dim __ctrlAsIParserAccessor As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctl244 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control244
        __ctrlAsIParserAccessor.AddParsedSubObject(__ctl244)

    End Sub

    Private Function EncodeForScriptHref(ByVal value As Object) As String
        Dim text As String = Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
        Dim scriptText As String = System.Web.HttpUtility.JavaScriptStringEncode(If(text, "")).Replace("%", "\u0025")
        Return System.Web.HttpUtility.HtmlEncode(scriptText)
    End Function

End Class
End Namespace
