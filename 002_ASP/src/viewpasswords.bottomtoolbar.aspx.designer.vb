Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control445 builder method.
    '''</summary>
    Private Function __BuildControl__control445() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "PASSWORD LIST ACTIONS"
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"

        __ctrl.Attributes("style") = "height: 14px !important;"


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control446 builder method.
    '''</summary>
    Private Function __BuildControl__control446() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Bulk Permissions for Individual Passwords"
        __ctrl.Value = "BulkPermissions"
        __ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control447 builder method.
    '''</summary>
    Private Function __BuildControl__control447() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Bulk Update Passwords"
        __ctrl.Value = "BulkUpdate"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control448 builder method.
    '''</summary>
    Private Function __BuildControl__control448() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Bulk Update Password Reset Options"
        __ctrl.Value = "BulkUpdateReset"
        __ctrl.ImageUrl = "/images/black-bulk-update-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control449 builder method.
    '''</summary>
    Private Function __BuildControl__control449() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Convert to Shared Password List"
        __ctrl.Value = "ConvertShared"
        __ctrl.ImageUrl = "/images/black-change-access-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control450 builder method.
    '''</summary>
    Private Function __BuildControl__control450() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Delete Password List"
        __ctrl.Value = "Delete"
        __ctrl.ImageUrl = "/images/black-delete-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control451 builder method.
    '''</summary>
    Private Function __BuildControl__control451() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Edit Password List Details"
        __ctrl.Value = "Edit"
        __ctrl.ImageUrl = "/images/black-password-lists-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control452 builder method.
    '''</summary>
    Private Function __BuildControl__control452() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Import Passwords"
        __ctrl.Value = "Import"
        __ctrl.ImageUrl = "/images/black-import-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control453 builder method.
    '''</summary>
    Private Function __BuildControl__control453() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Save Password List as Template"
        __ctrl.Value = "Template"
        __ctrl.ImageUrl = "/images/black-password-list-templates-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control454 builder method.
    '''</summary>
    Private Function __BuildControl__control454() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Toggle Visibility of Web API IDs"
        __ctrl.Value = "WebAPI"
        __ctrl.ImageUrl = "/images/black-web-api-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control455 builder method.
    '''</summary>
    Private Function __BuildControl__control455() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Password List Permissions"
        __ctrl.Value = "Permissions"
        __ctrl.ImageUrl = "/images/black-user-accounts-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control456 builder method.
    '''</summary>
    Private Function __BuildControl__control456() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "View Recycle Bin"
        __ctrl.Value = "RecycleBin"
        __ctrl.ImageUrl = "/images/black-recycle-bin-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control457 builder method.
    '''</summary>
    Private Function __BuildControl__control457() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "EXPORT"
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"

        __ctrl.Attributes("style") = "height: 14px !important;"


        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control458 builder method.
    '''</summary>
    Private Function __BuildControl__control458() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "All Password History Report"
        __ctrl.Value = "ExportHistory"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control459 builder method.
    '''</summary>
    Private Function __BuildControl__control459() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "All Passwords Report"
        __ctrl.Value = "Export"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control460 builder method.
    '''</summary>
    Private Function __BuildControl__control460() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Enumerated Permissions Report"
        __ctrl.Value = "EnumeratedPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control461 builder method.
    '''</summary>
    Private Function __BuildControl__control461() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Password Strength Report"
        __ctrl.Value = "ExportPasswordStrength"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control462 builder method.
    '''</summary>
    Private Function __BuildControl__control462() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.Text = "Standard Permissions Report"
        __ctrl.Value = "ExportPermissions"
        __ctrl.ImageUrl = "/images/black-report-16.png"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control443 builder method.
    '''</summary>
    Private Sub __BuildControl__control443(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem

        __ctrl1 = Me.__BuildControl__control444()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control445()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control446()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control447()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control448()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control449()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control450()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control451()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control452()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control453()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control454()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control455()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control456()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control457()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control458()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control459()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control460()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control461()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control462()
        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControlListAdminActionsComboBox builder method.
    '''</summary>
    Private Function __BuildControlListAdminActionsComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As New Telerik.Web.UI.RadComboBox

        Me.ListAdminActionsComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ListAdminActionsComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(290.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.EnableScreenBoundaryDetection = True
        __ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"

        Me.__BuildControl__control443(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlListAdminActions builder method.
    '''</summary>
    Private Function __BuildControlListAdminActions() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ListAdminActions = __ctrl

        __ctrl.ID = "ListAdminActions"
        __ctrl.Attributes("style") = "display: inline;"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __parsedTemplateControl As System.Web.UI.Control

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

        __parsedTemplateControl = Me.__BuildControlListAdminActionsComboBox()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlActionsToolbar builder method.
    '''</summary>
    Private Function __BuildControlActionsToolbar() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ActionsToolbar = __ctrl

        __ctrl.ID = "ActionsToolbar"
        __ctrl.Attributes("style") = "margin-top: 8px; min-width: 780px;"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __parsedTemplateControl As System.Web.UI.Control

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __parsedTemplateControl = Me.__BuildControlModifyActions()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __parsedTemplateControl = Me.__BuildControlDocumentsButton()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __parsedTemplateControl = Me.__BuildControlPermalinkButton()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __parsedTemplateControl = Me.__BuildControlGridActions()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))

        __parsedTemplateControl = Me.__BuildControlListAdminActions()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlActionsToolbarPanel builder method.
    '''</summary>
    Private Function __BuildControlActionsToolbarPanel() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel

        Me.ActionsToolbarPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ActionsToolbarPanel"
        __ctrl.RenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __parsedTemplateControl As System.Web.UI.Control

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))

        __parsedTemplateControl = Me.__BuildControlActionsToolbar()
        parser.AddParsedSubObject(__parsedTemplateControl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRecentyActivityImage builder method.
    '''</summary>
    Private Function __BuildControlRecentyActivityImage() As System.Web.UI.WebControls.Image

        Dim __ctrl As New System.Web.UI.WebControls.Image

        Me.RecentyActivityImage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RecentyActivityImage"
        __ctrl.ImageUrl = "~/images/black-auditing-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlClearFilterButton builder method.
    '''</summary>
    Private Function __BuildControlClearFilterButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        Me.ClearFilterButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ClearFilterButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "HideClearFilterButton();"
        __ctrl.Attributes("style") = "font-size: 14px; display: none;"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Clear Filter"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control465 builder method.
    '''</summary>
    Private Function __BuildControl__control465() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn

        __ctrl.DataField = "AuditDate"
        __ctrl.HeaderText = "Date"
        __ctrl.SortExpression = "AuditDate"
        __ctrl.UniqueName = "AuditDate"
        __ctrl.DataType = GetType(System.DateTime)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(150.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(150.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control468 builder method.
    '''</summary>
    Private Function __BuildControl__control468() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control468

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control468 method.
    '''</summary>
    Public Sub __DataBind__control468(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Description")), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control469 builder method.
    '''</summary>
    Private Function __BuildControl__control469() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ViewPasswordButtonFromAuditing"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "ViewPasswordFromAuditing"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("View Password"))

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control469

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control469 method.
    '''</summary>
    Public Sub __DataBinding__control469(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

        __ctrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))
    End Sub

    '''<summary>
    '''__BuildControl__control470 builder method.
    '''</summary>
    Private Function __BuildControl__control470() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "LinkSpacer"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;|&nbsp;"))

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control470

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control470 method.
    '''</summary>
    Public Sub __DataBinding__control470(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))

    End Sub

    '''<summary>
    '''__BuildControl__control471 builder method.
    '''</summary>
    Private Function __BuildControl__control471() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ViewHistoryButtonFromAuditing"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "ViewHistoryFromAuditing"

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("View History"))

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control471

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control471 method.
    '''</summary>
    Public Sub __DataBinding__control471(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

        __ctrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True"))

    End Sub

    '''<summary>
    '''__BuildControl__control467 builder method.
    '''</summary>
    Private Sub __BuildControl__control467(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control468()

        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control469()

        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3 = Me.__BuildControl__control470()

        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton
        __ctrl4 = Me.__BuildControl__control471()

        parser.AddParsedSubObject(__ctrl4)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

    End Sub

    '''<summary>
    '''__BuildControl__control472 builder method.
    '''</summary>
    Private Sub __BuildControl__control472(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)


    End Sub

    '''<summary>
    '''__BuildControl__control466 builder method.
    '''</summary>
    Private Function __BuildControl__control466() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control467, Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)

        Me.__BuildControl__control472(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control464 builder method.
    '''</summary>
    Private Sub __BuildControl__control464(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

        Dim __ctrl1 As Telerik.Web.UI.GridDateTimeColumn
        __ctrl1 = Me.__BuildControl__control465()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control466()
        __ctrl.Add(__ctrl2)


    End Sub

    '''<summary>
    '''__BuildControl__control463 builder method.
    '''</summary>
    Private Sub __BuildControl__control463(ByVal __ctrl As Telerik.Web.UI.GridTableView)

        __ctrl.DataKeyNames = New String() {"AuditDate"}
        __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
        __ctrl.AllowFilteringByColumn = False
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev

        Me.__BuildControl__control464(__ctrl.Columns)


    End Sub

    '''<summary>
    '''__BuildControl__control473 builder method.
    '''</summary>
    Private Sub __BuildControl__control473(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False


    End Sub

    '''<summary>
    '''__BuildControl__control475 builder method.
    '''</summary>
    Private Sub __BuildControl__control475(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False


    End Sub

    '''<summary>
    '''__BuildControl__control476 builder method.
    '''</summary>
    Private Sub __BuildControl__control476(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False


    End Sub


End Class
End Namespace
