Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_shared_provideaccessreason
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The fields are WithEvents properties, so Handles clauses follow the control the generated
    ''' class assigns; each name must match a control ID.
    ''' </summary>
    Protected WithEvents litHead As Literal
    ''' <summary>
    ''' RadCodeBlock wraps &lt;%= %&gt; expressions so that AJAX updates can change the surrounding
    ''' controls, which ASP.NET otherwise refuses with an exception when a controls collection
    ''' contains code blocks.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label1 As Label
    Protected WithEvents Reason As TextBox
    Protected WithEvents Label17 As Label
    Protected WithEvents Password As TextBox
    Protected WithEvents VisibilityButton As ImageButton
    Protected WithEvents CopyClipboard As HtmlGenericControl
    Protected WithEvents PasswordPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PasswordDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ShowPasswordButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' Browsers send nothing for an unchecked box, so after a postback Checked reads False whether
    ''' the box was cleared or missing from the request.
    ''' </summary>
    Protected WithEvents PG_IncludeAlphaSpecial As CheckBox
    Protected WithEvents PG_IncludeWordPhrases As CheckBox
    Protected WithEvents MinLength As TextBox
    Protected WithEvents MaxLength As TextBox
    Protected WithEvents LowerCaseChars As CheckBox
    Protected WithEvents UpperCaseChars As CheckBox
    Protected WithEvents NumberChars As CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As CheckBox
    Protected WithEvents IncludeAmbiguousChars As CheckBox
    Protected WithEvents IncludeSpecialChars As CheckBox
    Protected WithEvents SpecialChars As TextBox
    Protected WithEvents IncludeBrackets As CheckBox
    Protected WithEvents BracketChars As TextBox
    Protected WithEvents PG_NumberOfWords As TextBox
    Protected WithEvents PG_MaximumWordLength As TextBox
    Protected WithEvents PG_PrefixAppendWords As TextBox
    Protected WithEvents PG_SeparateWordsWith As TextBox
    Protected WithEvents Hidden_Title As TextBox
    Protected WithEvents Hidden_UserName As TextBox
    Protected WithEvents Hidden_Description As TextBox
    ''' <summary>
    ''' HtmlInputHidden values travel with every post: client script can set them, server code reads
    ''' Value on postback, and the user can read and edit them in the browser.
    ''' </summary>
    Protected WithEvents hiddenPasswordField As HtmlInputHidden
    Protected WithEvents hidingClass As HtmlInputHidden
    Protected WithEvents DomainorHostField As HtmlInputHidden
    Protected WithEvents QueryADButton As LinkButton
    Protected WithEvents StartSaveAndSync As LinkButton
    Protected WithEvents AddAuditLink As LinkButton
    ''' <summary>
    ''' LinkButtons run validation before their Click handler by default, but the Click event still
    ''' fires when a validator fails, so a handler has to check Page.IsValid before acting.
    ''' </summary>
    Protected WithEvents Reason_RequiredFieldValidator As RequiredFieldValidator
    ''' <summary>
    ''' ValidationSummary collects the ErrorMessage of each failed validator in its validation
    ''' group.
    ''' </summary>
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
