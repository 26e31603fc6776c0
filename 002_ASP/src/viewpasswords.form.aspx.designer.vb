Imports System.Web
Imports System.Web.Caching
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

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

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.GenericField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordAuditingFilter() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PasswordAuditingFilter = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordAuditingFilter"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.TheValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ObjectID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectID"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ObjectValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectValue"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlgraphStyle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.graphStyle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "graphStyle"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ExportButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        ctrl.Attributes.Add("style", "display: none;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordStrengthButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ExportPasswordStrengthButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPasswordStrengthButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        ctrl.Attributes.Add("style", "display: none;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportHistoryButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ExportHistoryButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportHistoryButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        ctrl.Attributes.Add("style", "display: none;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPermissionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.ExportPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPermissionsButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        ctrl.Attributes.Add("style", "display: none;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlEnumeratedPermissionsButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.EnumeratedPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnumeratedPermissionsButton"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return ShowReportLoading();"
        ctrl.Attributes.Add("style", "display: none;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Export"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlOneTimeAccessButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.OneTimeAccessButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OneTimeAccessButton"
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGetValueButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.GetValueButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GetValueButton"
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        ctrl.Attributes.Add("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlAnchor
        Me.AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddAuditEvent
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        ctrl.Attributes.Add("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlouterPageContainer() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.outerPageContainer = ctrl
        ctrl.ID = "outerPageContainer"
        ctrl.Attributes.Add("class", "outerPageContainer")
        ctrl.Attributes.Add("style", "width: 100%; height: 100%;")
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim mainPanel As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        Dim RadCodeBlock4 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(RadCodeBlock4)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
        Dim UserName_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlUserName_Visible()
        parser.AddParsedSubObject(UserName_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim Description_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlDescription_Visible()
        parser.AddParsedSubObject(Description_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField1_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(GenericField1_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField2_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(GenericField2_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField3_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(GenericField3_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField4_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(GenericField4_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField5_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(GenericField5_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField6_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(GenericField6_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField7_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(GenericField7_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField8_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(GenericField8_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField9_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(GenericField9_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField10_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(GenericField10_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim AccountType_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlAccountType_Visible()
        parser.AddParsedSubObject(AccountType_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim URL_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlURL_Visible()
        parser.AddParsedSubObject(URL_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim Password_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPassword_Visible()
        parser.AddParsedSubObject(Password_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim PasswordStrength_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlPasswordStrength_Visible()
        parser.AddParsedSubObject(PasswordStrength_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ExpiryDate_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlExpiryDate_Visible()
        parser.AddParsedSubObject(ExpiryDate_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim Notes_Visible As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlNotes_Visible()
        parser.AddParsedSubObject(Notes_Visible)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField1_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField1_Label()
        parser.AddParsedSubObject(GenericField1_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField2_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField2_Label()
        parser.AddParsedSubObject(GenericField2_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField3_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField3_Label()
        parser.AddParsedSubObject(GenericField3_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField4_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField4_Label()
        parser.AddParsedSubObject(GenericField4_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField5_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField5_Label()
        parser.AddParsedSubObject(GenericField5_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField6_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField6_Label()
        parser.AddParsedSubObject(GenericField6_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField7_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField7_Label()
        parser.AddParsedSubObject(GenericField7_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField8_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField8_Label()
        parser.AddParsedSubObject(GenericField8_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField9_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField9_Label()
        parser.AddParsedSubObject(GenericField9_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField10_Label As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField10_Label()
        parser.AddParsedSubObject(GenericField10_Label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(GenericField1FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(GenericField2FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(GenericField3FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(GenericField4FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(GenericField5FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(GenericField6FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(GenericField7FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(GenericField8FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(GenericField9FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(GenericField10FieldType)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim PasswordAuditingFilter As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordAuditingFilter()
        parser.AddParsedSubObject(PasswordAuditingFilter)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim TheValue As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTheValue()
        parser.AddParsedSubObject(TheValue)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ObjectID As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlObjectID()
        parser.AddParsedSubObject(ObjectID)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ObjectValue As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlObjectValue()
        parser.AddParsedSubObject(ObjectValue)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim PasswordID As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordID()
        parser.AddParsedSubObject(PasswordID)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim graphStyle As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlgraphStyle()
        parser.AddParsedSubObject(graphStyle)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34763, 292, True))
        Dim ExportButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlExportButton()
        parser.AddParsedSubObject(ExportButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ExportPasswordStrengthButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlExportPasswordStrengthButton()
        parser.AddParsedSubObject(ExportPasswordStrengthButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ExportHistoryButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlExportHistoryButton()
        parser.AddParsedSubObject(ExportHistoryButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim ExportPermissionsButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlExportPermissionsButton()
        parser.AddParsedSubObject(ExportPermissionsButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim EnumeratedPermissionsButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlEnumeratedPermissionsButton()
        parser.AddParsedSubObject(EnumeratedPermissionsButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("        " & vbCrLf & "        "))
        Dim OneTimeAccessButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(OneTimeAccessButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("        " & vbCrLf & "        "))
        Dim GetValueButton As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGetValueButton()
        parser.AddParsedSubObject(GetValueButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("        " & vbCrLf & "        "))
        Dim hiddenPasswordField As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordField)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim AddAuditLink As Global.System.Web.UI.HtmlControls.HtmlAnchor = Me.__BuildControlAddAuditLink()
        parser.AddParsedSubObject(AddAuditLink)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopUpMessage()
        parser.AddParsedSubObject(PopUpMessage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = ctrl
        ctrl.ID = "form1"
        ctrl.Name = "form1"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("    " & vbCrLf & "    "))
        Dim RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(RadScriptManager1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim RadFilter1 As Global.Telerik.Web.UI.RadFilter = Me.__BuildControlRadFilter1()
        parser.AddParsedSubObject(RadFilter1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <!-- onRequestStart Client Event is required to cancel the ajax request when the Export option is selected -->" & vbCrLf & "    "))
        Dim RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(RadAjaxManager1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim outerPageContainer As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlouterPageContainer()
        parser.AddParsedSubObject(outerPageContainer)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

End Class
End Namespace
