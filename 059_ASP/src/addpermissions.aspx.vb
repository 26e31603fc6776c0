Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_templates_addpermissions
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Declares the controls of a permissions page. A search box, button and radio list sit above
    ''' SearchResultsListBox. Three access levels follow, each with a Grant and a Revoke button
    ''' beside its own list box in its own Ajax panel. Below come a MobileAccess choice, Save and
    ''' Cancel, and two loading panels. Implementing IRequiresSessionState gives the page read-write
    ''' Session access. Each field is assigned from the control whose ID equals its name.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock2 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label9 As Label
    Protected WithEvents SearchTextBox As TextBox
    Protected WithEvents SearchButton As ImageButton
    Protected WithEvents SearchForRadioButton As RadioButtonList
    Protected WithEvents VertSpacingImage1 As Image
    Protected WithEvents ViewDetailsButton As ImageButton
    Protected WithEvents SearchResultsListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' Each access level repeats the same trio of Grant button, Revoke button and list box, wrapped
    ''' in RadAjaxPanel2, 3 or 4. A new level needs another trio and panel whose IDs match the new
    ''' fields.
    ''' </summary>
    Protected WithEvents GrantViewButton As Telerik.Web.UI.RadButton
    Protected WithEvents RevokeViewButton As Telerik.Web.UI.RadButton
    Protected WithEvents ViewPasswordsAccessListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel2 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents GrantModifyButton As Telerik.Web.UI.RadButton
    Protected WithEvents RevokeModifyButton As Telerik.Web.UI.RadButton
    Protected WithEvents ModifyPasswordsAccessListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel3 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents GrantListAdminButton As Telerik.Web.UI.RadButton
    Protected WithEvents RevokeListAdminButton As Telerik.Web.UI.RadButton
    Protected WithEvents ListAdminAccessListBox As Telerik.Web.UI.RadListBox
    Protected WithEvents RadAjaxPanel4 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image7 As Image
    Protected WithEvents MobileAccess As RadioButtonList
    Protected WithEvents AccessPermissionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As Label
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents loadingImage1 As Image
    ''' <summary>
    ''' Each RadAjaxLoadingPanel is declared just after its own image, loadingImage1 or
    ''' loadingImage2.
    ''' </summary>
    Protected WithEvents RadAjaxLoadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents loadingImage2 As Image
    Protected WithEvents RadAjaxLoadingPanel2 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents form1 As HtmlForm

End Class
