Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_shared_addfolder
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the controls of a folder form: Folder and Description boxes; PreventDragDrop,
    ''' ManualFolderPermissions and AllowPermissionProp radio lists, each with a descriptive div; a
    ''' guide tab holding a RadEditor; and Save, Save-and-add and Cancel buttons.
    ''' HiddenSelectedTreeNode is a TextBox, so its value comes back with each postback. The page
    ''' framework assigns each field from the control whose ID equals its name.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label1 As Label
    Protected WithEvents Folder As TextBox
    Protected WithEvents Label3 As Label
    Protected WithEvents Description As TextBox
    Protected WithEvents PreventDragDrop As RadioButtonList
    ''' <summary>
    ''' The Div fields are HtmlGenericControl instances, so server code can hide or show each block
    ''' by its Visible property or style.
    ''' </summary>
    Protected WithEvents FolderPermissionsDescriptionDiv As HtmlGenericControl
    Protected WithEvents ManualFolderPermissions As RadioButtonList
    Protected WithEvents ManualFolderPermissionsDiv As HtmlGenericControl
    Protected WithEvents AllowPermissionProp As RadioButtonList
    Protected WithEvents PropagatePermissionsDiv As HtmlGenericControl
    Protected WithEvents InheritPermissionsDiv As HtmlGenericControl
    Protected WithEvents ManageFolderPermissionsDiv As HtmlGenericControl
    Protected WithEvents FolderDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents GuidePage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents SaveAddButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents HiddenSelectedTreeNode As TextBox
    ''' <summary>
    ''' This single validator checks one control, and ValidationSummary1 collects its message.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
