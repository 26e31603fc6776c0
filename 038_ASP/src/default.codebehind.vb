Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Lets a user pick a host from either of two grids and open a manual-credentials launch window for
''' it. Both menu click handlers pass their sender to OpenManualLaunch. That method walks from the
''' clicked menu up to its grid row, copies the row's HostID and HostName cells into Session, and
''' registers a startup script that opens the launch page from the top-level browser window. Session
''' is the only state the handlers write, and implementing IRequiresSessionState gives the page
''' read-write access to it.
''' </summary>
Public Class remotesessionlauncher_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents Timer1 As System.Web.UI.Timer
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents PopupWindow As Telerik.Web.UI.RadWindowManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents ScreenOptionsIcon As HtmlImage
    Protected WithEvents ScreenOptionsButton As LinkButton
    Protected WithEvents SearchHostsTextbox As Telerik.Web.UI.RadTextBox
    Protected WithEvents LoadingAnimation2 As Image
    Protected WithEvents SearchButton2 As ImageButton
    Protected WithEvents EraseButton2 As ImageButton
    Protected WithEvents SearchHostsGrid As Telerik.Web.UI.RadGrid
    Protected WithEvents SearchHostsPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Div1 As HtmlGenericControl
    Protected WithEvents SearchHostsDock As Telerik.Web.UI.RadDock
    Protected WithEvents Zone1 As Telerik.Web.UI.RadDockZone
    Protected WithEvents Image3 As Image
    Protected WithEvents RecentHostsGrid As Telerik.Web.UI.RadGrid
    Protected WithEvents RecentHostsPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RecentHostsDock As Telerik.Web.UI.RadDock
    Protected WithEvents Zone2 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockLayout1 As Telerik.Web.UI.RadDockLayout
    Protected WithEvents Image1 As Image
    Protected WithEvents StatisticsLabel As Label
    Protected WithEvents ChartPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Statistics_Div As HtmlGenericControl
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RadCodeBlock4 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents graphType As TextBox
    Protected WithEvents graphStyle As TextBox
    Protected WithEvents RefreshChartButton As LinkButton
    Protected WithEvents StatusLabel As Label
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents PopUpMessage As HtmlGenericControl

    ''' <summary>
    ''' The handlers never look at which item was clicked, so any item in either grid's row menu
    ''' leads to the same launch.
    ''' </summary>
    Protected Sub SearchHostsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        OpenManualLaunch(sender)
    End Sub

    Protected Sub RecentHostsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        OpenManualLaunch(sender)
    End Sub

    ''' <summary>"Manual Credentials for Remote Session Launch" on a host's row: remembers the host and opens the manual launch window, as the other pages open it.</summary>
    Private Sub OpenManualLaunch(ByVal menu As Object)
        ' A menu inside a grid item template has that row's GridDataItem as its naming container,
        ' so this reaches the clicked row. DirectCast throws InvalidCastException if the sender is
        ' not a Control or its container is not a GridDataItem.
        Dim row As GridDataItem = DirectCast(DirectCast(menu, Control).NamingContainer, GridDataItem)
        ' The indexer finds the cell by column unique name, so the grid needs columns named HostID
        ' and HostName, and the cell's Text is stored as a string.
        Session("HostID") = row("HostID").Text
        Session("HostName") = row("HostName").Text
        ' Registering the key OpenWindow twice for this page type in one request emits the script
        ' only once. Calling through top opens the window from the outermost browser window even
        ' when this page runs in a frame, and True wraps the line in script tags.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", "top.openMyRadWindow('/remotesessionlauncher/manuallaunchwithcredentials.aspx', 715, 400);", True)
    End Sub

End Class
