Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_licenses_extendtrial
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' RadCodeBlock1 wraps &lt;%= %&gt; blocks so that AJAX updates do not fail on a controls
    ''' collection that contains code blocks.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents Label5 As Label
    Protected WithEvents TrialKey As TextBox
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' The validator fails on text that is empty after trimming. LinkButton clicks validate by
    ''' default, yet Click still fires on failure, so handlers must check Page.IsValid.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
