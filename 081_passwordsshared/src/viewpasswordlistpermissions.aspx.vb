Partial Class passwords_Shared_viewpasswordlistpermissions
    Inherits System.Web.UI.Page

    ' The permissions grid's row menu, on the selected permissions: change the access level, switch mobile access, or
    ' remove the access. Its other items open their dialogs in the browser.
    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems
            Dim id As Object = item.GetDataKeyValue("PasswordListACLID")
            Select Case e.Item.Text
                Case "Change Access to 'View'", "Change Access to 'Modify'", "Change Access to 'Admin'"
                    Passwordstate.Database.Execute("UPDATE [PasswordListsACL] SET Permissions = @p1 WHERE PasswordListACLID = @p0", id, e.Item.Text.Substring(18, 1))
                Case "Enable/Disable Mobile Access"
                    Passwordstate.Database.Execute("UPDATE [PasswordListsACL] SET MobileAccess = CASE WHEN MobileAccess = 1 THEN 0 ELSE 1 END WHERE PasswordListACLID = @p0", id)
                Case "Remove Access"
                    Passwordstate.Database.Execute("DELETE FROM [PasswordListsACL] WHERE PasswordListACLID = @p0", id)
            End Select
        Next
        RadGrid1.Rebind()
    End Sub
End Class
