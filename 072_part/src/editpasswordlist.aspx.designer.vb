Option Strict On
Option Explicit On

Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page
    
    '''<summary>
    '''litHead control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    
    '''<summary>
    '''RadCodeBlock1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    
    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    
    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    
    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    
    '''<summary>
    '''Image2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''AlertImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AlertImage As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''LinkedTemplate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkedTemplate As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''LinkedTemplateAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkedTemplateAlert As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadCodeBlock2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    
    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip
    
    '''<summary>
    '''Image14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image14 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''Label1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''PasswordList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordList As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''Label3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''Description control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Description As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''Label4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''NodeImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NodeImage As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''ImageComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ImageComboBox As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''HintButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HintButton As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''NodeImagePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NodeImagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''Label5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''PasswordStrengthComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthComboBox As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''PasswordStrengthImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthImage As Global.System.Web.UI.WebControls.ImageButton
    
    '''<summary>
    '''StrengthPolicyPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents StrengthPolicyPanel As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''Label6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''PasswordGeneratorComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordGeneratorComboBox As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''Image6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image6 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''GeneratePasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GeneratePasswordButton As Global.System.Web.UI.WebControls.ImageButton
    
    '''<summary>
    '''PasswordGeneratorPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordGeneratorPanel As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''Label7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''CodePage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CodePage As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''Image8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image8 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''CodePagePanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CodePagePanel As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''Label8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''AuthenticationType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AuthenticationType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''Image7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image7 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''AuthPassword control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AuthPassword As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadAjaxPanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''Image13 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image13 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''SharedPrivateImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SharedPrivateImage As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''SharedPrivateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SharedPrivateLabel As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''MarkAsPrivateDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MarkAsPrivateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''PasswordResetEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''AllowExport control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AllowExport As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''AllowExportImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AllowExportImage As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''TimeBasedAccessRequired control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TimeBasedAccessRequired As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image3 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''HandshakeApprovalRequired control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HandshakeApprovalRequired As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''PreventPasswordReuseCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreventPasswordReuseCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PreventPasswordReuse control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreventPasswordReuse As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''ForcePasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ForcePasswordGenerator As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HidePasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HidePasswords As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''ShowGuide control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ShowGuide As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PreventDragDrop control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreventDragDrop As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image12 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''PreventBadPasswordUse control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreventBadPasswordUse As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image11 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''ProvideAccessReason control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ProvideAccessReason As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PreventExpiryDateModification control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreventExpiryDateModification As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''SetExpiryDateOption control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SetExpiryDateOption As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''SetExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''ExpiryDateResetOption control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateResetOption As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''ResetExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ResetExpiryDate As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''AuthenticationPerSession control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AuthenticationPerSession As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image9 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''ShowActiveDirectoryActions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ShowActiveDirectoryActions As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image10 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''CopyTemplate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyTemplate As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''CopyPasswordList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyPasswordList As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''LinkToTemplate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LinkToTemplate As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''Image15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image15 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''CopyPermissionsTemplate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyPermissionsTemplate As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''CopyPermissionsPasswordList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CopyPermissionsPasswordList As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''Image18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image18 As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''PropPermissionsDiv2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PropPermissionsDiv2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''APR_Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents APR_Image As Global.System.Web.UI.WebControls.Image
    
    '''<summary>
    '''APR_Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents APR_Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''EnablePasswordResetSchedule control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EnablePasswordResetSchedule As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''AG_HourRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AG_HourRadComboBox As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''AG_MinuteRadComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AG_MinuteRadComboBox As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''AddDaysToExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AddDaysToExpiryDate As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''Div1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Div1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''PasswordListDetailsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordListDetailsPage As Global.Telerik.Web.UI.RadPageView
    
    '''<summary>
    '''TitleCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''TitleRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''UserNameCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''UserNameRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''DescriptionCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''DescriptionRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''AccountTypeCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''AccountTypeRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''URLCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''URLRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PasswordCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PasswordRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PasswordStrengthCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PasswordStrengthRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordStrengthRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''ExpiryDateCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''ExpiryDateRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''NotesCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''NotesRequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesRequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField1CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField1Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField1Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField1RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField1EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField1FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField1PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField1PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField1PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField1Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField1Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField1Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField1Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField1Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField2CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField2Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField2Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField2RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField2EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField2PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField2PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField2PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField2Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField2Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField2Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField2Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField2Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField2Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField3CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField3Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField3Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField3RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField3EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField3FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField3PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField3PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField3PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField3Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField3Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField3Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField3Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField3Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField3Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField4CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField4Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField4Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField4RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField4EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField4FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField4PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField4PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField4PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField4Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField4Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField4Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField4Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField4Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField4Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField5CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField5Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField5Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField5RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField5EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField5FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField5PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField5PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField5PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField5Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField5Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField5Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField5Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField5Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField5Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField6CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField6Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField6RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField6EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField6PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField6PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField6PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField6Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField6Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField6Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField6Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField6Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField6Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField7CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField7Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField7Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField7RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField7EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField7FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField7PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField7PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField7PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField7Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField7Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField7Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField7Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField7Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField7Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField8CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField8Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField8Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField8RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField8EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField8FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField8PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField8PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField8PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField8Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField8Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField8Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField8Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField8Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField8Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField9CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField9Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField9Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField9RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField9EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField9FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField9PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField9PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField9PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField9Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField9Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField9Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField9Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField9Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField9Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''GenericField10CheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10CheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField10Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''GenericField10Textbox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Textbox As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField10RequiredCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10RequiredCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField10EncryptCheckBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10EncryptCheckBox As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenField10FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10FieldType As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField10PasswordStrengthPolicy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10PasswordStrengthPolicy As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''GenField10PasswordGenerator control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenField10PasswordGenerator As Global.Telerik.Web.UI.RadComboBox
    
    '''<summary>
    '''PasswordField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''SelectField10Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField10Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''SelectField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelectField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''RadioField10Values control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField10Values As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''RadioField10Settings control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadioField10Settings As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''CustomizeFieldsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView
    
    '''<summary>
    '''RadEditor1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadEditor1 As Global.Telerik.Web.UI.RadEditor
    
    '''<summary>
    '''GuidePage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GuidePage As Global.Telerik.Web.UI.RadPageView
    
    '''<summary>
    '''Label2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    
    '''<summary>
    '''APIKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents APIKey As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenerateNewKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenerateNewKeyButton As Global.System.Web.UI.WebControls.LinkButton
    
    '''<summary>
    '''API_RetrievePasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_RetrievePasswords As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''API_UpdatePasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_UpdatePasswords As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''API_AddPasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_AddPasswords As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''API_RetrieveHistory control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_RetrieveHistory As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''API_ReturnBlankPasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_ReturnBlankPasswords As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''API_ReturnBlankPasswordsGenericFields control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents API_ReturnBlankPasswordsGenericFields As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''APIAllowedIPRanges control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents APIAllowedIPRanges As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''APIKeyPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents APIKeyPage As Global.Telerik.Web.UI.RadPageView
    
    '''<summary>
    '''RadMultiPage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage
    
    '''<summary>
    '''SaveButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    
    '''<summary>
    '''SaveCloseButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SaveCloseButton As Global.System.Web.UI.WebControls.LinkButton
    
    '''<summary>
    '''CancelButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    
    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    
    '''<summary>
    '''RequiredFieldValidator3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RequiredFieldValidator3 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    
    '''<summary>
    '''RegularExpressionValidator1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    
    '''<summary>
    '''RegularExpressionValidator2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    
    '''<summary>
    '''RegularExpressionValidator3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    
    '''<summary>
    '''RegularExpressionValidator5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RegularExpressionValidator5 As Global.System.Web.UI.WebControls.RegularExpressionValidator
    
    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    
    '''<summary>
    '''MainPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    
    '''<summary>
    '''PrivatePasswordList control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PrivatePasswordList As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''EnablePasswordResetScheduleOriginal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents EnablePasswordResetScheduleOriginal As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_UserName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_UserName As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_Description control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_Description As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_AccountType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_AccountType As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_URL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_URL As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_Password control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_Password As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_PasswordStrength control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_PasswordStrength As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_ExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_ExpiryDate As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField1 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField2 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField3 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField4 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField5 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField6 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField7 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField8 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField9 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''HD_GenericField10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_GenericField10 As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HD_PasswordResetEnabled control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HD_PasswordResetEnabled As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField1Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField2Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField3Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField4Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField5Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField6Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField7Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField8Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField9Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''GenericField10Encrypted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Encrypted As Global.System.Web.UI.WebControls.CheckBox
    
    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    
    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    
End Class
