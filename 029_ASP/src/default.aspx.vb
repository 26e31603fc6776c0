Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares the page's server controls, which ASP.NET binds by ID, and handles the grid's row menu.
''' </summary>
Public Class admin_hostsoperatingsystems_default
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents SqlDataSource2 As SqlDataSource
    Protected WithEvents AddButton1 As LinkButton
    Protected WithEvents ViewOSButton As LinkButton
    Protected WithEvents GridActionsComboBox1 As Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As HtmlGenericControl
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

    ''' <summary>The row menu's Delete: removes the host type of the row clicked, with its operating systems.</summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        ' The menu is inside a grid row, so its NamingContainer is that GridDataItem. Placed
        ' elsewhere, DirectCast throws InvalidCastException.
        Dim row As GridDataItem = DirectCast(DirectCast(sender, Control).NamingContainer, GridDataItem)
        ' The key is read from the row that owns the clicked menu, not from the grid's selection.
        Dim hostTypeID As Integer = CInt(row.GetDataKeyValue("HostTypeID"))
        ' Operating systems are deleted before their host type so that no [OperatingSystems] row
        ' is left holding a HostTypeID that no longer exists.
        Passwordstate.Database.Execute("DELETE FROM [OperatingSystems] WHERE HostTypeID = @p0", hostTypeID)
        Passwordstate.Database.Execute("DELETE FROM [HostTypes] WHERE HostTypeID = @p0", hostTypeID)
        ' Rebind queries the grid again, so the deleted host type disappears from the list.
        RadGrid1.Rebind()
    End Sub

End Class
