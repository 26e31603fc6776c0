Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

' Code-behind of ~/passwords/shared/bulkupdateresets.aspx: only the control fields its generated class
' assigns (no handlers: the generated class wires none, and the page's own logic is not in the project).
Public Class passwords_shared_bulkupdateresets
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The generated class assigns each control to the field whose name matches the control's ID in
    ''' the markup, so renaming a field or changing its type out of step with the markup stops the
    ''' generated class compiling. WithEvents means that assigning a control moves any Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Protected WithEvents AG_HourRadComboBox As RadComboBox
    Protected WithEvents AccountHeartbeatDiv As HtmlGenericControl
    Protected WithEvents AccountTypeDiv As HtmlGenericControl
    Protected WithEvents AccountTypeDiv2 As HtmlGenericControl
    Protected WithEvents BeginDatePicker As RadDatePicker
    Protected WithEvents ChangeCheckBox1 As CheckBox
    Protected WithEvents ChangeCheckBox2 As CheckBox
    Protected WithEvents ClearButton As LinkButton
    Protected WithEvents CloseButton As LinkButton
    ''' <summary>
    ''' EnablePasswordResetSchedule, HeartbeatEnabled, PasswordResetEnabled and
    ''' SearchPasswordResetEnabled are plain CheckBoxes, so their Checked state is posted with the
    ''' form and read on the server, not raised through any handler here.
    ''' </summary>
    Protected WithEvents EnablePasswordResetSchedule As CheckBox
    Protected WithEvents EndDatePicker As RadDatePicker
    Protected WithEvents ExpiryDateDiv As HtmlGenericControl
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents HeartbeatEnabled As CheckBox
    Protected WithEvents Image2 As Image
    Protected WithEvents ImageComboBox As RadComboBox
    Protected WithEvents ImageComboBox2 As RadComboBox
    Protected WithEvents Label1 As Label
    Protected WithEvents Label14 As Label
    Protected WithEvents Label15 As Label
    Protected WithEvents Label18 As Label
    Protected WithEvents Label4 As Label
    Protected WithEvents Label5 As Label
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents NodeImage As Image
    Protected WithEvents NodeImage2 As Image
    Protected WithEvents PasswordResetDiv As HtmlGenericControl
    Protected WithEvents PasswordResetEnabled As CheckBox
    ''' <summary>
    ''' PasswordValidationTab is one of four RadPageView fields, with RadPageView1, SearchPage and
    ''' PasswordResetOptionsTab, all declared alongside RadMultiPage1 and RadTabStrip1.
    ''' </summary>
    Protected WithEvents PasswordValidationTab As RadPageView
    Protected WithEvents PopUpMessage As HtmlGenericControl
    ''' <summary>
    ''' PrivilegedAccountID and UserHasPermissionsToPrivilegedAccountCredential are TextBoxes, so
    ''' whatever they hold arrives as posted text, and any code that reads them must parse it.
    ''' </summary>
    Protected WithEvents PrivilegedAccountID As TextBox
    Protected WithEvents PrivilegedAccountSearch As RadComboBox
    Protected WithEvents PrivilegedAccounts As RadComboBox
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents RadPageView1 As RadPageView
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents Raddatepicker1 As RadDatePicker
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents Scripts As RadComboBox
    Protected WithEvents SearchButton As LinkButton
    Protected WithEvents SearchFields As TextBox
    Protected WithEvents SearchPage As RadPageView
    Protected WithEvents SearchPasswordResetEnabled As CheckBox
    Protected WithEvents UserHasPermissionsToPrivilegedAccountCredential As TextBox
    Protected WithEvents Val_MinuteRadComboBox As RadComboBox
    Protected WithEvents ValidationScriptDiv As HtmlGenericControl
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents litHead As Literal
    Protected WithEvents ChangeCheckBox4 As CheckBox
    Protected WithEvents PasswordResetOptionsTab As RadPageView
    Protected WithEvents Val_HourRadComboBox As RadComboBox
    Protected WithEvents ValidationScripts As RadComboBox
End Class
