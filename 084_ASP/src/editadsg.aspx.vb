Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_securitygroups_editadsg
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each WithEvents field is a property the generated page class sets by control ID; renaming
    ''' one without its control breaks the page's compilation.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label5 As Label
    Protected WithEvents SecurityGroupName As Label
    Protected WithEvents Label2 As Label
    Protected WithEvents ADDomain As Label
    Protected WithEvents Label1 As Label
    ''' <summary>
    ''' Description is the only TextBox here; Labels post no value back, so SecurityGroupName and
    ''' ADDomain cannot be changed by the user.
    ''' </summary>
    Protected WithEvents Description As TextBox
    Protected WithEvents SecurityGroupDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
