Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''Image4 control.
    '''</summary>

    '''<summary>
    '''Label11 control.
    '''</summary>

    '''<summary>
    '''RemoteSessionAPIKey control.
    '''</summary>

    '''<summary>
    '''GenerateNewKeyButton2 control.
    '''</summary>

    '''<summary>
    '''SaveButton control.
    '''</summary>

    '''<summary>
    '''SaveCloseButton control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator1 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator2 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator3 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator4 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator5 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator6 control.
    '''</summary>

    '''<summary>
    '''RegularExpressionValidator7 control.
    '''</summary>

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>

    '''<summary>
    '''RequiredFieldValidator2 control.
    '''</summary>

    '''<summary>
    '''RequiredFieldValidator3 control.
    '''</summary>

    '''<summary>
    '''RequiredFieldValidator4 control.
    '''</summary>

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                    ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control250
        Return __ctrl
    End Function

    Public Sub __DataBind__control250(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control249(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control250()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control249), Nothing)
        __ctrl.UniqueName = "URL"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(565.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control236(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control237()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control241()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control248()
        __ctrl.Add(__ctrl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control235(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        __ctrl.DataKeyNames = New String() {"SettingID", "URL"}
        __ctrl.ClientDataKeyNames = New String() {"SettingID", "URL"}
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
        Me.__BuildControl__control236(__ctrl.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control251(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control253(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control254(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control252(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control253(__ctrl.Selecting)
        Me.__BuildControl__control254(__ctrl.Resizing)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control256(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control255(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control256(__ctrl.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim __ctrl As Telerik.Web.UI.RadGrid
        __ctrl = New Telerik.Web.UI.RadGrid()
        Me.RadGrid1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid1"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.AutoGenerateColumns = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.ShowHeader = True
        __ctrl.AllowFilteringByColumn = True
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        __ctrl.EnableLinqExpressions = False
        Me.__BuildControl__control235(__ctrl.MasterTableView)
        Me.__BuildControl__control251(__ctrl.GroupingSettings)
        Me.__BuildControl__control252(__ctrl.ClientSettings)
        Me.__BuildControl__control255(__ctrl.FilterMenu)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrowserExtensionPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView()
        Me.BrowserExtensionPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BrowserExtensionPage"
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl3 As System.Web.UI.WebControls.TextBox
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As System.Web.UI.WebControls.TextBox
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl7 As Telerik.Web.UI.RadGrid
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                "))
        __ctrl1 = Me.__BuildControlDiv1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20040, 668, True))
        __ctrl2 = Me.__BuildControlBEAutoLogoutAfterClose()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        <br />" & vbCrLf & "                                        <strong>Automatically log out of the Browser Extension when the browser has been idle for (x) minutes:</strong><br />" & vbCrLf & "                                        "))
        __ctrl3 = Me.__BuildControlBEAutoLogoutIdle()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" (Setting to 0 disables this feature)  " & vbCrLf & "                                        "))
        __ctrl4 = Me.__BuildControlBrowserSystemSettingsApplied()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20708, 540, True))
        __ctrl5 = Me.__BuildControlURL()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                        "))
        __ctrl6 = Me.__BuildControlAddButton()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        Enter the base URL here e.g. mypasswordstate.domain.com" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        "))
        __ctrl7 = Me.__BuildControlRadGrid1()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </fieldset>" & vbCrLf & "                                <br /><br />" & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image()
        Me.Image4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image4"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel11() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label()
        Me.Label11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label11"
        __ctrl.Text = "API Key"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionAPIKey() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox()
        Me.RemoteSessionAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessionAPIKey"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewKeyButton2() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Me.GenerateNewKeyButton2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewKeyButton2"
        __ctrl.CssClass = "stLink2"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Generate New Key"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionLauncherPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView()
        Me.RemoteSessionLauncherPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteSessionLauncherPage"
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        Dim __ctrl3 As System.Web.UI.WebControls.TextBox
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21248, 640, True))
        __ctrl1 = Me.__BuildControlImage4()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21888, 429, True))
        __ctrl2 = Me.__BuildControlLabel11()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>"))
        __ctrl3 = Me.__BuildControlRemoteSessionAPIKey()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        __ctrl4 = Me.__BuildControlGenerateNewKeyButton2()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22317, 285, True))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        Dim __ctrl1 As Telerik.Web.UI.RadPageView
        Dim __ctrl2 As Telerik.Web.UI.RadPageView
        Dim __ctrl3 As Telerik.Web.UI.RadPageView
        Dim __ctrl4 As Telerik.Web.UI.RadPageView
        Dim __ctrl5 As Telerik.Web.UI.RadPageView
        Dim __ctrl6 As Telerik.Web.UI.RadPageView
        Dim __ctrl7 As Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1045.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "multiPage"
        __parser = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Home Page Tab -->" & vbCrLf & vbCrLf & "                            "))
        __ctrl1 = Me.__BuildControlHomePage()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Home Page Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf & "                            "))
        __ctrl2 = Me.__BuildControlMiscellaneousPage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Miscellaneous Tab -->" & vbCrLf & vbCrLf & "                         <!-- Beginning of Color Theme Tab -->" & vbCrLf & "                            "))
        __ctrl3 = Me.__BuildControlColorThemePage()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Color Theme Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                        "))
        __ctrl4 = Me.__BuildControlAuthenticationOptionsPage()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                       <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                        "))
        __ctrl5 = Me.__BuildControlMobileAccessPage()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                    <!-- Beginning of Browser Extension Tab -->" & vbCrLf & vbCrLf & "                        "))
        __ctrl6 = Me.__BuildControlBrowserExtensionPage()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Browser Extension Tab -->" & vbCrLf & vbCrLf & "                        <!-- Beginning of Remote Session Launcher Tab -->" & vbCrLf & "                        "))
        __ctrl7 = Me.__BuildControlRemoteSessionLauncherPage()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <!-- End of Remote Session Launcher Tab -->" & vbCrLf & vbCrLf & "                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.OnClientClick = "return checkPageValid()"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Me.SaveCloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveCloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.OnClientClick = "return checkPageValid()"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save & Close"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator1"
        __ctrl.ControlToValidate = "MobileMaxRecords"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the number of search records to return"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator2"
        __ctrl.ControlToValidate = "MobileAccessPin"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Mobile Pin Number"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator3"
        __ctrl.ControlToValidate = "TOTPClockDrift"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator4"
        __ctrl.ControlToValidate = "TOTPTimeStep"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator5"
        __ctrl.ControlToValidate = "HOTPUserCounter"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Counter field"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator6"
        __ctrl.ControlToValidate = "HOTPOTPDigits"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator7() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As System.Web.UI.WebControls.RegularExpressionValidator
        __ctrl = New System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator7"
        __ctrl.ControlToValidate = "NavTreeNodeLimit"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the limiting of Nodes to display in the Navigation tree"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.ControlToValidate = "TOTPClockDrift"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "TOTP Clock Drift is a required field"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator2"
        __ctrl.ControlToValidate = "TOTPTimeStep"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "TOTP Time Step is a required field"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator3"
        __ctrl.ControlToValidate = "HOTPUserCounter"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "HOTP Counter is a required field"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator4"
        __ctrl.ControlToValidate = "HOTPOTPDigits"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "HOTP Number of Digits is a required field"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary
        Dim __ctrl As System.Web.UI.WebControls.ValidationSummary
        __ctrl = New System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidationSummary1"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(67.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowMessageBox = True
        __ctrl.ShowSummary = False
        Return __ctrl
    End Function
End Class
End Namespace
