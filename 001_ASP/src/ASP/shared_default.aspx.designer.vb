Option Explicit On


Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control154() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "PasswordsCanBeViewed"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim innerControl, bindingControl As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            <div style=""width: 100%;"">" & vbCrLf & "                                                                                "))
            innerControl = __BuildControl__control155()
            parser.AddParsedSubObject(innerControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                                </div>" & vbCrLf & "                                                                                "))
            bindingControl = __BuildControl__control159()
            parser.AddParsedSubObject(bindingControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                                "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As System.Web.UI.DataBoundLiteralControl
            Dim result As System.Web.UI.DataBoundLiteralControl
            Dim ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
            ctrl.SetStaticString(0, vbCrLf & "                                                                                ")
            ctrl.SetStaticString(1, vbCrLf & "                                                                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control164
            result = ctrl
            Return result
        End Function

        Public Sub __DataBind__control164(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(dataItemContainer.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaskImage"
            ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "/images/black-mask-16.png"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "PasswordToBeHidden"
            ctrl.Visible = False
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim boundLiteral As System.Web.UI.DataBoundLiteralControl = __BuildControl__control164()
            Dim maskImage As System.Web.UI.WebControls.Image
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(boundLiteral)
            maskImage = __BuildControl__control165()
            parser.AddParsedSubObject(maskImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As System.Web.UI.WebControls.ImageButton
            Dim result As System.Web.UI.WebControls.ImageButton
            Dim ctrl As New System.Web.UI.WebControls.ImageButton()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CheckedOutImage"
            ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            ctrl.ImageUrl = "/images/white-info-16.png"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control168() As Telerik.Web.UI.RadToolTip
            Dim result As Telerik.Web.UI.RadToolTip
            Dim ctrl As New Telerik.Web.UI.RadToolTip()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CheckedOutToolTip"
            ctrl.TargetControlID = "CheckedOutImage"
            ctrl.CssClass = "NotesRadToolTip"
            ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
            ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
            ctrl.Skin = "Silk"
            ctrl.Sticky = True
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "PasswordCheckedOut"
            Dim checkedOutImage As System.Web.UI.WebControls.ImageButton
            Dim checkedOutToolTip As Telerik.Web.UI.RadToolTip
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            Checked Out&nbsp;&nbsp;"))
            checkedOutImage = __BuildControl__control167()
            parser.AddParsedSubObject(checkedOutImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            "))
            checkedOutToolTip = __BuildControl__control168()
            parser.AddParsedSubObject(checkedOutToolTip)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            ctrl.TemplateControl = Me
            ctrl.ID = "PasswordRequiresCheckOut"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            Requires Checkout" & vbCrLf & "                                                                        "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control153(ByVal __ctrl As System.Web.UI.Control)
            Dim viewableDiv, hiddenDiv, checkedOutDiv, requiresCheckOutDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
            viewableDiv = __BuildControl__control154()
            parser.AddParsedSubObject(viewableDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                            </div>" & vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                        "))
            hiddenDiv = __BuildControl__control163()
            parser.AddParsedSubObject(hiddenDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                         "))
            checkedOutDiv = __BuildControl__control166()
            parser.AddParsedSubObject(checkedOutDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                                                        "))
            requiresCheckOutDiv = __BuildControl__control169()
            parser.AddParsedSubObject(requiresCheckOutDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control152() As Telerik.Web.UI.GridTemplateColumn
            Dim result As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control153), Nothing)
            column.HeaderText = "Password"
            column.UniqueName = "Password"
            column.DataField = "Password"
            column.AutoPostBackOnFilter = True
            result = column
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control172() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordStrengthImage"
            ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control172
            result = ctrl
            Return result
        End Function

        Public Sub __DataBinding__control172(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.ImageUrl = System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control171(ByVal __ctrl As System.Web.UI.Control)
            Dim strengthImage As System.Web.UI.WebControls.Image
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))
            strengthImage = __BuildControl__control172()
            parser.AddParsedSubObject(strengthImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As Telerik.Web.UI.GridTemplateColumn
            Dim result As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control171), Nothing)
            column.HeaderText = "Password Strength"
            column.UniqueName = "PasswordStrength"
            column.AllowFiltering = False
            column.Visible = False
            result = column
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As Telerik.Web.UI.GridDateTimeColumn
            Dim result As Telerik.Web.UI.GridDateTimeColumn
            Dim column As New Telerik.Web.UI.GridDateTimeColumn()
            column.DataField = "ExpiryDate"
            column.HeaderText = "Expiry Date"
            column.SortExpression = "ExpiryDate"
            column.UniqueName = "ExpiryDate"
            column.DataType = GetType(System.DateTime)
            column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
            column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
            column.FilterControlWidth = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
            column.AllowFiltering = True
            column.Visible = False
            result = column
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control92(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim column93 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control93()
            __ctrl.Add(column93)
            Dim strengthColumn As Telerik.Web.UI.GridTemplateColumn
            Dim expiryColumn As Telerik.Web.UI.GridDateTimeColumn
            Dim column114 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control114()
            __ctrl.Add(column114)
            Dim column125 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control125()
            __ctrl.Add(column125)
            Dim column130 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control130()
            __ctrl.Add(column130)
            Dim column136 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control136()
            __ctrl.Add(column136)
            Dim column140 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control140()
            __ctrl.Add(column140)
            Dim column144 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control144()
            __ctrl.Add(column144)
            Dim column149 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control149()
            __ctrl.Add(column149)
            Dim passwordColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control152()
            __ctrl.Add(passwordColumn)
            strengthColumn = __BuildControl__control170()
            __ctrl.Add(strengthColumn)
            expiryColumn = __BuildControl__control173()
            __ctrl.Add(expiryColumn)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control91))
            __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes", "HidePasswords"}
            __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HidePasswords"}
            __BuildControl__control92(__ctrl.Columns)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control174(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control176(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control177(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control175(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = False
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control176(__ctrl.Selecting)
            __BuildControl__control177(__ctrl.Resizing)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control179(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 300
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control178(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control179(__ctrl.CollapseAnimation)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchPasswordsGrid() As Telerik.Web.UI.RadGrid
            Dim result As Telerik.Web.UI.RadGrid
            Dim ctrl As New Telerik.Web.UI.RadGrid()
            SearchPasswordsGrid = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchPasswordsGrid"
            ctrl.AllowPaging = True
            ctrl.AllowSorting = True
            ctrl.Skin = "Metro"
            ctrl.HeaderStyle.Wrap = False
            ctrl.AutoGenerateColumns = False
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ctrl.EnableLinqExpressions = False
            ctrl.PageSize = 10
            ctrl.ShowStatusBar = True
            ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            __BuildControl__control90(ctrl.MasterTableView)
            __BuildControl__control174(ctrl.GroupingSettings)
            __BuildControl__control175(ctrl.ClientSettings)
            __BuildControl__control178(ctrl.FilterMenu)
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim result As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            PasswordsPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PasswordsPanel"
            Dim grid As Telerik.Web.UI.RadGrid
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
            grid = __BuildControlSearchPasswordsGrid()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchResults_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim result As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            SearchResults_Div = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "SearchResults_Div"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim searchTextBox As Telerik.Web.UI.RadTextBox
            Dim loadingImage As System.Web.UI.WebControls.Image
            Dim searchImageButton, eraseImageButton, helpImageButton As System.Web.UI.WebControls.ImageButton
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24482, 518, True))
            searchTextBox = __BuildControlRadComboBox1()
            parser.AddParsedSubObject(searchTextBox)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
            loadingImage = __BuildControlLoadingAnimation()
            parser.AddParsedSubObject(loadingImage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
            searchImageButton = __BuildControlSearchButton()
            parser.AddParsedSubObject(searchImageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                                    "))
            eraseImageButton = __BuildControlEraseButton()
            parser.AddParsedSubObject(eraseImageButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                                                </td>" & vbCrLf & "                                                                <td class=""homePageTitle"" style=""vertical-align: bottom;"">&nbsp;Search Passwords&nbsp;"))
            helpImageButton = __BuildControlImg1()
            parser.AddParsedSubObject(helpImageButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25000, 482, True))
            panel = __BuildControlPasswordsPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control89(ByVal __ctrl As System.Web.UI.Control)
            Dim resultsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            resultsDiv = __BuildControlSearchResults_Div()
            parser.AddParsedSubObject(resultsDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchPasswordsDock() As Telerik.Web.UI.RadDock
            Dim result As Telerik.Web.UI.RadDock
            Dim ctrl As New Telerik.Web.UI.RadDock()
            SearchPasswordsDock = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control89))
            ctrl.ID = "SearchPasswordsDock"
            ctrl.Title = "Search Passwords"
            ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
            ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
            ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
            ctrl.CssClass = "rdDisabled"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control88(ByVal __ctrl As System.Web.UI.ControlCollection)
            Dim dock As Telerik.Web.UI.RadDock = __BuildControlSearchPasswordsDock()
            __ctrl.Add(dock)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlZone1() As Telerik.Web.UI.RadDockZone
            Dim result As Telerik.Web.UI.RadDockZone
            Dim ctrl As New Telerik.Web.UI.RadDockZone()
            Zone1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Zone1"
            ctrl.Orientation = System.Web.UI.WebControls.Orientation.Vertical
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
            __BuildControl__control88(ctrl.Controls)
            result = ctrl
            Return result
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim result As System.Web.UI.WebControls.Image
            Dim ctrl As New System.Web.UI.WebControls.Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-history-16.png"
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
            result = ctrl
            Return result
        End Function
    End Class
End Namespace
