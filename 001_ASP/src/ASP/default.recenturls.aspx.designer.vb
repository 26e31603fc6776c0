Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control228() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control229), Nothing)

        __ctrl.DataField = "Description"

        __ctrl.UniqueName = "Description"

        __ctrl.SortExpression = "Description"

        __ctrl.HeaderText = "Description"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        Me.__BuildControl__control231(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control234() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AccountTypeImage"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control234

        Return __ctrl
    End Function

    Public Sub __DataBinding__control234(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString) = "", "~/images/spacer.gif", "~/images/LookupImages/" + System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString), System.Globalization.CultureInfo.CurrentCulture)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString, System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control235 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(1, " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control235

        Return __ctrl
    End Function

    Public Sub __DataBind__control235(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("AccountType"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control233 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control233(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim image1 As Global.System.Web.UI.WebControls.Image

        image1 = Me.__BuildControl__control234()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(image1)

        Dim __parsedLiteral1 As Global.System.Web.UI.DataBoundLiteralControl
        __parsedLiteral1 = Me.__BuildControl__control235()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(__parsedLiteral1)

        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control233))
    End Sub

    Private Sub __Render__control233(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        parameterContainer.Controls(0).RenderControl(__w)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        If Session("ShowAccountTypeLabel") = True Then
            parameterContainer.Controls(1).RenderControl(__w)
        End If

    End Sub

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control232() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control233), Nothing)

        __ctrl.DataField = "AccountType"

        __ctrl.UniqueName = "AccountType"

        __ctrl.SortExpression = "AccountType"

        __ctrl.HeaderText = "Account Type"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.Visible = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control238 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control238() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_op" &
                "enBrWindow('")

        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")

        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control238

        Return __ctrl
    End Function

    Public Sub __DataBind__control238(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))

        dataBoundLiteralControl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control239 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control239() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LaunchURLImage"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ImageUrl = "/images/black-internet-16.png"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control239

        Return __ctrl
    End Function

    Public Sub __DataBinding__control239(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString, System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control240 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control240() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "URLFiller"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ImageUrl = "~/images/spacer.gif"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control240

        Return __ctrl
    End Function

    Public Sub __DataBinding__control240(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString) = "", "True", "False"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control237(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim dataBoundLiteralControl2 As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl2 = Me.__BuildControl__control238()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(dataBoundLiteralControl2)

        Dim image2 As Global.System.Web.UI.WebControls.Image

        image2 = Me.__BuildControl__control239()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(image2)

        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </a>" &
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))

        Dim image1 As Global.System.Web.UI.WebControls.Image

        image1 = Me.__BuildControl__control240()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(image1)

        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))
    End Sub

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control237), Nothing)

        __ctrl.UniqueName = "URLColumn"

        __ctrl.DataField = "URL"

        __ctrl.SortExpression = "URL"

        __ctrl.HeaderText = "URL"

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control243 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""jav" &
                "ascript: MM_openBrWindow('")

        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control243

        Return __ctrl
    End Function

    Public Sub __DataBind__control243(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))

        dataBoundLiteralControl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control242 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control242(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim dataBoundLiteralControl2 As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl2 = Me.__BuildControl__control243()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(dataBoundLiteralControl2)
    End Sub

    '''<summary>
    '''__BuildControl__control241 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control242), Nothing)

        __ctrl.UniqueName = "URLColumn2"

        __ctrl.DataField = "URL"

        __ctrl.SortExpression = "URL"

        __ctrl.HeaderText = "URL"

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control249 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control249

        Return __ctrl
    End Function

    Public Sub __DataBind__control249(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType(Eval("Password"), String)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MaskedPasswordButton"

        __ctrl.CssClass = "wordwrap"

        __ctrl.ToolTip = "Click to Show or Hide Password"

        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right:" &
            " 3px;")

        Dim dataBoundLiteralControl3 As Global.System.Web.UI.DataBoundLiteralControl

        dataBoundLiteralControl3 = Me.__BuildControl__control249()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(dataBoundLiteralControl3)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control248

        Return __ctrl
    End Function

    Public Sub __DataBinding__control248(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), "", MaskPassword(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), GetPasswordStrengthText2(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control250 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control250() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <d" &
                "iv class=""multiple"" id=""")

        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")

        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control250

        Return __ctrl
    End Function

    Public Sub __DataBind__control250(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CType(Eval("Password"), String)), System.Globalization.CultureInfo.CurrentCulture))

        dataBoundLiteralControl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.ID = "ProvideAccessReasonFalseDiv"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    "))

        Dim linkButton2 As Global.System.Web.UI.WebControls.LinkButton

        linkButton2 = Me.__BuildControl__control248()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(linkButton2)

        Dim dataBoundLiteralControl3 As Global.System.Web.UI.DataBoundLiteralControl

        dataBoundLiteralControl3 = Me.__BuildControl__control250()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(dataBoundLiteralControl3)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control247

        Return __ctrl
    End Function

    Public Sub __DataBinding__control247(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.Visible = CType(IIf(Eval("ProvideAccessReason") = "True", "False", "True"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control253() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control253

        Return __ctrl
    End Function

    Public Sub __DataBind__control253(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim dataBoundLiteralControl As Global.System.Web.UI.DataBoundLiteralControl
        dataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem = CType(dataBoundLiteralControl.BindingContainer, Telerik.Web.UI.GridItem)

        dataBoundLiteralControl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType(Eval("Password"), String)), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control252() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "MaskedPasswordButton2"

        __ctrl.CssClass = "wordwrap"

        __ctrl.ToolTip = "Click to Show or Hide Password"

        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right:" &
            " 3px;")

        Dim dataBoundLiteralControl3 As Global.System.Web.UI.DataBoundLiteralControl

        dataBoundLiteralControl3 = Me.__BuildControl__control253()
        CType(__ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(dataBoundLiteralControl3)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control252

        Return __ctrl
    End Function

    Public Sub __DataBinding__control252(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CType(Eval("Password"), String)), GetPasswordStrengthText2(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control254() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <d" &
                "iv class=""multiple2"" id=""")

        __ctrl.SetStaticString(1, """ hiddenvalues=""")

        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); " &
                "return false;"">")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control254

        Return __ctrl
    End Function

End Class
End Namespace
