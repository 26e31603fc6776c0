Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_shared_editfolder
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Every control type here carries a WebControls. or HtmlControls. prefix, resolved through the
    ''' System.Web.UI import, so these are the same types other pages name unqualified. The class's
    ''' IRequiresSessionState gives the page read-write session state even if its directive turns
    ''' session state off.
    ''' </summary>
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As WebControls.Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label2 As WebControls.Label
    Protected WithEvents FolderID As WebControls.TextBox
    Protected WithEvents Label1 As WebControls.Label
    Protected WithEvents Folder As WebControls.TextBox
    Protected WithEvents Label3 As WebControls.Label
    Protected WithEvents Description As WebControls.TextBox
    Protected WithEvents Label4 As WebControls.Label
    Protected WithEvents Permalink As WebControls.TextBox
    ''' <summary>
    ''' d_clip_button and the Div fields are HtmlGenericControl elements. Setting Visible to False
    ''' leaves them out of the output entirely, while hiding them by style keeps them in the page
    ''' for client script.
    ''' </summary>
    Protected WithEvents d_clip_button As HtmlControls.HtmlGenericControl
    Protected WithEvents PreventDragDrop As WebControls.RadioButtonList
    Protected WithEvents ManualFolderPermissions As WebControls.RadioButtonList
    Protected WithEvents ManualFolderPermissionsDiv As HtmlControls.HtmlGenericControl
    Protected WithEvents InheritPermissionsDiv1 As HtmlControls.HtmlGenericControl
    Protected WithEvents InheritPermissionsDiv2 As HtmlControls.HtmlGenericControl
    Protected WithEvents InheritPermissionsDiv3 As HtmlControls.HtmlGenericControl
    Protected WithEvents ManageFolderPermissionsDiv As HtmlControls.HtmlGenericControl
    Protected WithEvents FolderDetailsPage As Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' RadEditor exposes the edited text as HTML through its Content property, and that HTML is
    ''' what the browser posts back.
    ''' </summary>
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents GuidePage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    ''' <summary>
    ''' These LinkButtons post back through client script and run the validators first by default.
    ''' The Click event still fires when validation fails, so each handler must check Page.IsValid.
    ''' </summary>
    Protected WithEvents SaveButton As WebControls.LinkButton
    Protected WithEvents SaveAndCloseButton As WebControls.LinkButton
    Protected WithEvents ViewPermissionsButton As WebControls.LinkButton
    Protected WithEvents CloneButton As WebControls.LinkButton
    Protected WithEvents CloneFolderSpan As HtmlControls.HtmlGenericControl
    Protected WithEvents ConvertPermissionsButton As WebControls.LinkButton
    Protected WithEvents DisablePropagationButton As WebControls.LinkButton
    Protected WithEvents DeleteButton As WebControls.LinkButton
    Protected WithEvents CancelButton As WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As WebControls.ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' A page may hold a single server-side HtmlForm, and controls that post back must be inside
    ''' it.
    ''' </summary>
    Protected WithEvents form1 As HtmlControls.HtmlForm

End Class
