Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control136(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control137()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control135() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __parser As System.Web.UI.ITemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control136), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control141() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control141)
        Return __ctrl

    End Function

    Public Sub __DataBind__control141(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField5").ToString),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control140() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me,Global.System.Web.UI.Page))
        __ctrl.ID = "MaskedGenericField5Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes.Add("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control141()
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBinding__control140)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control140(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",Me.Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField5").ToString), GetPasswordStrengthText2(Me.Eval("GenericField5").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) = "","false","true"),Boolean)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control142() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"&""">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <div class="""&"multiple"""&" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument="""&"")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control142)
        Return __ctrl

    End Function

    Public Sub __DataBind__control142(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) = "","none","block"),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField5").ToString),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}","GenericField5Password",System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control139(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))

        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control140()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control142()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control138() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __parser As System.Web.UI.ITemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control139), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5Password"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control145() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href="""&"javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"&""">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control145)
        Return __ctrl

    End Function

    Public Sub __DataBind__control145(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField5")),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) = "","none","block"),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control146() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me,Global.System.Web.UI.Page))
        __ctrl.ID = "LaunchURLImageGen5"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes.Add("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBinding__control146)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control146(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.Attributes.Add("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString,System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control147() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me,Global.System.Web.UI.Page))
        __ctrl.ID = "URLFillerGen5"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes.Add("title", "")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBinding__control147)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control147(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) = "","True","False"),Boolean)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control144(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control145()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control146()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         </a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control147()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control143() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __parser As System.Web.UI.ITemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control144), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5URL1"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control150() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href="""&"javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        __ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control150)
        Return __ctrl

    End Function

    Public Sub __DataBind__control150(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField5")),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString) = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField5"))),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control149(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control150()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control148() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __parser As System.Web.UI.ITemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control149), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5URL2"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control151() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "GenericField5"
        __ctrl.UniqueName = "GenericField5Date"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control154() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control154)
        Return __ctrl

    End Function

    Public Sub __DataBind__control154(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField6").ToString)),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control153(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control154()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control152() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __parser As System.Web.UI.ITemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control153), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control158() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control158)
        Return __ctrl

    End Function

    Public Sub __DataBind__control158(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField6").ToString),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me,Global.System.Web.UI.Page))
        __ctrl.ID = "MaskedGenericField6Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes.Add("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control158()
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBinding__control157)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}",Me.Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField6").ToString), GetPasswordStrengthText2(Me.Eval("GenericField6").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField6").ToString) = "","false","true"),Boolean)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"&""">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <div class="""&"multiple"""&" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument="""&"")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New EventHandler(AddressOf Me.__DataBind__control159)
        Return __ctrl

    End Function

End Class
End Namespace
