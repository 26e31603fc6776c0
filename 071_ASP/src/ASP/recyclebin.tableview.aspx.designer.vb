Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control241), Nothing)
        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.Visible = false
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control247() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control247)
        Return __ctrl

    End Function

    Public Sub __DataBind__control247(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(ScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(IIf(((CObj(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString())) Is DBNull.Value) Or (Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "")), CObj("&nbsp;"), CObj(Global.System.Web.HttpUtility.HtmlEncode(Eval("URL")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control246(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control247
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(ctrl)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control246), Nothing)
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.Visible = false
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control252)
        Return __ctrl

    End Function

    Public Sub __DataBind__control252(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control251() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control252
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(ctrl)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBinding__control251)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control251(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), Eval("Title"), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control253() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control253)
        Return __ctrl

    End Function

    Public Sub __DataBind__control253(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", Global.System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control250() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordHidden"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control251
        parser.AddParsedSubObject(ctrl)
        Dim ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control253
        parser.AddParsedSubObject(ctrl1)
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control255() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control255)
        Return __ctrl

    End Function

    Public Sub __DataBind__control255(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", CObj("&nbsp;"), CObj(MaskPassword(CStr(Eval("Password"))))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "MaskedPassword"
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control255
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(ctrl)
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control256() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                Requires Checkout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control249(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control250
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(ctrl)
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control254
        parser.AddParsedSubObject(ctrl1)
        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control256
        parser.AddParsedSubObject(ctrl2)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __Render__control249))

    End Sub

    Private Sub __Render__control249(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 ")
        If Session("HidePasswords") = False Then
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Else
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        End If
        __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control249), Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password"
        __ctrl.DataField = "Password"
        __ctrl.AllowFiltering = false
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control259() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBinding__control259)
        Return __ctrl

    End Function

    Public Sub __DataBinding__control259(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer, Global.Telerik.Web.UI.GridItem)
        __ctrl.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        __ctrl.AlternateText = System.Convert.ToString(GetPasswordStrengthText(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control258(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim ctrl As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control259
        parser.AddParsedSubObject(ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control258), Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = false
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(Date)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AllowFiltering = true
        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control36(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

        Dim column As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control37
        __ctrl.Add(column)
        Dim column1 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control46
        __ctrl.Add(column1)
        Dim column2 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control50
        __ctrl.Add(column2)
        Dim column3 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control58
        __ctrl.Add(column3)
        Dim column4 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control64
        __ctrl.Add(column4)
        Dim column5 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control67
        __ctrl.Add(column5)
        Dim column6 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control70
        __ctrl.Add(column6)
        Dim column7 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control75
        __ctrl.Add(column7)
        Dim column8 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control80
        __ctrl.Add(column8)
        Dim column9 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control83
        __ctrl.Add(column9)
        Dim column10 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control84
        __ctrl.Add(column10)
        Dim column11 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control87
        __ctrl.Add(column11)
        Dim column12 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control92
        __ctrl.Add(column12)
        Dim column13 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control97
        __ctrl.Add(column13)
        Dim column14 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control100
        __ctrl.Add(column14)
        Dim column15 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control101
        __ctrl.Add(column15)
        Dim column16 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control104
        __ctrl.Add(column16)
        Dim column17 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control109
        __ctrl.Add(column17)
        Dim column18 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control114
        __ctrl.Add(column18)
        Dim column19 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control117
        __ctrl.Add(column19)
        Dim column20 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control118
        __ctrl.Add(column20)
        Dim column21 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control121
        __ctrl.Add(column21)
        Dim column22 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control126
        __ctrl.Add(column22)
        Dim column23 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control131
        __ctrl.Add(column23)
        Dim column24 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control134
        __ctrl.Add(column24)
        Dim column25 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control135
        __ctrl.Add(column25)
        Dim column26 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control138
        __ctrl.Add(column26)
        Dim column27 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control143
        __ctrl.Add(column27)
        Dim column28 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control148
        __ctrl.Add(column28)
        Dim column29 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control151
        __ctrl.Add(column29)
        Dim column30 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control152
        __ctrl.Add(column30)
        Dim column31 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control155
        __ctrl.Add(column31)
        Dim column32 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control160
        __ctrl.Add(column32)
        Dim column33 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control165
        __ctrl.Add(column33)
        Dim column34 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control168
        __ctrl.Add(column34)
        Dim column35 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control169
        __ctrl.Add(column35)
        Dim column36 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control172
        __ctrl.Add(column36)
        Dim column37 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control177
        __ctrl.Add(column37)
        Dim column38 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control182
        __ctrl.Add(column38)
        Dim column39 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control185
        __ctrl.Add(column39)
        Dim column40 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control186
        __ctrl.Add(column40)
        Dim column41 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control189
        __ctrl.Add(column41)
        Dim column42 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control194
        __ctrl.Add(column42)
        Dim column43 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control199
        __ctrl.Add(column43)
        Dim column44 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control202
        __ctrl.Add(column44)
        Dim column45 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control203
        __ctrl.Add(column45)
        Dim column46 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control206
        __ctrl.Add(column46)
        Dim column47 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control211
        __ctrl.Add(column47)
        Dim column48 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control216
        __ctrl.Add(column48)
        Dim column49 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control219
        __ctrl.Add(column49)
        Dim column50 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control220
        __ctrl.Add(column50)
        Dim column51 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control223
        __ctrl.Add(column51)
        Dim column52 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control228
        __ctrl.Add(column52)
        Dim column53 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control233
        __ctrl.Add(column53)
        Dim column54 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control236
        __ctrl.Add(column54)
        Dim column55 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control237
        __ctrl.Add(column55)
        Dim column56 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control240
        __ctrl.Add(column56)
        Dim column57 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control245
        __ctrl.Add(column57)
        Dim column58 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control248
        __ctrl.Add(column58)
        Dim column59 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control257
        __ctrl.Add(column59)
        Dim column60 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control260
        __ctrl.Add(column60)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "LinkID", "Description", "UserName", "RequiresCheckOut"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "LinkID", "Description", "UserName", "RequiresCheckOut"}
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev
        Me.__BuildControl__control36(__ctrl.Columns)
    End Sub

End Class
End Namespace
