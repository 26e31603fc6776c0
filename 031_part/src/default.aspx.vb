Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports Telerik.Web.UI
Imports System.Web.UI

Partial Class admin_securityadmins_default
    Inherits System.Web.UI.Page

    ' The administrators grid's row menu: "Delete" takes the selected users or security groups off the administrators.
    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        ' Any menu item other than "Delete" leaves the grid untouched.
        If e.Item.Text <> "Delete" Then Return
        For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems
            ' A row whose UserID key is null or empty is treated as a security group, so its
            ' SecurityGroupID is deleted instead; Convert.ToString turns a null key into an empty
            ' string.
            If String.IsNullOrEmpty(Convert.ToString(item.GetDataKeyValue("UserID"))) Then
                Passwordstate.Database.Execute("DELETE FROM [SecurityAdmins] WHERE SecurityGroupID = @p0", item.GetDataKeyValue("SecurityGroupID"))
            Else
                Passwordstate.Database.Execute("DELETE FROM [SecurityAdmins] WHERE UserID = @p0", item.GetDataKeyValue("UserID"))
            End If
        Next
        ' Rebinding after every selected row is deleted reloads the grid without the removed
        ' entries.
        RadGrid1.Rebind()
    End Sub
End Class
