Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control116() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control116

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control116 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control116(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField3")), Global.System.Globalization.CultureInfo.CurrentCulture))

        ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField3").ToString())Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField3").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control115(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control116)

    End Sub

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate=New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control115), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3URL2"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = Global.System.Type.GetType("System.String")
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Date"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = Global.System.Type.GetType("System.DateTime")
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control120() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        ctrl.SetStaticString(1, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control120

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control120 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control120(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField4").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control120)

    End Sub

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate=New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control119), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = Global.System.Type.GetType("System.String")
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control124() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)


        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control124

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control124 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control124(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField4").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control123() As Global.System.Web.UI.WebControls.LinkButton

        Dim internalCtrl As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "MaskedGenericField4Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style")="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        ctrl1 = Me.__BuildControl__control124

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(ctrl1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control123

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBinding__control123 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender,Global.System.Web.UI.WebControls.LinkButton)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField4").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField4").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)

        ctrl.Visible = Global.System.Convert.ToBoolean(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem,"GenericField4").ToString()) = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control125() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control125

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control125 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control125(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))

        ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField4").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))

        ctrl.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control122(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""+Global.Microsoft.VisualBasic.ChrW(13)+Global.Microsoft.VisualBasic.ChrW(10)+"                                            "))

        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = Me.__BuildControl__control123
        __parser.AddParsedSubObject(ctrl)

        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        ctrl1 = Me.__BuildControl__control125

        __parser.AddParsedSubObject(ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate=New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control122), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4Password"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = Global.System.Type.GetType("System.String")
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control128() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control128

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control128 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control128(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField4")), Global.System.Globalization.CultureInfo.CurrentCulture))

        ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control129() As Global.System.Web.UI.WebControls.Image

        Dim internalCtrl As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LaunchURLImageGen4"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style")="vertical-align: text-top;"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control129

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBinding__control129 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.Attributes("title") = Global.System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem,"GenericField4").ToString(), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130() As Global.System.Web.UI.WebControls.Image

        Dim internalCtrl As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "URLFillerGen4"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control130

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBinding__control130 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Image = CType(sender,Global.System.Web.UI.WebControls.Image)

        Dim BindingContainer As Telerik.Web.UI.GridItem
        BindingContainer = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.Visible = Global.System.Convert.ToBoolean(Global.Microsoft.VisualBasic.IIf(CBool(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(BindingContainer.DataItem,"GenericField4").ToString() = "")), "True", "False"))
    End Sub

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = Me.__BuildControl__control128

        __parser.AddParsedSubObject(ctrl)

        Dim ctrl1 As Global.System.Web.UI.WebControls.Image
        ctrl1 = Me.__BuildControl__control129

        __parser.AddParsedSubObject(ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""+Global.Microsoft.VisualBasic.ChrW(13)+Global.Microsoft.VisualBasic.ChrW(10)+"                                         </a>"+Global.Microsoft.VisualBasic.ChrW(13)+Global.Microsoft.VisualBasic.ChrW(10)+"                                        "))

        Dim ctrl2 As Global.System.Web.UI.WebControls.Image
        ctrl2 = Me.__BuildControl__control130
        __parser.AddParsedSubObject(ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(""+Global.Microsoft.VisualBasic.ChrW(13)+Global.Microsoft.VisualBasic.ChrW(10)+"                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate=New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control127), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4URL1"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = Global.System.Type.GetType("System.String")
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control133() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control133

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control133 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control133(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(ScriptUrlArgument(Me.Eval("GenericField4")), Global.System.Globalization.CultureInfo.CurrentCulture))

        ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField4").ToString())Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField4").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField4"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control132(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control133)

    End Sub

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate=New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control132), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4URL2"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = Global.System.Type.GetType("System.String")
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim internalCtrl As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4Date"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = Global.System.Type.GetType("System.DateTime")
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control137() As Global.System.Web.UI.DataBoundLiteralControl

        Dim internalCtrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        ctrl.SetStaticString(1, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control137

        internalCtrl = ctrl

        Return internalCtrl
    End Function

    '''<summary>
    '''__DataBind__control137 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control137(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField5").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField5").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

End Class
End Namespace
