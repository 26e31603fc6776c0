Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class setup_createadminaccount
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the controls of a setup form: UserID, FirstName, Surname and EmailAddress boxes
    ''' with labels, a Next button, one RequiredFieldValidator and a ValidationSummary inside
    ''' MainPanel. A RequiredFieldValidator checks a single control, so as declared only one of the
    ''' four boxes is checked for presence.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Image
    Protected WithEvents Label5 As Label
    Protected WithEvents UserID As TextBox
    Protected WithEvents Label1 As Label
    Protected WithEvents FirstName As TextBox
    Protected WithEvents Label3 As Label
    Protected WithEvents Surname As TextBox
    Protected WithEvents Label4 As Label
    Protected WithEvents EmailAddress As TextBox
    Protected WithEvents NextButton As LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents form1 As HtmlForm

End Class
