Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control242() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control243), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField3"
        __ctrl.UniqueName = "GenericField3URL2"
        __ctrl.SortExpression = "GenericField3"
        __ctrl.HeaderText = "Field 3"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control245 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control245() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __ctrl.DataField = "GenericField3"
        __ctrl.UniqueName = "GenericField3Date"
        __ctrl.SortExpression = "GenericField3"
        __ctrl.HeaderText = "Field 3"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control248)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control248(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control391 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control391.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control391.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField4").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control247(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control248

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control246 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control247), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control252() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control252)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control252(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control392 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control392.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control392.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Eval("GenericField4").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "MaskedGenericField4Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3p" &
        "x;")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control252
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control251)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control251 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control251(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control393 As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control393.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(control393, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField4").ToString()), GetPasswordStrengthText2(Eval("GenericField4").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
        control393.Visible = CType(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control253() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control253)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control253(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control394 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control394.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control394.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        control394.SetDataBoundString(1, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField4").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
        control394.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", Global.System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control250(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control251

        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control253

        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control250), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4Password"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control256() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control256)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control256(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control395 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control395.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control395.SetDataBoundString(0, Global.System.Convert.ToString(ScriptUrlArgument(Eval("GenericField4")), Global.System.Globalization.CultureInfo.CurrentCulture))
        control395.SetDataBoundString(1, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control257() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LaunchURLImageGen4"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control257)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control396 As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control396.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(control396, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control258() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "URLFillerGen4"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control258)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control258(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control397 As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control397.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control397.Visible = CType(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "True", "False"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control255(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control256

        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = __BuildControl__control257

        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image = __BuildControl__control258

        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control254() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control255), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4URL1"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control261() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control261)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control261(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control398 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control398.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control398.SetDataBoundString(0, Global.System.Convert.ToString(ScriptUrlArgument(Eval("GenericField4")), Global.System.Globalization.CultureInfo.CurrentCulture))
        control398.SetDataBoundString(1, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) Is System.DBNull.Value Or Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString() = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField4"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control260(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control261

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control259() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control260), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4URL2"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control262() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4Date"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control265)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control265(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control401 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control401.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control401.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("GenericField5").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control264(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control265

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control263() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.CompiledBindableTemplateBuilder

        __ctrl1 = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control264), Nothing)
        __ctrl.ItemTemplate = CType(__ctrl1, System.Web.UI.ITemplate)
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control269() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control269)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control269(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim control402 As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(control402.BindingContainer, Global.Telerik.Web.UI.GridItem)
        control402.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Eval("GenericField5").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub


End Class
End Namespace
