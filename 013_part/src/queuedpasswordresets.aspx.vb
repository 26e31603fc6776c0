' Code-behind for an ASP.NET Web Forms page whose only member is an empty Telerik RadMenu
' item-click handler.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web

Partial Class passwords_shared_queuedpasswordresets
    Inherits System.Web.UI.Page

    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
    End Sub
End Class
