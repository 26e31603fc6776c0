Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares the page's server controls. ASP.NET binds each field to the markup control whose ID
''' matches its name, and WithEvents lets a handler attach to that field with Handles.
''' </summary>
Public Class admin_backups_backupnow
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    ''' <summary>
    ''' A RadTabStrip picks which RadPageView of a RadMultiPage is shown when the strip's
    ''' MultiPageID names that multipage; tabs and page views pair up by index.
    ''' </summary>
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents BackupProgress As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' A RadPageView is one page of RadMultiPage1, and only the selected page view is displayed.
    ''' </summary>
    Protected WithEvents PolicySettings As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As System.Web.UI.WebControls.Label
    Protected WithEvents loadingImage1 As System.Web.UI.WebControls.Image
    Protected WithEvents BackupNowButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' Each of these LinkButtons raises its own Click postback, so every step has its own handler.
    ''' </summary>
    Protected WithEvents RestartServicesButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents BackupWebButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents BackupDBButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents RemoveOldFilesButton As System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' A TextBox always posts its Text back as a string, so anything that reads it as a number or
    ''' flag must parse it first.
    ''' </summary>
    Protected WithEvents BackupValid As System.Web.UI.WebControls.TextBox
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

End Class
