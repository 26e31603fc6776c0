Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField3PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField4PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField5PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField6PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField7PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField8PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField9PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10PasswordGeneratorID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.GenericField10PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10PasswordGeneratorID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrivilegedAccountID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PrivilegedAccountID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivilegedAccountID"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.UserHasPermissionsToPrivilegedAccountCredential = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserHasPermissionsToPrivilegedAccountCredential"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbottomPositionDivx() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.bottomPositionDivx = ctrl
        ctrl.ID = "bottomPositionDivx"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlIE11PasswordFieldFix() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.IE11PasswordFieldFix = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IE11PasswordFieldFix"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitle_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.Title_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Title_RequiredFieldValidator"
        ctrl.ControlToValidate = "Title_Field"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Title is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.UserName_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName_RequiredFieldValidator"
        ctrl.ControlToValidate = "UserName"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "UserName is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.Description_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description_RequiredFieldValidator"
        ctrl.ControlToValidate = "Description"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Description is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField1_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 1 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField2_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 2 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField3_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 3 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField4_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField4"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 4 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField5_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField5"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 5 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField6_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField6"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 6 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField7_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField7"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 7 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField8_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField8"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 8 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField9_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField9"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 9 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.GenericField10_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_RequiredFieldValidator"
        ctrl.ControlToValidate = "GenericField10"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Generic Field 10 is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_RequiredFieldValidator() As Global.System.Web.UI.WebControls.CustomValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.CustomValidator()
        Me.AccountType_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AccountType_RequiredFieldValidator"
        ctrl.ClientValidationFunction = "validateCombo"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Account Type is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.URL_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL_RequiredFieldValidator"
        ctrl.ControlToValidate = "URL"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "URL is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.Password_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password_RequiredFieldValidator"
        ctrl.ControlToValidate = "Password"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Password is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.ConfirmPassword_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ConfirmPassword_RequiredFieldValidator"
        ctrl.ControlToValidate = "ConfirmPassword"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Confirm Password is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpiryDate_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.ExpiryDate_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiryDate_RequiredFieldValidator"
        ctrl.ControlToValidate = "Raddatepicker1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Expiry Date is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNotes_RequiredFieldValidator() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.Notes_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Notes_RequiredFieldValidator"
        ctrl.ControlToValidate = "RadEditor1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Notes is a required field"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCompareValidator1() As Global.System.Web.UI.WebControls.CompareValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.CompareValidator()
        Me.CompareValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CompareValidator1"
        ctrl.ControlToValidate = "ConfirmPassword"
        ctrl.ControlToCompare = "Password"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "The Password and Confirm Password fields must match."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "AddDaysToExpiryDate"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Add Days to Expiry Date field - on the Reset Options tab"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As New Global.System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidingClass() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidingClass = ctrl
        ctrl.ID = "hidingClass"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.AddAuditLink = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddAuditLink"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function
End Class
End Namespace
