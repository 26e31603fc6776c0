Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Public Sub __DataBind__control355(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString())="","none","block"),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField10").ToString),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}","GenericField10Password",System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()),Me.Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control352(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))

        Dim __ctrl1 As System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control353()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control355()
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control352, Nothing)
        __ctrl.DataField = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "GenericField10Password"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Field 10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = CType((System.Type.GetType("System.String")),System.Type)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control358

        Return __ctrl
    End Function

    Public Sub __DataBind__control358(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptHrefArgument(Me.Eval("GenericField10")),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString())="","none","block"),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    Private Shared Function ScriptHrefArgument(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
        Return System.Web.HttpUtility.HtmlEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control359() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImageGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control359

        Return __ctrl
    End Function

    Public Sub __DataBinding__control359(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString(),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control360() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFillerGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control360

        Return __ctrl
    End Function

    Public Sub __DataBinding__control360(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString())="","True","False"),System.Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control357(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control358()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control359()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         </a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control360()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control357, Nothing)
        __ctrl.DataField = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "GenericField10URL1"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Field 10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = CType((System.Type.GetType("System.String")),System.Type)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        __ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control363

        Return __ctrl
    End Function

    Public Sub __DataBind__control363(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptHrefArgument(Me.Eval("GenericField10")),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()="","&nbsp;",System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField10"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control362(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control361() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control362, Nothing)
        __ctrl.DataField = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "GenericField10URL2"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Field 10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = CType((System.Type.GetType("System.String")),System.Type)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control364() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn

        CType(__ctrl,Telerik.Web.UI.GridBoundColumn).DataField = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "GenericField10Date"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "GenericField10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Field 10"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = CType((System.Type.GetType("System.DateTime")),System.Type)
        CType(__ctrl,Telerik.Web.UI.GridEditableColumn).ConvertEmptyStringToNull = true
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control367() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AccountTypeImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control367

        Return __ctrl
    End Function

    Public Sub __DataBinding__control367(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())="","~/images/spacer.gif","~/images/LookupImages/" & System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())),System.Globalization.CultureInfo.CurrentCulture)
        target.Attributes("title") = System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString(),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control368() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(1, " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control368

        Return __ctrl
    End Function

    Public Sub __DataBind__control368(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString())="","&nbsp;",System.Web.HttpUtility.HtmlEncode(Me.Eval("AccountType"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control366(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control367()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control368()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control366))

    End Sub

    Private Sub __Render__control366(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

        __w.Write(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            ")
        If (Session("ShowAccountTypeLabel") = True) Then
            parameterContainer.Controls(1).RenderControl(__w)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control366, Nothing)
        __ctrl.DataField = "AccountType"
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "AccountType"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "AccountType"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "Account Type"
        CType(__ctrl,Telerik.Web.UI.GridColumn).DataType = CType((System.Type.GetType("System.String")),System.Type)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        CType(__ctrl,Telerik.Web.UI.GridEditableColumn).AllowFiltering = false
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control371() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control371

        Return __ctrl
    End Function

    Public Sub __DataBind__control371(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(ScriptHrefArgument(Me.Eval("URL")),System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString())="","none","block"),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control372() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control372

        Return __ctrl
    End Function

    Public Sub __DataBinding__control372(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = System.Convert.ToString(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString(),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control373() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control373

        Return __ctrl
    End Function

    Public Sub __DataBinding__control373(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString())="","True","False"),System.Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control370(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control372()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                         </a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3 = Me.__BuildControl__control373()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        "))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control370, Nothing)
        CType(__ctrl,Telerik.Web.UI.GridColumn).UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        CType(__ctrl,Telerik.Web.UI.GridColumn).SortExpression = "URL"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderText = "URL"
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        CType(__ctrl,Telerik.Web.UI.GridColumn).Visible = false
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control376() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                ")
        __ctrl.SetStaticString(2, "</a>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control376

        Return __ctrl
    End Function


End Class
End Namespace
