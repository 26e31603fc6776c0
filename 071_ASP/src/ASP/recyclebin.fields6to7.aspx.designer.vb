Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    Public Sub __DataBind__control159(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "none", "block") , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString( Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField6").ToString()) , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Global.System.Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField6Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())) , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control156(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control157
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control159
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control155() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control156), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6Password"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control162)
        Return __ctrl
    End Function

    Public Sub __DataBind__control162(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( ScriptUrlArgument(Eval("GenericField6")) , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "none", "block") , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    Private Function ScriptUrlArgument(ByVal value As Object) As String
        Dim text As String = Global.System.Convert.ToString(value, Global.System.Globalization.CultureInfo.InvariantCulture)
        Return HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function

    '''<summary>
    '''LaunchURLImageGen6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen6"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control163)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control163(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = Global.System.Convert.ToString( DataBinder.Eval(Container.DataItem, "GenericField6").ToString() , Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''URLFillerGen6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen6"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control164)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control164(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = "", "True", "False"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control161(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control162
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctl)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control163
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         </a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))
        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control164
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control161), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL1"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        __ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control167)
        Return __ctrl
    End Function

    Public Sub __DataBind__control167(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( ScriptUrlArgument(Eval("GenericField6")) , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString( IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) Is DBNull.Value) Or (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField6").ToString()) = ""), "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField6"))) , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control166(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control167
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctl)
    End Sub

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control166), Nothing)
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL2"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6Date"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6 - Date"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control171)
        Return __ctrl
    End Function

    Public Sub __DataBind__control171(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField7").ToString())) , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control171
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctl)
    End Sub

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control170), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control175)
        Return __ctrl
    End Function

    Public Sub __DataBind__control175(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( MaskPassword(Eval("GenericField7").ToString()) , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''MaskedGenericField7Button control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField7Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control175
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control174)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control174(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton
        target = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = Global.System.Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField7").ToString()), GetPasswordStrengthText2(Eval("GenericField7").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) , Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "false", "true"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control176)
        Return __ctrl
    End Function

    Public Sub __DataBind__control176(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "none", "block") , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString( Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField7").ToString()) , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Global.System.Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField7Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())) , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control173(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control174
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control176
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control173), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Password"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control179() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control179)
        Return __ctrl
    End Function

    Public Sub __DataBind__control179(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString( ScriptUrlArgument(Eval("GenericField7")) , Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString( IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField7").ToString()) = "", "none", "block") , Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''LaunchURLImageGen7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen7"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control180)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = Global.System.Convert.ToString( DataBinder.Eval(Container.DataItem, "GenericField7").ToString() , Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

End Class
End Namespace
