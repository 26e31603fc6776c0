Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_users_add
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field is declared WithEvents, so VB wraps it in a property whose setter moves
    ''' Handles-clause handlers from the old control to the new one. The field name must equal the
    ''' control's ID, and the type must fit the control, or the page fails to compile. litHead is a
    ''' Literal, so its Text is written out with no wrapping tag and, in the default mode, no HTML
    ''' encoding.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' RadScriptManager derives from ASP.NET's ScriptManager, which allows one instance per page
    ''' and must be present before the Telerik AJAX controls can render.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As RadScriptManager
    ''' <summary>
    ''' RadAjaxManager is likewise limited to one instance per page; a second one throws when the
    ''' page loads.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents LocalAccountsAlert As HtmlGenericControl
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents Label2 As Label
    Protected WithEvents ADDomainComboBox As RadComboBox
    Protected WithEvents AD_UI1 As HtmlGenericControl
    Protected WithEvents Label5 As Label
    Protected WithEvents UserID As TextBox
    Protected WithEvents Label1 As Label
    Protected WithEvents FirstName As TextBox
    Protected WithEvents Label3 As Label
    Protected WithEvents Surname As TextBox
    Protected WithEvents Label4 As Label
    Protected WithEvents EmailAddress As TextBox
    Protected WithEvents Label8 As Label
    Protected WithEvents Department As TextBox
    Protected WithEvents Label9 As Label
    Protected WithEvents Office As TextBox
    Protected WithEvents Label7 As Label
    Protected WithEvents LocaleComboBox As RadComboBox
    Protected WithEvents Label6 As Label
    Protected WithEvents Password As TextBox
    Protected WithEvents AD_UI2 As HtmlGenericControl
    Protected WithEvents DetailsPage As RadPageView
    Protected WithEvents Label10 As Label
    Protected WithEvents SearchTextBox As TextBox
    Protected WithEvents SearchButton As ImageButton
    Protected WithEvents SearchResultsListBox As RadListBox
    Protected WithEvents RadAjaxPanel1 As RadAjaxPanel
    Protected WithEvents GrantButton As RadButton
    Protected WithEvents RevokeButton As RadButton
    Protected WithEvents AddSecurityGroupListBox As RadListBox
    Protected WithEvents RadAjaxPanel2 As RadAjaxPanel
    Protected WithEvents RadPageView1 As RadPageView
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents SaveAddButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' A RequiredFieldValidator fails only when its control's value, trimmed, equals InitialValue,
    ''' which is empty by default, so input of only spaces counts as missing.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator5 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents Password_RequiredFieldValidator As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As RadAjaxPanel
    ''' <summary>
    ''' ASP.NET allows a single server-side form per page, and every control that posts back must
    ''' sit inside it.
    ''' </summary>
    Protected WithEvents form1 As HtmlForm

End Class
