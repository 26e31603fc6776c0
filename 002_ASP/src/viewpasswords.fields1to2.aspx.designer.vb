Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control202 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control202
        __BuildControl__control202 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control202 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control202(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField1").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control199 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __parser.AddParsedSubObject(Me.__BuildControl__control200)
        __parser.AddParsedSubObject(Me.__BuildControl__control202)
    End Sub

    '''<summary>
    '''__BuildControl__control198 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control199), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Password"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control198 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control205 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control205
        __BuildControl__control205 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control205 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control205(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("GenericField1")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control206 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen1"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control206
        __BuildControl__control206 = __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control206 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBinding__control206(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem, "GenericField1").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen1"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control207
        __BuildControl__control207 = __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control207 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBinding__control207(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "True", "False"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control204 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control204(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control205()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.__BuildControl__control206)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControl__control207)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control203 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control204), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1URL1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __BuildControl__control203 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control210 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control210
        __BuildControl__control210 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control210 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control210(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("GenericField1")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField1"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control210()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control209), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1URL2"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control208 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Date"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control211 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control214() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control214
        __BuildControl__control214 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control214 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control214(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control213 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control213(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control214()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control213), Nothing)
        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control212 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control218
        __BuildControl__control218 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control218 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control218(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField2").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control217 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedGenericField2Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control218()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control217
        __BuildControl__control217 = __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control217 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBinding__control217(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField2").ToString()), GetPasswordStrengthText2(Eval("GenericField2").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString()) = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control219
        __BuildControl__control219 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control219 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control219(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField2").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control216(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __parser.AddParsedSubObject(Me.__BuildControl__control217)
        __parser.AddParsedSubObject(Me.__BuildControl__control219)
    End Sub

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control216), Nothing)
        __ctrl.DataField = "GenericField2"
        __ctrl.UniqueName = "GenericField2Password"
        __ctrl.SortExpression = "GenericField2"
        __ctrl.HeaderText = "Field 2"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control215 = __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control222
        __BuildControl__control222 = __ctrl
    End Function

    '''<summary>
    '''__DataBind__control222 method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    Public Sub __DataBind__control222(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("GenericField2")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField2").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control223 builder method.
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method. The only reason it exists
    '''is so page developers can add new content to the DataBinding or
    '''ControlBuilder events without modifying designer code.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen2"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control223
        __BuildControl__control223 = __ctrl
    End Function

    Private Shared Function ScriptUrlArgument(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)
        Return HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(If(text, "")).Replace("%", "%25"))
    End Function

End Class
End Namespace
