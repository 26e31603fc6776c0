Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Public Sub __DataBind__control254(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim linkButton As System.Web.UI.WebControls.LinkButton
        Dim literal As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(84)))
        linkButton = Me.__BuildControl__control252()
        __parser.AddParsedSubObject(linkButton)
        literal = Me.__BuildControl__control254()
        __parser.AddParsedSubObject(literal)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control251
        Return __ctrl
    End Function

    Public Sub __DataBinding__control251(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordsCanBeViewed"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim firstDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim secondDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76) & "<div style=""width: 100%;"">" & vbCrLf & Space(80)))
        firstDiv = Me.__BuildControl__control247()
        __parser.AddParsedSubObject(firstDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(80) & "</div>" & vbCrLf & Space(80)))
        secondDiv = Me.__BuildControl__control251()
        __parser.AddParsedSubObject(secondDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(80)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control256() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & Space(80))
        __ctrl.SetStaticString(1, vbCrLf & Space(76))
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control256
        Return __ctrl
    End Function

    Public Sub __DataBind__control256(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control257() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-mask-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control255() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordToBeHidden"
        __ctrl.Visible = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim literal As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control256()
        Dim maskImage As System.Web.UI.WebControls.Image
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(literal)
        maskImage = Me.__BuildControl__control257()
        __parser.AddParsedSubObject(maskImage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control259() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As New System.Web.UI.WebControls.ImageButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckedOutImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As New Telerik.Web.UI.RadToolTip()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckedOutToolTip"
        __ctrl.TargetControlID = "CheckedOutImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control258() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"
        Dim checkedOutImage As System.Web.UI.WebControls.ImageButton
        Dim checkedOutToolTip As Telerik.Web.UI.RadToolTip
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76) & "Checked Out&nbsp;&nbsp;"))
        checkedOutImage = Me.__BuildControl__control259()
        __parser.AddParsedSubObject(checkedOutImage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76)))
        checkedOutToolTip = Me.__BuildControl__control260()
        __parser.AddParsedSubObject(checkedOutToolTip)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control261() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76) & "Requires Checkout" & vbCrLf & Space(72)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control245(ByVal __ctrl As System.Web.UI.Control)
        Dim canBeViewedDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim toBeHiddenDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim checkedOutDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim requiresCheckOutDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        canBeViewedDiv = Me.__BuildControl__control246()
        __parser.AddParsedSubObject(canBeViewedDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(76) & "</div>" & vbCrLf & Space(73) & "</div>" & vbCrLf & Space(72)))
        toBeHiddenDiv = Me.__BuildControl__control255()
        __parser.AddParsedSubObject(toBeHiddenDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(72)))
        checkedOutDiv = Me.__BuildControl__control258()
        __parser.AddParsedSubObject(checkedOutDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(44) & vbCrLf & Space(72)))
        requiresCheckOutDiv = Me.__BuildControl__control261()
        __parser.AddParsedSubObject(requiresCheckOutDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(68)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control245), Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password2"
        __ctrl.DataField = "Password"
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control264() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control264
        Return __ctrl
    End Function

    Public Sub __DataBinding__control264(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control263(ByVal __ctrl As System.Web.UI.Control)
        Dim strengthImage As System.Web.UI.WebControls.Image
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(72)))
        strengthImage = Me.__BuildControl__control264()
        __parser.AddParsedSubObject(strengthImage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(68)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control262() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control263), Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = False
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AllowFiltering = True
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control184(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim column1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control185()
        __ctrl.Add(column1)
        Dim strengthColumn As Telerik.Web.UI.GridTemplateColumn
        Dim expiryColumn As Telerik.Web.UI.GridDateTimeColumn
        Dim column2 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control206()
        __ctrl.Add(column2)
        Dim column3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control217()
        __ctrl.Add(column3)
        Dim column4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control222()
        __ctrl.Add(column4)
        Dim column5 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control228()
        __ctrl.Add(column5)
        Dim column6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control232()
        __ctrl.Add(column6)
        Dim column7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control236()
        __ctrl.Add(column7)
        Dim column8 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control241()
        __ctrl.Add(column8)
        Dim passwordColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control244()
        __ctrl.Add(passwordColumn)
        strengthColumn = Me.__BuildControl__control262()
        __ctrl.Add(strengthColumn)
        expiryColumn = Me.__BuildControl__control265()
        __ctrl.Add(expiryColumn)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control182(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control183))
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes", "HidePasswords"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HidePasswords"}
        Me.__BuildControl__control184(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control266(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control268(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control269(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control267(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control268(__ctrl.Selecting)
        Me.__BuildControl__control269(__ctrl.Resizing)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control271(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control270(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control271(__ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentPasswordsGrid() As Telerik.Web.UI.RadGrid
        Dim __ctrl As New Telerik.Web.UI.RadGrid()
        Me.RecentPasswordsGrid = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentPasswordsGrid"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = False
        __ctrl.AutoGenerateColumns = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.ShowStatusBar = True
        __ctrl.EnableLinqExpressions = False
        __ctrl.PageSize = 10
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        Me.__BuildControl__control182(__ctrl.MasterTableView)
        Me.__BuildControl__control266(__ctrl.GroupingSettings)
        Me.__BuildControl__control267(__ctrl.ClientSettings)
        Me.__BuildControl__control270(__ctrl.FilterMenu)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.RecentPasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentPasswordsPanel"
        Dim grid As Telerik.Web.UI.RadGrid
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(52)))
        grid = Me.__BuildControlRecentPasswordsGrid()
        __parser.AddParsedSubObject(grid)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(48)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentPasswords_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RecentPasswords_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RecentPasswords_Div"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim headerImage As System.Web.UI.WebControls.Image
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25482, 264, True))
        headerImage = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(headerImage)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Recent Passwords" & vbCrLf & Space(52) & "</div>" & vbCrLf & Space(48) & "</div>" & vbCrLf & vbCrLf & Space(44)))
        panel = Me.__BuildControlRecentPasswordsPanel()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(40)))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control181(ByVal __ctrl As System.Web.UI.Control)
        Dim recentDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & Space(44)))
        recentDiv = Me.__BuildControlRecentPasswords_Div()
        __parser.AddParsedSubObject(recentDiv)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(40)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRecentPasswordsDock() As Telerik.Web.UI.RadDock
        Dim __ctrl As New Telerik.Web.UI.RadDock()
        Me.RecentPasswordsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control181))
        __ctrl.ID = "RecentPasswordsDock"
        __ctrl.Title = "Recent Passwords"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        __ctrl.CssClass = "rdDisabled"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Return __ctrl
    End Function
End Class
End Namespace
