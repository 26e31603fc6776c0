Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control397(ByVal ctrl As Control)
        Dim strengthImage As WebControls.Image
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "                                            "))
        strengthImage = __BuildControl__control398()
        parser.AddParsedSubObject(strengthImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control397), Nothing)
        column.HeaderText = "Password Strength"
        column.UniqueName = "PasswordStrength"
        column.DataField = "PasswordStrength"
        column.AllowFiltering = False
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "LastUpdated"
        column.HeaderText = "Password Last Updated"
        column.SortExpression = "LastUpdated"
        column.UniqueName = "LastUpdated"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New WebControls.Unit(165.0R, WebControls.UnitType.Pixel)
        column.HeaderStyle.Width = New WebControls.Unit(165.0R, WebControls.UnitType.Pixel)
        column.FilterControlWidth = New WebControls.Unit(140.0R, WebControls.UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ResetStatusImage"
        button.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        button.CommandName = "FilterAuditing"
        button.OnClientClick = "ShowAuditingFiltering();"
        CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control403
        Return button
    End Function

    Public Sub __DataBinding__control403(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.ImageButton = CType(sender, WebControls.ImageButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(Eval("ResetImage").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control405
        Return literal
    End Function

    Public Sub __DataBind__control405(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(Eval("ResetTooltip").ToString(), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "ResetRadToolTip"
        toolTip.TargetControlID = "ResetStatusImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Dim literal As DataBoundLiteralControl = __BuildControl__control405()
        Dim parser As IParserAccessor = toolTip
        parser.AddParsedSubObject(literal)
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        div.TemplateControl = Me
        div.ID = "NoPendingReset"
        Dim button As WebControls.ImageButton
        Dim toolTip As RadToolTip
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 "))
        button = __BuildControl__control403()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 "))
        toolTip = __BuildControl__control404()
        parser.AddParsedSubObject(toolTip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PendingResetImage"
        button.CommandName = "RefreshGridsPendingReset"
        button.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        button.ImageUrl = "/images/white-info-16.png"
        button.OnClientClick = "displayPopupMessage('Grids have been refreshed.');"
        CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control408() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "PendingResetToolTip"
        toolTip.TargetControlID = "PendingResetImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control406() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        div.TemplateControl = Me
        div.ID = "PendingReset"
        Dim button As WebControls.ImageButton
        Dim toolTip As RadToolTip
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                Queued&nbsp;&nbsp;"))
        button = __BuildControl__control407()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        toolTip = __BuildControl__control408()
        parser.AddParsedSubObject(toolTip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control401(ByVal ctrl As Control)
        Dim noPendingDiv, pendingDiv As HtmlControls.HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        noPendingDiv = __BuildControl__control402()
        parser.AddParsedSubObject(noPendingDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        pendingDiv = __BuildControl__control406()
        parser.AddParsedSubObject(pendingDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control401), Nothing)
        column.UniqueName = "ResetStatus"
        column.Visible = True
        column.SortExpression = "ResetStatus"
        column.HeaderText = "Reset Status"
        column.DataType = GetType(String)
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.HeaderStyle.Width = New WebControls.Unit(85.0R, WebControls.UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control411() As WebControls.ImageButton
        Dim button As New WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ValidationStatusImage"
        button.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        button.CommandName = "FilterAuditing"
        button.OnClientClick = "ShowAuditingFiltering();"
        CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control411
        Return button
    End Function

    Public Sub __DataBinding__control411(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.ImageButton = CType(sender, WebControls.ImageButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), CultureInfo.CurrentCulture)
        button.ImageUrl = Convert.ToString(Eval("HeartbeatImage").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control413() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control413
        Return literal
    End Function

    Public Sub __DataBind__control413(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(Eval("HeartbeatTooltip").ToString(), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control412() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.TemplateControl = Me
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "HeartbeatRadToolTip"
        toolTip.TargetControlID = "ValidationStatusImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Dim literal As DataBoundLiteralControl = __BuildControl__control413()
        Dim parser As IParserAccessor = toolTip
        parser.AddParsedSubObject(literal)
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control410(ByVal ctrl As Control)
        Dim button As WebControls.ImageButton
        Dim toolTip As RadToolTip
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        button = __BuildControl__control411()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        toolTip = __BuildControl__control412()
        parser.AddParsedSubObject(toolTip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control409() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control410), Nothing)
        column.UniqueName = "HeartbeatStatus"
        column.Visible = True
        column.SortExpression = "HeartbeatStatus"
        column.HeaderText = "Heartbeat Status"
        column.DataType = GetType(String)
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.HeaderStyle.Width = New WebControls.Unit(115.0R, WebControls.UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control417() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control417
        Return literal
    End Function

    Public Sub __DataBind__control417(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Dependencies")), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As WebControls.LinkButton
        Dim button As New WebControls.LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DependenciesButton"
        button.CssClass = "GridHyperlink"
        button.CommandName = "Dependencies"
        Dim literal As DataBoundLiteralControl = __BuildControl__control417()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        AddHandler button.DataBinding, AddressOf __DataBinding__control416
        Return button
    End Function

    Public Sub __DataBinding__control416(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim button As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
        container = CType(button.BindingContainer, GridItem)
        button.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control415(ByVal ctrl As Control)
        Dim button As WebControls.LinkButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        button = __BuildControl__control416()
        parser.AddParsedSubObject(button)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control418(ByVal style As WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control414() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control415), Nothing)
        column.DataField = "Dependencies"
        column.UniqueName = "Dependencies"
        column.SortExpression = "Dependencies"
        column.HeaderText = "Dependencies"
        column.DataType = GetType(String)
        column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
        column.HeaderStyle.Width = New WebControls.Unit(50.0R, WebControls.UnitType.Pixel)
        column.Reorderable = False
        column.AllowFiltering = False
        __BuildControl__control418(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As WebControls.Image
        Dim enabledImage As New WebControls.Image()
        enabledImage.ApplyStyleSheetSkin(Me)
        enabledImage.ID = "PasswordResetEnabledEnabledImage"
        enabledImage.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        CType(enabledImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler enabledImage.DataBinding, AddressOf __DataBinding__control422
        Return enabledImage
    End Function

    Public Sub __DataBinding__control422(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim enabledImage As WebControls.Image = CType(sender, WebControls.Image)
        container = CType(enabledImage.BindingContainer, GridItem)
        enabledImage.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PasswordResetEnabled").ToString() = "False", "/images/no.png", "/images/yes.png"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        div.TemplateControl = Me
        div.ID = "PasswordResetEnabledDiv"
        Dim enabledImage As WebControls.Image
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        enabledImage = __BuildControl__control422()
        parser.AddParsedSubObject(enabledImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As WebControls.Image
        Dim infoImage As New WebControls.Image()
        infoImage.ApplyStyleSheetSkin(Me)
        infoImage.ID = "UnmanagedImage"
        infoImage.BorderWidth = New WebControls.Unit(0.0R, WebControls.UnitType.Pixel)
        infoImage.ImageUrl = "/images/white-info-16.png"
        CType(infoImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Return infoImage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "RadToolTip2"
        toolTip.TargetControlID = "UnmanagedImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        toolTip.Text = "The Host for this record is set to Unmanaged, which means no Password Resets can occur."
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As HtmlControls.HtmlGenericControl
        Dim div As New HtmlControls.HtmlGenericControl("div")
        div.TemplateControl = Me
        div.ID = "UnmanagedHostDiv"
        Dim infoImage As WebControls.Image
        Dim toolTip As RadToolTip
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        infoImage = __BuildControl__control424()
        parser.AddParsedSubObject(infoImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        toolTip = __BuildControl__control425()
        parser.AddParsedSubObject(toolTip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        Return div
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control420(ByVal ctrl As Control)
        Dim enabledDiv, unmanagedDiv As HtmlControls.HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        enabledDiv = __BuildControl__control421()
        parser.AddParsedSubObject(enabledDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        unmanagedDiv = __BuildControl__control423()
        parser.AddParsedSubObject(unmanagedDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control426(ByVal style As WebControls.TableItemStyle)
    End Sub

End Class
End Namespace
