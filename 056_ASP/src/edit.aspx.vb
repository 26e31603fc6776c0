Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_securityadmins_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the controls of an edit form: an own-record notice label, a user or security group
    ''' label, a roles list box, Save and Cancel buttons, and UserID, FirstName and Surname text
    ''' boxes inside MainPanel. Each type is written from Global., so no same-named type in an
    ''' enclosing namespace can take its place.
    ''' </summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents OwnRecordLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserSGLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RolesListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' These three are TextBox controls, so their values post back with the form.
    ''' </summary>
    Protected WithEvents UserID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents FirstName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Surname As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
