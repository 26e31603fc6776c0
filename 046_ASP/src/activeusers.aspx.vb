Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_activeusers
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field must share its name with a control ID in the markup and have a matching type, or
    ''' the generated class that assigns it does not compile.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' A System.Web.UI.Timer posts the page back each time its Interval elapses while it is
    ''' enabled. The Global prefix pins the type to that namespace.
    ''' </summary>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadFilter1 As Telerik.Web.UI.RadFilter
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image6 As Image
    Protected WithEvents Image1 As Image
    Protected WithEvents timerLabel1 As Label
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents ActiveUsers_Div As HtmlGenericControl
    Protected WithEvents Image7 As Image
    Protected WithEvents Image2 As Image
    Protected WithEvents timerLabel2 As Label
    Protected WithEvents RadGrid2 As Telerik.Web.UI.RadGrid
    Protected WithEvents RecentAuditEvents_Div As HtmlGenericControl
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents outerPageContainer As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
