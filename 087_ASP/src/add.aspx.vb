Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_securityadmins_add
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The fields are WithEvents properties set by the generated page class from matching control
    ''' IDs, and Handles clauses attach through them.
    ''' </summary>
    Protected WithEvents litHead As Literal
    ''' <summary>
    ''' Each RadCodeBlock wraps &lt;%= %&gt; blocks, which otherwise make ASP.NET throw when AJAX
    ''' changes the controls of their parent.
    ''' </summary>
    Protected WithEvents RadCodeBlock2 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Label9 As Label
    Protected WithEvents SearchTextBox As TextBox
    Protected WithEvents SearchButton As ImageButton
    ''' <summary>
    ''' SearchForRadioButton's SelectedValue is an empty string until an item is selected.
    ''' </summary>
    Protected WithEvents SearchForRadioButton As RadioButtonList
    Protected WithEvents VertSpacingImage1 As Image
    Protected WithEvents ViewDetailsButton As ImageButton
    Protected WithEvents SearchResultsListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents AddUserButton As Telerik.Web.UI.RadButton
    Protected WithEvents RemoveUserButton As Telerik.Web.UI.RadButton
    Protected WithEvents NewMembersListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel2 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RolesListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel3 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents StatusLabel As Label
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents loadingImage1 As Image
    ''' <summary>
    ''' A RadAjaxLoadingPanel is shown over the controls being updated while an AJAX request runs,
    ''' and hidden again when the response arrives.
    ''' </summary>
    Protected WithEvents RadAjaxLoadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents loadingImage2 As Image
    Protected WithEvents RadAjaxLoadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
