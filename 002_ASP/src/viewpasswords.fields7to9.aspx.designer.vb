Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWi" & _
                "ndow('")

        __lc2.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " _
                )

        __lc2.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control312)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control312(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField7")), System.Globalization.CultureInfo.CurrentCulture))

        __lc2.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "GenericField7").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField7"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control311(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.__BuildControl__control312)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __tt2 As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn

        __tt2.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control311), Nothing)

        __tt2.DataField = "GenericField7"

        __tt2.UniqueName = "GenericField7URL2"

        __tt2.SortExpression = "GenericField7"

        __tt2.HeaderText = "Field 7"

        __tt2.DataType = Global.System.Type.GetType("System.String")

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        Dim __tt2 As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn

        __tt2.DataField = "GenericField7"

        __tt2.UniqueName = "GenericField7Date"

        __tt2.SortExpression = "GenericField7"

        __tt2.HeaderText = "Field 7"

        __tt2.DataType = Global.System.Type.GetType("System.DateTime")

        __tt2.ConvertEmptyStringToNull = True

        __tt2.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control316() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        __lc2.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control316)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control316(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control315(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.__BuildControl__control316)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __tt2 As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn

        __tt2.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control315), Nothing)

        __tt2.DataField = "GenericField8"

        __tt2.UniqueName = "GenericField8"

        __tt2.SortExpression = "GenericField8"

        __tt2.HeaderText = "Field 8"

        __tt2.DataType = Global.System.Type.GetType("System.String")

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control320)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control320(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField8").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control319() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        Dim __lb2 As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton

        __lb2.TemplateControl = Me

        __lb2.ApplyStyleSheetSkin(Me)

        __lb2.ID = "MaskedGenericField8Button"

        __lb2.CssClass = "wordwrap"

        __lb2.ToolTip = "Click to Show or Hide Password"

        __lb2.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"

        CType(__lb2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control320()

        Dim __parser As System.Web.UI.IParserAccessor = __lb2

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __lb2.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control319)

        __ctrl = __lb2

        Return __ctrl

    End Function

    Public Sub __DataBinding__control319(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField8").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField8").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        __lc2.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "false", "true")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(4, 3)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" s" & _
                "tyle=""display: ")

        __lc2.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")

        __lc2.SetStaticString(2, "' clipValue="""" commandargument=""")

        __lc2.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control321)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control321(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

        __lc2.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField8").ToString()), System.Globalization.CultureInfo.CurrentCulture))

        __lc2.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField8Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control318(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim LaunchURLPasswordGen8 As System.Web.UI.WebControls.LinkButton

        LaunchURLPasswordGen8 = Me.__BuildControl__control319()

        __parser.AddParsedSubObject(LaunchURLPasswordGen8)

        Dim d_clip_containerGeneric8Password As System.Web.UI.DataBoundLiteralControl

        d_clip_containerGeneric8Password = Me.__BuildControl__control321()

        __parser.AddParsedSubObject(d_clip_containerGeneric8Password)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control317() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __tt2 As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn

        __tt2.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control318), Nothing)

        __tt2.DataField = "GenericField8"

        __tt2.UniqueName = "GenericField8Password"

        __tt2.SortExpression = "GenericField8"

        __tt2.HeaderText = "Field 8"

        __tt2.DataType = Global.System.Type.GetType("System.String")

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWi" & _
                "ndow('")

        __lc2.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")

        __lc2.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " _
                )

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control324)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control324(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField8")), System.Globalization.CultureInfo.CurrentCulture))

        __lc2.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image
        Dim __img2 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image

        __img2.TemplateControl = Me

        __img2.ApplyStyleSheetSkin(Me)

        __img2.ID = "LaunchURLImageGen8"

        __img2.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)

        __img2.ImageUrl = "/images/black-internet-16.png"

        CType(__img2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        AddHandler __img2.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control325)

        __ctrl = __img2

        Return __ctrl

    End Function

    Public Sub __DataBinding__control325(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField8").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image
        Dim __img2 As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image

        __img2.TemplateControl = Me

        __img2.ApplyStyleSheetSkin(Me)

        __img2.ID = "URLFillerGen8"

        __img2.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)

        __img2.ImageUrl = "~/images/spacer.gif"

        CType(__img2, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")

        AddHandler __img2.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control326)

        __ctrl = __img2

        Return __ctrl

    End Function

    Public Sub __DataBinding__control326(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) = "", "True", "False")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control323(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control324
        __parser.AddParsedSubObject(__ctrl1)

        Dim LaunchURLImageGen8 As System.Web.UI.WebControls.Image

        LaunchURLImageGen8 = Me.__BuildControl__control325()

        __parser.AddParsedSubObject(LaunchURLImageGen8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

        Dim URLFillerGen8 As System.Web.UI.WebControls.Image

        URLFillerGen8 = Me.__BuildControl__control326()

        __parser.AddParsedSubObject(URLFillerGen8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __tt2 As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn

        __tt2.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control323), Nothing)

        __tt2.DataField = "GenericField8"

        __tt2.UniqueName = "GenericField8URL1"

        __tt2.SortExpression = "GenericField8"

        __tt2.HeaderText = "Field 8"

        __tt2.DataType = Global.System.Type.GetType("System.String")

        __tt2.AutoPostBackOnFilter = True

        __tt2.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __tt2.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWi" & _
                "ndow('")

        __lc2.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " _
                )

        __lc2.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control329)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control329(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField8")), System.Globalization.CultureInfo.CurrentCulture))

        __lc2.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField8").ToString()) Is System.DBNull.Value Or DataBinder.Eval(Container.DataItem, "GenericField8").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control328(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.__BuildControl__control329)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        Dim __tt2 As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn

        __tt2.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control328), Nothing)

        __tt2.DataField = "GenericField8"

        __tt2.UniqueName = "GenericField8URL2"

        __tt2.SortExpression = "GenericField8"

        __tt2.HeaderText = "Field 8"

        __tt2.DataType = Global.System.Type.GetType("System.String")

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        Dim __tt2 As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn

        __tt2.DataField = "GenericField8"

        __tt2.UniqueName = "GenericField8Date"

        __tt2.SortExpression = "GenericField8"

        __tt2.HeaderText = "Field 8"

        __tt2.DataType = Global.System.Type.GetType("System.DateTime")

        __tt2.ConvertEmptyStringToNull = True

        __tt2.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)

        __tt2.AutoPostBackOnFilter = True

        __ctrl = __tt2

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __lc2.TemplateControl = Me

        __lc2.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        __lc2.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")

        AddHandler __lc2.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control333)

        __ctrl = __lc2

        Return __ctrl

    End Function

    Public Sub __DataBind__control333(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __lc2 As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__lc2.BindingContainer, Telerik.Web.UI.GridItem)

        __lc2.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField9").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control332(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.__BuildControl__control333)

    End Sub

End Class
End Namespace
