Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_pstrength_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field is a WithEvents property the generated page class fills by matching control IDs,
    ''' and Handles clauses attach through it.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' The Global. prefix starts name lookup at the root namespace, so a project namespace or type
    ''' named Telerik or AjaxControlToolkit cannot capture these references.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    Protected WithEvents Password As TextBox
    ''' <summary>
    ''' The toolkit's PasswordStrength extender attaches to the TextBox named by its TargetControlID
    ''' and updates a strength indicator in the browser as the user types. It needs a ScriptManager
    ''' on the page, which the RadScriptManager subclass provides.
    ''' </summary>
    Protected WithEvents PasswordStrength As Global.AjaxControlToolkit.PasswordStrength
    Protected WithEvents Image3 As Image
    Protected WithEvents StrengthHelpLabel As Label
    Protected WithEvents PasswordStrengthDiv As HtmlGenericControl
    Protected WithEvents TestPasswordStrengthPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents PolicyName As TextBox
    Protected WithEvents PolicyDescription As TextBox
    Protected WithEvents MinimumLowerCaseCharacters As TextBox
    Protected WithEvents MinimumUpperCaseCharacters As TextBox
    Protected WithEvents MinimumNumericCharacters As TextBox
    Protected WithEvents MinimumSymbolCharacters As TextBox
    Protected WithEvents PreferredPasswordLength As TextBox
    ''' <summary>
    ''' While no item is selected, a RadioButtonList gives an empty SelectedValue and a
    ''' SelectedIndex of -1, so code reading these lists has to allow for that.
    ''' </summary>
    Protected WithEvents RequiresUpperAndLowerCase As RadioButtonList
    Protected WithEvents BalloonHelp1 As Image
    Protected WithEvents PasswordStrengthCompliance As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents BalloonHelp2 As Image
    Protected WithEvents ComplianceMandatory As RadioButtonList
    Protected WithEvents PolicySettings As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents LengthWeighting As TextBox
    Protected WithEvents NumericWeighting As TextBox
    Protected WithEvents CasingWeighting As TextBox
    Protected WithEvents SymbolWeighting As TextBox
    Protected WithEvents CalculationWeightingPage As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' A RequiredFieldValidator fails only when its control's trimmed value equals InitialValue,
    ''' empty by default, so spaces alone are treated as no input.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator4 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator5 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator6 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator7 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator8 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator9 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator10 As RequiredFieldValidator
    ''' <summary>
    ''' By default (ValidateEmptyText False), a CustomValidator does not call its ServerValidate
    ''' handler when its ControlToValidate is empty, so that handler never sees blank input.
    ''' </summary>
    Protected WithEvents CustomValidator1 As CustomValidator
    ''' <summary>
    ''' A RegularExpressionValidator requires the whole value to match, but it passes empty input.
    ''' For example, with the pattern \d+, "12" passes, "12a" fails and "" passes, so blanks are
    ''' refused only by a RequiredFieldValidator.
    ''' </summary>
    Protected WithEvents RegularExpressionValidator1 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator2 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator3 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator4 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator5 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator6 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator7 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator8 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator9 As RegularExpressionValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
