Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares only the page's server controls. For each Protected WithEvents field, ASP.NET assigns
''' the markup control whose ID matches the field name, and WithEvents lets a method attach to that
''' control's events with a Handles clause.
''' </summary>
Public Class selfdestructcreate_createmessage
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    ''' <summary>
    ''' RadCodeBlock lets server code blocks in the markup sit beside Ajax controls that change the
    ''' page's Controls collection.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents Reason As System.Web.UI.WebControls.TextBox
    Protected WithEvents ReasonDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' RadEditor is a rich-text editor, and its Content property holds the HTML that was entered.
    ''' </summary>
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents ExpiresAt As Telerik.Web.UI.RadComboBox
    Protected WithEvents NoViews As Telerik.Web.UI.RadComboBox
    Protected WithEvents CreateButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents CloseButton As System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Controls inside this RadAjaxPanel post back through Ajax, and only the panel is re-rendered.
    ''' </summary>
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

End Class
