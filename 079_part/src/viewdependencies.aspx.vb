Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Security
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization


Partial Class passwords_shared_viewdependencies
    Inherits System.Web.UI.Page

    ' The dependencies grid's row menu: "Delete" removes the selected dependencies (reset tasks).
    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        If e.Item.Text <> "Delete" Then Return
        For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems
            Passwordstate.Database.Execute("DELETE FROM [ResetTasks] WHERE TaskID = @p0", item.GetDataKeyValue("TaskID"))
        Next
        RadGrid1.Rebind()
    End Sub

    ' Dragging rows reorders the password's dependencies: the dragged tasks move above or below the row dropped on,
    ' and the tasks' OrderIndex is renumbered in the new order.
    Protected Sub RadGrid_RowDrop(sender As Object, e As Telerik.Web.UI.GridDragDropEventArgs)
        If e.DestDataItem Is Nothing OrElse e.DraggedItems.Count = 0 Then Return
        Dim dragged As List(Of Integer) = e.DraggedItems.Select(Function(i) CInt(i.GetDataKeyValue("TaskID"))).ToList()
        Dim dest As Integer = e.DestDataItem.GetDataKeyValue("TaskID")
        Dim order As List(Of Integer) = Passwordstate.Database.Query("SELECT TaskID FROM [ResetTasks] WHERE PasswordID = @p0 ORDER BY OrderIndex, TaskID", e.DestDataItem.GetDataKeyValue("PasswordID")).AsEnumerable().Select(Function(r) CInt(r("TaskID"))).Where(Function(t) Not dragged.Contains(t)).ToList()
        order.InsertRange(order.IndexOf(dest) + If(e.DropPosition = "below", 1, 0), dragged)
        For i As Integer = 0 To order.Count - 1
            Passwordstate.Database.Execute("UPDATE [ResetTasks] SET OrderIndex = @p1 WHERE TaskID = @p0", order(i), i)
        Next
        RadGrid1.Rebind()
    End Sub
End Class
