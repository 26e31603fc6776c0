Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBind__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control376(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString) = ""), "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control375(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control376()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control374() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.SortExpression = "URL"
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control375, Nothing)

        __ctrl.Visible = false
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.AutoPostBackOnFilter = true
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control381() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control381
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control381(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType(Eval("Password"),String)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control380() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.Attributes.Add("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        __ctrl.CssClass = "wordwrap"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control381()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control380
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control380(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", _
            Eval("PasswordID"), _
            HttpUtility.HtmlEncode(Eval("Title").ToString),"", _
            MaskPassword(CType(Eval("Password"),String)), _
            GetPasswordStrengthText(Eval("PasswordStrength").ToString), _
            HttpUtility.HtmlEncode(Eval("UserName").ToString), _
            HttpUtility.HtmlEncode(Eval("Description").ToString)) _
            , System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control382() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, vbCrLf & "                                                <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control382
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control382(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CType(Eval("Password"),String)), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", _
            HttpUtility.HtmlEncode(Eval("Title").ToString), _
            HttpUtility.HtmlEncode(Eval("Description").ToString), _
            Eval("PasswordID"), _
            HttpUtility.HtmlEncode(Eval("UserName").ToString)) _
            , System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control379() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        __ctrl.Attributes.Add("style", "width: 100%;")

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton = __BuildControl__control380()
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control382()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control379
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control379(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.Visible = CType(IIf((Session.Item("ProvideAccessReason") = "True"), "False", "True"),Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control385() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control385
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control385(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType(Eval("Password"),String)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control384() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.Attributes.Add("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        __ctrl.CssClass = "wordwrap"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control385()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control384
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control384(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", _
            Eval("PasswordID"), _
            HttpUtility.HtmlEncode(Eval("Title").ToString),"", _
            MaskPassword(CType(Eval("Password"),String)), _
            GetPasswordStrengthText(Eval("PasswordStrength").ToString), _
            HttpUtility.HtmlEncode(Eval("UserName").ToString), _
            HttpUtility.HtmlEncode(Eval("Description").ToString)) _
            , System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control386() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, vbCrLf & "                                                <div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenValues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return" & _
                " false;"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control386
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control386(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", _
            HttpUtility.HtmlEncode(Eval("Title").ToString), _
            HttpUtility.HtmlEncode(Eval("Description").ToString), _
            Eval("PasswordID"), _
            HttpUtility.HtmlEncode(Eval("UserName").ToString)) _
            , System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control383() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        __ctrl.Attributes.Add("style", "width: 100%;")

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton = __BuildControl__control384()
        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control386()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(__ctrl2)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control383
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control383 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control383(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.Visible = CType(IIf((Session.Item("ProvideAccessReason") = "True"), "True", "False"),Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control388() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                               ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control388
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control388 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control388(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Password").ToString) = ""), "&nbsp;", MaskPassword(CType(Eval("Password"),String))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control389() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "MaskImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-mask-16.png"
        __ctrl.Attributes.Add("Style", "vertical-align: text-top;")
        __ctrl.Attributes.Add("title", "This password is intentially masked and hidden from all users.")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control387 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control387() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordHidden"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control388()
        Dim __ctrl2 As System.Web.UI.WebControls.Image = __BuildControl__control389()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                               "))
        Return __ctrl

    End Function


    '''<summary>
    '''__BuildControl__control391 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control391() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As New System.Web.UI.WebControls.ImageButton

        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "CheckedOutImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        __ctrl.Attributes.Add("Style", "vertical-align: text-top;")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control392() As Telerik.Web.UI.RadToolTip

        Dim __ctrl As New Telerik.Web.UI.RadToolTip

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckedOutToolTip"
        __ctrl.TargetControlID = "CheckedOutImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = true
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control390() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"

        Dim __ctrl1 As System.Web.UI.WebControls.ImageButton = __BuildControl__control391()
        Dim __ctrl2 As Telerik.Web.UI.RadToolTip = __BuildControl__control392()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                Checked Out&nbsp;&nbsp;"))
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control393 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control393() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                Requires Checkout" & vbCrLf & "                                            "))
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control395 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control395() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control395
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control395 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control395(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Password").ToString) = ""), "&nbsp;", MaskPassword(CType(Eval("Password"),String))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control394 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control394() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "MaskedPasswordAdminAreaDiv"
        __ctrl.Visible = false

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control395()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control378(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control379()
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control383()
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control387()
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control390()
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control393()
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control394()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl.SetRenderMethodDelegate(AddressOf __Render__control378)

    End Sub

    Private Sub __Render__control378(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "                                            ")
        If (Session.Item("HidePasswords") = False) Then
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                                                                         " & vbCrLf & "                                            ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                            ")
        Else
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "                                            ")
        End If
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write(vbCrLf & "                                            " & vbCrLf & "                                            ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write(vbCrLf & vbCrLf & "                                            ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write(vbCrLf & vbCrLf & "                                        ")
    End Sub

    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control377() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.DataField = "Password"
        __ctrl.UniqueName = "Password"
        __ctrl.HeaderText = "Password"
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control378, Nothing)

        __ctrl.AllowFiltering = false
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control398 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control398() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes.Add("style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control398
        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control398 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control398(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(DataBinder.Eval(Container.DataItem, "PasswordStrength").ToString), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

End Class
End Namespace
