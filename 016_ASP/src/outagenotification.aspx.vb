Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares the page's server controls, which ASP.NET assigns by matching each control ID to a
''' field name.
''' </summary>
Public Class admin_backups_outagenotification
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    ''' <summary>
    ''' The editor's Content property holds the HTML of the message.
    ''' </summary>
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents SendButton As LinkButton
    Protected WithEvents CloseButton As LinkButton
    ''' <summary>
    ''' Controls in this panel post back through Ajax, and only the panel is redrawn.
    ''' </summary>
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
