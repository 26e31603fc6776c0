Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class remotesessionlauncher_provideaccessreason
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Because this base class implements IRequiresSessionState, the derived page gets read-write
    ''' session state even if its directive disables session state. WebControls.Image resolves
    ''' through the System.Web.UI import to the same Image type other pages name unqualified.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As WebControls.Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label1 As Label
    Protected WithEvents Reason As TextBox
    Protected WithEvents PasswordDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' These LinkButtons render as links that post back through a client script call, so they do
    ''' nothing in a browser with scripts disabled.
    ''' </summary>
    Protected WithEvents LaunchButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
