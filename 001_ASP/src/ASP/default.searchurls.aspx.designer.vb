Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Public Sub __DataBinding__control142(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(DataBinder.Eval(Container.DataItem, "AccountType").ToString(), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(1, " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control143

        Return ctrl
    End Function

    Public Sub __DataBind__control143(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is DBNull.Value Or Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", Web.HttpUtility.HtmlEncode(Eval("AccountType"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control142)

        __parser.AddParsedSubObject(__BuildControl__control143)

        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control141))

    End Sub

    Private Sub __Render__control141(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        parameterContainer.Controls(0).RenderControl(__w)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        If (Session("ShowAccountTypeLabel") = True) Then

            parameterContainer.Controls(1).RenderControl(__w)

        End If

    End Sub

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control141, Nothing)

        ctrl.DataField = "AccountType"

        ctrl.UniqueName = "AccountType"

        ctrl.SortExpression = "AccountType"

        ctrl.HeaderText = "Account Type"

        ctrl.DataType = GetType(String)

        ctrl.AutoPostBackOnFilter = True

        ctrl.AllowFiltering = False

        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.Visible = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")

        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")

        ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control146

        Return ctrl
    End Function

    Public Sub __DataBind__control146(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "LaunchURLImage"

        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.ImageUrl = "/images/black-internet-16.png"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control147

        Return ctrl
    End Function

    Public Sub __DataBinding__control147(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(DataBinder.Eval(Container.DataItem, "URL").ToString(), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "URLFiller"

        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)

        ctrl.ImageUrl = "~/images/spacer.gif"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control148

        Return ctrl
    End Function

    Public Sub __DataBinding__control148(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control145(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control146)

        __parser.AddParsedSubObject(Me.__BuildControl__control147)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))

        __parser.AddParsedSubObject(Me.__BuildControl__control148)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))

    End Sub

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control145, Nothing)

        ctrl.UniqueName = "URLColumn"

        ctrl.DataField = "URL"

        ctrl.SortExpression = "URL"

        ctrl.HeaderText = "URL"

        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        ctrl.AutoPostBackOnFilter = True

        ctrl.Visible = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")

        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control151

        Return ctrl
    End Function

    Public Sub __DataBind__control151(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) Is DBNull.Value Or Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", Web.HttpUtility.HtmlEncode(Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control150(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control151)

    End Sub

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control150, Nothing)

        ctrl.UniqueName = "URLColumn2"

        ctrl.DataField = "URL"

        ctrl.SortExpression = "URL"

        ctrl.HeaderText = "URL"

        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        ctrl.AutoPostBackOnFilter = True

        ctrl.Visible = False

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control157

        Return ctrl
    End Function

    Public Sub __DataBind__control157(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "MaskedPasswordButton"

        ctrl.CssClass = "wordwrap"

        ctrl.ToolTip = "Click to Show or Hide Password"

        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padd" & _
                "ing-right: 3px;")

        Dim propertyBuilder As Global.System.Web.UI.DataBoundLiteralControl

        propertyBuilder = __BuildControl__control157

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(propertyBuilder)


        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control156

        Return ctrl
    End Function

    Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton

        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("Password").ToString()), Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple"" id=""")

        ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")

        ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control158

        Return ctrl
    End Function

    Public Sub __DataBind__control158(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {"Password", Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), GetPasswordStrengthText2(Eval("Password").ToString()), Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.ID = "ProvideAccessReasonFalseDiv"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control156)

        __parser.AddParsedSubObject(Me.__BuildControl__control158)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control155

        Return ctrl
    End Function

    Public Sub __DataBinding__control155(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(Eval("ProvideAccessReason") = "True", "False", "True"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control161

        Return ctrl
    End Function

    Public Sub __DataBind__control161(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.ApplyStyleSheetSkin(Me.Page)

        ctrl.ID = "MaskedPasswordButton2"

        ctrl.CssClass = "wordwrap"

        ctrl.ToolTip = "Click to Show or Hide Password"

        ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padd" & _
                "ing-right: 3px;")

        Dim propertyBuilder As Global.System.Web.UI.DataBoundLiteralControl

        propertyBuilder = __BuildControl__control161

        Dim parser As Global.System.Web.UI.IParserAccessor

        parser = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(propertyBuilder)


        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control160

        Return ctrl
    End Function

    Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton

        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", New Object() {Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple2"" id=""")

        ctrl.SetStaticString(1, """ hiddenvalues=""")

        ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control162

        Return ctrl
    End Function

    Public Sub __DataBind__control162(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(Web.HttpUtility.HtmlEncode(Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", New Object() {"Password", Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())}), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.ID = "ProvideAccessReasonTrueDiv"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control160)

        __parser.AddParsedSubObject(Me.__BuildControl__control162)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control159

        Return ctrl
    End Function

    ' A value for the script string of a javascript: link: script-string encoded, with % kept as %25
    ' because the link is percent-decoded before it runs, then HTML-encoded for the attribute.
    Private Shared Function ScriptUrlArgument(ByVal value As Object) As String
        Return Web.HttpUtility.HtmlEncode(Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function

End Class
End Namespace
