Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares only the page's server controls. ASP.NET fills each field with the markup control of
''' the same ID, so a field renamed without its markup ID is left Nothing.
''' </summary>
Public Class admin_backups_logging
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents DebugInformation As TextBox
    ''' <summary>
    ''' A CheckBoxList allows several items to be checked at once, so the code reads each item's
    ''' Selected flag rather than a single value.
    ''' </summary>
    Protected WithEvents EventType As CheckBoxList
    Protected WithEvents SearchButton As LinkButton
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents ReturnButton As LinkButton
    Protected WithEvents RefreshGridButton As LinkButton
    Protected WithEvents ExportButton As LinkButton
    Protected WithEvents PurgeButton As LinkButton
    Protected WithEvents GridActionsComboBox As RadComboBox
    Protected WithEvents GridActions As HtmlGenericControl
    ''' <summary>
    ''' A RadAjaxLoadingPanel is drawn over the area being updated while an Ajax request is in
    ''' progress.
    ''' </summary>
    Protected WithEvents RadAjaxLoadingPanel1 As RadAjaxLoadingPanel
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
