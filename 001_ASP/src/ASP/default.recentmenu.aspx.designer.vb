Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control183(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                <div>You have made no recent changes to passwords.</div>" & vbCrLf & "                                                            "))

    End Sub


    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Check-In Password"

        __ctrl.ImageUrl = "~/images/black-checkin-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Copy or Email Password Permalink"

        __ctrl.ImageUrl = "~/images/black-permalink-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Copy or Move to Different Password List"

        __ctrl.ImageUrl = "~/images/black-copy-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Delete"

        __ctrl.ImageUrl = "~/images/black-delete-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Expire Password Now"

        __ctrl.ImageUrl = "~/images/black-calendar-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Remote Session Launcher with these Credentials"

        __ctrl.ImageUrl = "~/images/black-launcher-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Send Self Destruct Message"

        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Toggle Favorite Status"

        __ctrl.ImageUrl = "~/images/black-favorite-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View & Compare History of Changes"

        __ctrl.ImageUrl = "~/images/black-history-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View Documents"

        __ctrl.ImageUrl = "~/images/black-view-document-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View Individual Password Permissions"

        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View Linked Passwords"

        __ctrl.ImageUrl = "~/images/black-link-16.png"

        __ctrl.Visible = false

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "View Password Reset Dependencies"

        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Unlink & Delete Password"

        __ctrl.ImageUrl = "~/images/black-unlink-16.png"

        __ctrl.Visible = false

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.FocusedCssClass = "BaseColor"

        __ctrl.Text = "Unlink Password"

        __ctrl.ImageUrl = "~/images/black-unlink-16.png"

        __ctrl.Visible = false

        __ctrl.Attributes("style") = "cursor: pointer;"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control190(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        __ctrl.Add(__BuildControl__control191())

        __ctrl.Add(__BuildControl__control192())

        __ctrl.Add(__BuildControl__control193())

        __ctrl.Add(__BuildControl__control194())

        __ctrl.Add(__BuildControl__control195())

        __ctrl.Add(__BuildControl__control196())

        __ctrl.Add(__BuildControl__control197())

        __ctrl.Add(__BuildControl__control198())

        __ctrl.Add(__BuildControl__control199())

        __ctrl.Add(__BuildControl__control200())

        __ctrl.Add(__BuildControl__control201())

        __ctrl.Add(__BuildControl__control202())

        __ctrl.Add(__BuildControl__control203())

        __ctrl.Add(__BuildControl__control204())

        __ctrl.Add(__BuildControl__control205())

    End Sub

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl as Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.GroupSettings.OffsetY = 2

        __ctrl.GroupSettings.OffsetX = 1

        __ctrl.PostBack = false

        __ctrl.Attributes("Style") = "height: 18px; margin-top: -2px; cursor: pointer;"

        __ctrl.ImageUrl = "~/images/action3.png"

        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"

        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"

        __ctrl.Value = "RootMenu"

        __BuildControl__control190(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        __ctrl.Add(__BuildControl__control189())

    End Sub

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadMenu

        Dim __ctrl as Telerik.Web.UI.RadMenu

        __ctrl = New Telerik.Web.UI.RadMenu

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RecentPasswordsRadMenu"

        __ctrl.Skin = "Metro"

        __ctrl.DefaultGroupSettings.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Down

        __ctrl.EnableScreenBoundaryDetection = false

        __ctrl.Attributes("Style") = "padding-left: 15px; z-index: 10;"

        __ctrl.OnClientItemClicking = "onGridMenuClicked"

        __ctrl.BorderColor = System.Drawing.Color.Transparent

        __ctrl.BackColor = System.Drawing.Color.Transparent

        __ctrl.ForeColor = System.Drawing.Color.Transparent

        __ctrl.ClickToOpen = true

        __ctrl.ExpandAnimation.Duration = 1

        __ctrl.CollapseAnimation.Duration = 1

        __BuildControl__control188(__ctrl.Items)

        AddHandler __ctrl.ItemClick, AddressOf Me.RecentPasswordsRadMenu_ItemClick

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control186(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))

        Dim telerikRadMenu As Global.Telerik.Web.UI.RadMenu

        telerikRadMenu = Me.__BuildControl__control187()

        __parser.AddParsedSubObject(telerikRadMenu)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))

    End Sub

    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl as Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control186), Nothing)

        __ctrl.UniqueName = "ActionsColumn"

        __ctrl.HeaderText = "Actions"

        __ctrl.AllowFiltering = false

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0,System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control208() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl as System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordListImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("Style") = "vertical-align: middle; padding-right: 8px; padding-left: 3px;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control208

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control208 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control208(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem

        Dim target as System.Web.UI.Control = CType(sender,System.Web.UI.Control)

        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        CType(target,System.Web.UI.WebControls.Image).ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"PL_ImageFileName").ToString()) <> "", ("~/images/lookupimages/" & System.Web.HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString)), "~/images/bullet_key.png"),System.Globalization.CultureInfo.CurrentCulture)

        CType(target,System.Web.UI.WebControls.Image).ToolTip = System.Convert.ToString("Tree Path = " & ReturnFullTreePath(System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath").ToString), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString)),System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1,1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control210

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBind__control210 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control210(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl= CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl as System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkButton1"

        __ctrl.CssClass = "GridHyperlink"

        __ctrl.CommandName = "EditPassword"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__BuildControl__control210())

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control209

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control209 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control209(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem

        Dim target as System.Web.UI.Control = CType(sender,System.Web.UI.Control)

        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        CType(target,System.Web.UI.WebControls.LinkButton).CommandArgument = System.Convert.ToString(String.Format("{0}" & Global.Microsoft.VisualBasic.ChrW(191) & "{1}" & Global.Microsoft.VisualBasic.ChrW(191) & "{2}" & Global.Microsoft.VisualBasic.ChrW(191) & "{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl as System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "NotesImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control211

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control211 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control211(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem

        Dim target as System.Web.UI.Control = CType(sender,System.Web.UI.Control)

        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        CType(target,System.Web.UI.WebControls.Image).ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"),System.Globalization.CultureInfo.CurrentCulture)

        CType(target,System.Web.UI.WebControls.Image).Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is System.DBNull.Value Or System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadToolTip

        Dim __ctrl as Telerik.Web.UI.RadToolTip

        __ctrl = New Telerik.Web.UI.RadToolTip

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadToolTip1"

        __ctrl.TargetControlID = "NotesImage"

        __ctrl.CssClass = "NotesRadToolTip"

        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element

        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter

        __ctrl.Skin = "Silk"

        __ctrl.Sticky = true

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl as System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Favorite"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("Style") = "vertical-align: middle;"

        __ctrl.Attributes("title") = "Favorite Password"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control213

        Return __ctrl

    End Function

    '''<summary>
    '''__DataBinding__control213 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control213(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem

        Dim target as System.Web.UI.Control = CType(sender,System.Web.UI.Control)

        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)

        CType(target,System.Web.UI.WebControls.Image).ImageUrl = System.Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"),System.Globalization.CultureInfo.CurrentCulture)

        CType(target,System.Web.UI.WebControls.Image).Visible = CBool(IIf(System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString = "", "false", "true"))

    End Sub

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl as System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DocumentButton"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.CommandName = "ViewDocuments"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("Style") = "vertical-align: middle;"

        __ctrl.Attributes("title") = "Click to view documents"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control214

        Return __ctrl

    End Function

End Class
End Namespace
