Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control314 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __tmp = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control315, Nothing)

        __ctrl.ItemTemplate = __tmp

        __ctrl.UniqueName = "UserName"

        __ctrl.DataField = "UserName"

        __ctrl.SortExpression = "UserName"

        __ctrl.HeaderText = "User Name"

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = false

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control322 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control322() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control322
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control322 method.
    '''</summary>
    Public Sub __DataBind__control322(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString()) = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("Description")))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control321 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control321(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control322()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control323 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control323(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)


    End Sub

    '''<summary>
    '''__BuildControl__control320 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control320() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __tmp = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control321, Nothing)

        __ctrl.ItemTemplate = __tmp

        __ctrl.DataField = "Description"

        __ctrl.UniqueName = "Description"

        __ctrl.SortExpression = "Description"

        __ctrl.HeaderText = "Description"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True
        Me.__BuildControl__control323(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control326 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control326
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control326 method.
    '''</summary>
    Public Sub __DataBinding__control326(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TargetControl As System.Web.UI.WebControls.Image
        TargetControl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(TargetControl.BindingContainer, Telerik.Web.UI.GridItem)
        TargetControl.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"ImageFileName").ToString()) = "","~/images/spacer.gif","~/images/LookupImages/" + System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"ImageFileName").ToString()))  , System.Globalization.CultureInfo.CurrentCulture)
        TargetControl.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem,"AccountType").ToString()  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control327 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control327() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control327
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control327 method.
    '''</summary>
    Public Sub __DataBind__control327(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccountType").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccountType").ToString()) = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("AccountType")))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control325 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control325(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.WebControls.Image = Me.__BuildControl__control326()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control327()

        __parser.AddParsedSubObject(__ctrl2)
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control325))
    End Sub

    '''<summary>
    '''__Render__control325 method.
    '''</summary>
    Private Sub __Render__control325(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)


        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        parameterContainer.Controls(0).RenderControl(__w)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        If (Session("ShowAccountTypeLabel") = True) Then

            parameterContainer.Controls(1).RenderControl(__w)
        End If

    End Sub

    '''<summary>
    '''__BuildControl__control324 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control324() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __tmp = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control325, Nothing)

        __ctrl.ItemTemplate = __tmp

        __ctrl.DataField = "AccountType"

        __ctrl.UniqueName = "AccountType"

        __ctrl.SortExpression = "AccountType"

        __ctrl.HeaderText = "Account Type"

        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True
        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.Visible = false

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control330 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control330
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control330 method.
    '''</summary>
    Public Sub __DataBind__control330(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")) , System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"URL").ToString()) = "","none","block")  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control331 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control331
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control331 method.
    '''</summary>
    Public Sub __DataBinding__control331(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TargetControl As System.Web.UI.WebControls.Image
        TargetControl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(TargetControl.BindingContainer, Telerik.Web.UI.GridItem)
        TargetControl.Attributes("title") = System.Convert.ToString(DataBinder.Eval(Container.DataItem,"URL").ToString()  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control332 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control332() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control332
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control332 method.
    '''</summary>
    Public Sub __DataBinding__control332(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TargetControl As System.Web.UI.WebControls.Image
        TargetControl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(TargetControl.BindingContainer, Telerik.Web.UI.GridItem)
        TargetControl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"URL").ToString()) = "","True","False")  ,Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control329 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control329(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control330()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl4 As System.Web.UI.WebControls.Image = Me.__BuildControl__control331()

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "))

        Dim __ctrl5 As System.Web.UI.WebControls.Image = Me.__BuildControl__control332()

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "))
    End Sub

    '''<summary>
    '''__BuildControl__control328 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __tmp = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control329, Nothing)

        __ctrl.ItemTemplate = __tmp

        __ctrl.UniqueName = "URLColumn"

        __ctrl.DataField = "URL"

        __ctrl.SortExpression = "URL"

        __ctrl.HeaderText = "URL"

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = false

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control335() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control335
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control335 method.
    '''</summary>
    Public Sub __DataBind__control335(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")) , System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"URL").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"URL").ToString()) = "","&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("URL")))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control334 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control334(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control335()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control333 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()

        Dim __tmp = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control334, Nothing)

        __ctrl.ItemTemplate = __tmp

        __ctrl.UniqueName = "URLColumn2"

        __ctrl.DataField = "URL"

        __ctrl.SortExpression = "URL"

        __ctrl.HeaderText = "URL"

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.Visible = false

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control341 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control341() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control341
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control341 method.
    '''</summary>
    Public Sub __DataBind__control341(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CType(Eval("Password"),String))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control340 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control341()

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control340
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control340 method.
    '''</summary>
    Public Sub __DataBinding__control340(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TargetControl As System.Web.UI.WebControls.LinkButton
        TargetControl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(TargetControl.BindingContainer, Telerik.Web.UI.GridItem)
        TargetControl.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}",Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Eval("Title")),"",MaskPassword(Eval("Password").ToString()),System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()),Eval("PasswordListID"),GetPasswordStrengthText2(Eval("Password").ToString()),System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()))  , System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control342 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control342
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control342 method.
    '''</summary>
    Public Sub __DataBind__control342(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119",CType(Eval("Password"),String))  , System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}","Password",System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()),System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()),Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()),Eval("PasswordListID"),System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()))  , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control339 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        __ctrl.Attributes("style") = "width: 100%;"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control340()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl4 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control342()

        __parser.AddParsedSubObject(__ctrl4)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control339
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control339 method.
    '''</summary>
    Public Sub __DataBinding__control339(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TargetControl As System.Web.UI.HtmlControls.HtmlGenericControl
        TargetControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(TargetControl.BindingContainer, Telerik.Web.UI.GridItem)
        TargetControl.Visible = CType(IIf(Eval("ProvideAccessReason") = "True","False","True")  ,Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control345 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control345() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control345
        Return __ctrl
    End Function

End Class
End Namespace
