Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control94() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCr & Chr(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & vbCr & Chr(10) & "                                                ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control94

        Return ctrl

    End Function

    Public Sub __DataBind__control94(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control95() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen2"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control95

        Return ctrl

    End Function

    Public Sub __DataBinding__control95(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField2").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control96() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen2"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control96

        Return ctrl

    End Function

    Public Sub __DataBinding__control96(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "True", "False")

    End Sub

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control93(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl1 = Me.__BuildControl__control94()

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control95()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCr & Chr(10) & "                                         </a>" & vbCr & Chr(10) & "                                        "))

        __ctrl3 = Me.__BuildControl__control96()

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCr & Chr(10) & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control93), Nothing)
        ctrl.DataField = "GenericField2"
        ctrl.UniqueName = "GenericField2URL1"
        ctrl.SortExpression = "GenericField2"
        ctrl.HeaderText = "Field 2"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control99() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCr & Chr(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCr & Chr(10) & "                                                ")
        ctrl.SetStaticString(2, "</a>" & vbCr & Chr(10) & "                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control99

        Return ctrl

    End Function

    Public Sub __DataBind__control99(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField2"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control98(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl1 = Me.__BuildControl__control99()

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control97() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control98), Nothing)
        ctrl.DataField = "GenericField2"
        ctrl.UniqueName = "GenericField2URL2"
        ctrl.SortExpression = "GenericField2"
        ctrl.HeaderText = "Field 2"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control100() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl.DataField = "GenericField2"
        ctrl.UniqueName = "GenericField2Date"
        ctrl.SortExpression = "GenericField2"
        ctrl.HeaderText = "Field 2"
        ctrl.DataType = GetType(Date)
        ctrl.ConvertEmptyStringToNull = True
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = True

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCr & Chr(10) & "                                            ")
        ctrl.SetStaticString(1, vbCr & Chr(10) & "                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control103

        Return ctrl

    End Function

    Public Sub __DataBind__control103(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control102(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl1 = Me.__BuildControl__control103()

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control101() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control102), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control107

        Return ctrl

    End Function

    Public Sub __DataBind__control107(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField3").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.WebControls.LinkButton

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField3Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = Me.__BuildControl__control107()

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control106

        Return ctrl

    End Function

    Public Sub __DataBinding__control106(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton

        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField3").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField3").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCr & Chr(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & vbCr & Chr(10) & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCr & Chr(10) & "                                            </div>" & vbCr & Chr(10) & "                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control108

        Return ctrl

    End Function

    Public Sub __DataBind__control108(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField3").ToString), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control105(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCr & Chr(10) & "                                            "))

        __ctrl1 = Me.__BuildControl__control106()

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control108()

        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control104() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control105), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Password"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCr & Chr(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & vbCr & Chr(10) & "                                                ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control111

        Return ctrl

    End Function

    Public Sub __DataBind__control111(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen3"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control112

        Return ctrl

    End Function

    Public Sub __DataBinding__control112(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField3").ToString, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.WebControls.Image

        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen3"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control113

        Return ctrl

    End Function

    Public Sub __DataBinding__control113(sender As Object, e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        target.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField3").ToString) = "", "True", "False")
    End Sub

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control110(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2, __ctrl3 As Global.System.Web.UI.WebControls.Image
        Dim __parser As Global.System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __ctrl1 = Me.__BuildControl__control111()

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control112()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCr & Chr(10) & "                                         </a>" & vbCr & Chr(10) & "                                        "))

        __ctrl3 = Me.__BuildControl__control113()

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCr & Chr(10) & "                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control110), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3URL1"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = True
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return ctrl

    End Function

End Class
End Namespace
