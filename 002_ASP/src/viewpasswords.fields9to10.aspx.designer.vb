Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''Control __BuildControl__control331.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = ctrl

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control332), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control336.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control336() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField9Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control337()
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control336
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control337.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control337() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control337
        Return ctrl
    End Function

    Public Sub __DataBind__control337(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField9").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __DataBinding__control336.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control336(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(CType(Eval("GenericField9").ToString, String)), GetPasswordStrengthText2(Eval("GenericField9").ToString), HttpUtility.HtmlEncode(Eval("UserName").ToString), HttpUtility.HtmlEncode(CType(Eval("Description").ToString, String))), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''Control __BuildControl__control338.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control338() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control338
        Return ctrl
    End Function

    Public Sub __DataBind__control338(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CType(Eval("GenericField9").ToString, String)), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password", HttpUtility.HtmlEncode(Eval("Title").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control335.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control335(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl0 As System.Web.UI.WebControls.LinkButton = __BuildControl__control336()
        __parser.AddParsedSubObject(__ctrl0)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control338()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''Control __BuildControl__control334.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = ctrl

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control335), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Password"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control341.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control341() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control341
        Return ctrl
    End Function

    Public Sub __DataBind__control341(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control342.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen9"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control342
        Return ctrl
    End Function

    '''<summary>
    '''Control __DataBinding__control342.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control342(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Attributes.Add("title", System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField9").ToString, System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control343.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As System.Web.UI.WebControls.Image
        Dim ctrl As New System.Web.UI.WebControls.Image()

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen9"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control343
        Return ctrl
    End Function

    '''<summary>
    '''Control __DataBinding__control343.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control343(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString) = "", "True", "False"), Boolean)
    End Sub

    '''<summary>
    '''Control __BuildControl__control340.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control340(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl0 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control341()

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl0)

        Dim __ctrl1 As System.Web.UI.WebControls.Image = __BuildControl__control342()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        "))

        Dim __ctrl3 As System.Web.UI.WebControls.Image = __BuildControl__control343()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

    End Sub

    '''<summary>
    '''Control __BuildControl__control339.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = ctrl

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control340), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9URL1"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control346.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control346() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control346
        Return ctrl
    End Function

    '''<summary>
    '''Control __DataBind__control346.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control346(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(CObj(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField9").ToString)) Is DBNull.Value Or DataBinder.Eval(Container.DataItem, "GenericField9").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField9"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control345.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control345(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl0 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control346()

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl0)

    End Sub

    '''<summary>
    '''Control __BuildControl__control344.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control344() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = ctrl

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control345), Nothing)
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9URL2"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control347.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control347() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Telerik.Web.UI.GridDateTimeColumn = New Telerik.Web.UI.GridDateTimeColumn()

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        __ctrl = ctrl

        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Date"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(System.DateTime)

        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True

        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control350.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control350() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control350
        Return ctrl
    End Function

    Public Sub __DataBind__control350(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField10").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control349.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control349(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl0 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control350()

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl0)

    End Sub

    '''<summary>
    '''Control __BuildControl__control348.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control348() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = ctrl

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control349), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        Return ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control354.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control354() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control354
        Return ctrl
    End Function

    Public Sub __DataBind__control354(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField10").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''Control __BuildControl__control353.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control353() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField10Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control354()
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control353
        Return ctrl
    End Function

    '''<summary>
    '''Control __DataBinding__control353.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control353(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Attributes.Add("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(CType(Eval("GenericField10").ToString, String)), GetPasswordStrengthText2(Eval("GenericField10").ToString), HttpUtility.HtmlEncode(Eval("UserName").ToString), HttpUtility.HtmlEncode(CType(Eval("Description").ToString, String))), System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString) = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''Control __BuildControl__control355.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control355() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control355
        Return ctrl
    End Function


End Class
End Namespace
