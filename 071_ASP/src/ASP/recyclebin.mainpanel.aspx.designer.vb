Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control261(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = False

    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control263(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)

        __ctrl.AllowRowSelect = False

    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control264(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)

        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False

    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control263(__ctrl.Selecting)
        Me.__BuildControl__control264(__ctrl.Resizing)

    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control266(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)

        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200

    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control265(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control266(__ctrl.CollapseAnimation)

    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid
        Dim ctrl As Global.Telerik.Web.UI.RadGrid

        ctrl = New Global.Telerik.Web.UI.RadGrid
        Me.RadGrid1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadGrid1"
        ctrl.AllowPaging = True
        ctrl.AllowSorting = True
        ctrl.Skin = "Metro"
        ctrl.AutoGenerateColumns = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ctrl.PageSize = 10
        ctrl.ShowStatusBar = True
        ctrl.EnableLinqExpressions = False
        Me.__BuildControl__control35(ctrl.MasterTableView)
        Me.__BuildControl__control261(ctrl.GroupingSettings)
        Me.__BuildControl__control262(ctrl.ClientSettings)
        Me.__BuildControl__control265(ctrl.FilterMenu)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReturnPasswordsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ReturnPasswordsButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ReturnPasswordsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Return to Passwords"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmptyRecycleBinButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.EmptyRecycleBinButton = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmptyRecycleBinButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return confirmEmptyRecycleBin();"
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Empty Recycle Bin"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ModifyActions = ctrl

        ctrl.ID = "ModifyActions"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim ReturnPasswordsButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlReturnPasswordsButton()
        __parser.AddParsedSubObject(ReturnPasswordsButton)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                "))
        Dim EmptyRecycleBinButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlEmptyRecycleBinButton()
        __parser.AddParsedSubObject(EmptyRecycleBinButton)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Grid Layout Actions..."
        ctrl.Font.Italic = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Save Grid Layout"
        ctrl.Value = "Save"
        ctrl.ImageUrl = "/images/black-save-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 10 Records"
        ctrl.Value = "10"
        ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 20 Records"
        ctrl.Value = "20"
        ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 30 Records"
        ctrl.Value = "30"
        ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 40 Records"
        ctrl.Value = "40"
        ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to 50 Records"
        ctrl.Value = "50"
        ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reset to All Records"
        ctrl.Value = "0"
        ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control267(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()
        __ctrl.Add(__ctrl0)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control272()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control273()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()
        __ctrl.Add(__ctrl7)

    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.GridActionsComboBox = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GridActionsComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New System.Web.UI.WebControls.Unit(160.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ctrl.AutoPostBack = True
        Me.__BuildControl__control267(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions = ctrl

        ctrl.ID = "GridActions"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox()
        __parser.AddParsedSubObject(GridActionsComboBox)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlActionsToolbar() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ActionsToolbar = ctrl

        ctrl.ID = "ActionsToolbar"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 8px;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ModifyActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlModifyActions()
        __parser.AddParsedSubObject(ModifyActions)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGridActions()
        __parser.AddParsedSubObject(GridActions)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.MainPanel = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11814, 428, True))
        Dim RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
        __parser.AddParsedSubObject(RadCodeBlock2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        "))
        Dim RadGrid1 As Global.Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()
        __parser.AddParsedSubObject(RadGrid1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "                        "))
        Dim ActionsToolbar As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlActionsToolbar()
        __parser.AddParsedSubObject(ActionsToolbar)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12242, 742, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.UserName_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.Description_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField1_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField2_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField3_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField4_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField5_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField6_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField7_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField8_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField9_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.GenericField10_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.AccountType_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlURL_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.URL_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.Password_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.PasswordStrength_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrength_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.ExpiryDate_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As Global.System.Web.UI.WebControls.CheckBox
        Dim ctrl As Global.System.Web.UI.WebControls.CheckBox

        ctrl = New Global.System.Web.UI.WebControls.CheckBox
        Me.Notes_Visible = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_Visible"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField1_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField2_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField2"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField3_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField4_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField4"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField5_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField5"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField6_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField6"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField7"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField8"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField9_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField9"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Label() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10_Label = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Label"
        ctrl.Visible = False
        ctrl.Text = "GenericField10"
        Return ctrl
    End Function

End Class
End Namespace
