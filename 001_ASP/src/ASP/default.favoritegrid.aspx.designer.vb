Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        Public Sub __DataBind__control345(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control344() As LinkButton
            Dim result As LinkButton
            Dim button As LinkButton = New LinkButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedPasswordButton2"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control345()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            AddHandler button.DataBinding, AddressOf __DataBinding__control344
            result = button
            Return result
        End Function

        Public Sub __DataBinding__control344(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim button As LinkButton = CType(sender, LinkButton)
            container = CType(button.BindingContainer, GridItem)
            Dim values(7) As Object
            values(0) = Me.Eval("PasswordID")
            values(1) = HttpUtility.HtmlEncode(Me.Eval("Title").ToString())
            values(2) = ""
            values(3) = MaskPassword(CStr(Me.Eval("Password")))
            values(4) = GetPasswordStrengthText2(Me.Eval("Password").ToString())
            values(5) = HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())
            values(6) = HttpUtility.HtmlEncode(Me.Eval("Description").ToString())
            values(7) = HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", values), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control346() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                                                    <div class=""multiple2"" id=""")
            literal.SetStaticString(1, """ hiddenvalues=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control346
            result = literal
            Return result
        End Function

        Public Sub __DataBind__control346(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordID")), CultureInfo.CurrentCulture))
            Dim values(5) As Object
            values(0) = "Password"
            values(1) = HttpUtility.HtmlEncode(Me.Eval("Title").ToString())
            values(2) = HttpUtility.HtmlEncode(Me.Eval("Description").ToString())
            values(3) = Me.Eval("PasswordID")
            values(4) = HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())
            values(5) = HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())
            target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", values), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control343() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            div.ID = "ProvideAccessReasonTrueDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim button As LinkButton
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                    "))
            button = __BuildControl__control344()
            parser.AddParsedSubObject(button)
            literal = __BuildControl__control346()
            parser.AddParsedSubObject(literal)
            AddHandler div.DataBinding, AddressOf __DataBinding__control343
            result = div
            Return result
        End Function

        Public Sub __DataBinding__control343(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim div As HtmlGenericControl = CType(sender, HtmlGenericControl)
            container = CType(div.BindingContainer, GridItem)
            div.Visible = IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False")
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control338() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordsCanBeViewed"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim innerDiv, reasonDiv As HtmlGenericControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            <div style=""width: 100%;"">" & vbCrLf & "                                                                                "))
            innerDiv = __BuildControl__control339()
            parser.AddParsedSubObject(innerDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                </div>" & vbCrLf & "                                                                                "))
            reasonDiv = __BuildControl__control343()
            parser.AddParsedSubObject(reasonDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                "))
            result = div
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control348() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                                                                ")
            literal.SetStaticString(1, vbCrLf & "                                                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control348
            result = literal
            Return result
        End Function

        Public Sub __DataBind__control348(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, GridItem)
            target.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Password").ToString() = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control349() As WebControls.Image
            Dim result As WebControls.Image
            Dim img As WebControls.Image = New WebControls.Image()
            img.ApplyStyleSheetSkin(Me)
            img.ID = "MaskImage"
            img.BorderWidth = New Unit(0, UnitType.Pixel)
            img.ImageUrl = "/images/black-mask-16.png"
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            CType(img, IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
            result = img
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control347() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordToBeHidden"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control348()
            Dim img As WebControls.Image
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal)
            img = __BuildControl__control349()
            parser.AddParsedSubObject(img)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            result = div
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control351() As ImageButton
            Dim result As ImageButton
            Dim button As ImageButton = New ImageButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CheckedOutImage"
            button.BorderWidth = New Unit(0, UnitType.Pixel)
            button.ImageUrl = "/images/white-info-16.png"
            CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            result = button
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control352() As RadToolTip
            Dim result As RadToolTip
            Dim tip As RadToolTip = New RadToolTip()
            tip.ApplyStyleSheetSkin(Me)
            tip.ID = "CheckedOutToolTip"
            tip.TargetControlID = "CheckedOutImage"
            tip.CssClass = "NotesRadToolTip"
            tip.RelativeTo = ToolTipRelativeDisplay.Element
            tip.Position = ToolTipPosition.BottomCenter
            tip.Skin = "Silk"
            tip.Sticky = True
            result = tip
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control350() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordCheckedOut"
            Dim button As ImageButton
            Dim tip As RadToolTip
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            Checked Out&nbsp;&nbsp;"))
            button = __BuildControl__control351()
            parser.AddParsedSubObject(button)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            "))
            tip = __BuildControl__control352()
            parser.AddParsedSubObject(tip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            result = div
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control353() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordRequiresCheckOut"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            Requires Checkout" & vbCrLf & "                                                                        "))
            result = div
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control337(ctrl As Control)
            Dim viewDiv, hiddenDiv, checkedOutDiv, checkoutDiv As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            viewDiv = __BuildControl__control338()
            parser.AddParsedSubObject(viewDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            </div>" & vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                        "))
            hiddenDiv = __BuildControl__control347()
            parser.AddParsedSubObject(hiddenDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                                        "))
            checkedOutDiv = __BuildControl__control350()
            parser.AddParsedSubObject(checkedOutDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                                                        "))
            checkoutDiv = __BuildControl__control353()
            parser.AddParsedSubObject(checkoutDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control336() As GridTemplateColumn
            Dim result As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control337), Nothing)
            column.HeaderText = "Password"
            column.UniqueName = "Password2"
            column.DataField = "Password"
            column.AutoPostBackOnFilter = True
            result = column
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control356() As WebControls.Image
            Dim result As WebControls.Image
            Dim img As WebControls.Image = New WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "PasswordStrengthImage"
            img.BorderWidth = New Unit(0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control356
            result = img
            Return result
        End Function

        Public Sub __DataBinding__control356(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim img As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(img.BindingContainer, GridItem)
            img.ImageUrl = Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control355(ctrl As Control)
            Dim img As WebControls.Image
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            img = __BuildControl__control356()
            parser.AddParsedSubObject(img)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control354() As GridTemplateColumn
            Dim result As GridTemplateColumn
            Dim column As GridTemplateColumn = New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control355), Nothing)
            column.HeaderText = "Password Strength"
            column.UniqueName = "PasswordStrength"
            column.AllowFiltering = False
            column.Visible = False
            result = column
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control357() As GridDateTimeColumn
            Dim result As GridDateTimeColumn
            Dim column As GridDateTimeColumn = New GridDateTimeColumn()
            column.DataField = "ExpiryDate"
            column.HeaderText = "Expiry Date"
            column.SortExpression = "ExpiryDate"
            column.UniqueName = "ExpiryDate"
            column.DataType = GetType(DateTime)
            column.ItemStyle.Width = New Unit(130, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(130, UnitType.Pixel)
            column.FilterControlWidth = New Unit(100, UnitType.Pixel)
            column.AllowFiltering = True
            column.Visible = False
            result = column
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control276(ctrl As GridColumnCollection)
            Dim column1 As GridTemplateColumn = __BuildControl__control277()
            ctrl.Add(column1)
            Dim strengthColumn As GridTemplateColumn
            Dim expiryColumn As GridDateTimeColumn
            Dim column2 As GridTemplateColumn = __BuildControl__control298()
            ctrl.Add(column2)
            Dim column3 As GridTemplateColumn = __BuildControl__control309()
            ctrl.Add(column3)
            Dim column4 As GridTemplateColumn = __BuildControl__control314()
            ctrl.Add(column4)
            Dim column5 As GridTemplateColumn = __BuildControl__control320()
            ctrl.Add(column5)
            Dim column6 As GridTemplateColumn = __BuildControl__control324()
            ctrl.Add(column6)
            Dim column7 As GridTemplateColumn = __BuildControl__control328()
            ctrl.Add(column7)
            Dim column8 As GridTemplateColumn = __BuildControl__control333()
            ctrl.Add(column8)
            Dim passwordColumn As GridTemplateColumn = __BuildControl__control336()
            ctrl.Add(passwordColumn)
            strengthColumn = __BuildControl__control354()
            ctrl.Add(strengthColumn)
            expiryColumn = __BuildControl__control357()
            ctrl.Add(expiryColumn)
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control274(ctrl As GridTableView)
            ctrl.NoRecordsTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control275))
            ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes", "HidePasswords"}
            ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HidePasswords"}
            __BuildControl__control276(ctrl.Columns)
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control358(ctrl As GridGroupingSettings)
            ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control360(ctrl As GridSelecting)
            ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control361(ctrl As GridResizing)
            ctrl.AllowResizeToFit = True
            ctrl.AllowColumnResize = True
            ctrl.AllowRowResize = False
            ctrl.ResizeGridOnColumnResize = False
            ctrl.ClipCellContentOnResize = False
            ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control359(ctrl As GridClientSettings)
            ctrl.AllowColumnsReorder = False
            ctrl.EnableRowHoverStyle = True
            __BuildControl__control360(ctrl.Selecting)
            __BuildControl__control361(ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control363(ctrl As AnimationSettings)
            ctrl.Type = AnimationType.OutQuint
            ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control362(ctrl As GridFilterMenu)
            ctrl.Skin = "Metro"
            ctrl.EnableTheming = True
            __BuildControl__control363(ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlFavoritePasswordsGrid() As RadGrid
            Dim result As RadGrid
            Dim grid As RadGrid = New RadGrid()
            FavoritePasswordsGrid = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "FavoritePasswordsGrid"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.HeaderStyle.Wrap = False
            grid.AutoGenerateColumns = False
            CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.PageSize = 10
            grid.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
            CType(grid, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            __BuildControl__control274(grid.MasterTableView)
            __BuildControl__control358(grid.GroupingSettings)
            __BuildControl__control359(grid.ClientSettings)
            __BuildControl__control362(grid.FilterMenu)
            result = grid
            Return result
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlFavoritesPanel() As RadAjaxPanel
            Dim result As RadAjaxPanel
            Dim panel As RadAjaxPanel = New RadAjaxPanel()
            FavoritesPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "FavoritesPanel"
            Dim grid As RadGrid
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            grid = __BuildControlFavoritePasswordsGrid()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            result = panel
            Return result
        End Function
    End Class
End Namespace
