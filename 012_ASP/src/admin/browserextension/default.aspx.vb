Partial Class admin_browserextension_default
    Inherits System.Web.UI.Page

    ' The ignored-URLs grid's row menu: "Delete" removes the selected URLs.
    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        ' Only the "Delete" item acts; every other menu item returns without doing anything.
        If e.Item.Text <> "Delete" Then Return
        ' Deletes every selected grid row, not only the row whose menu was clicked.
        For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems
            Passwordstate.Database.Execute("DELETE FROM [BrowserExtensionIgnoredURLs] WHERE SettingID = @p0", item.GetDataKeyValue("SettingID"))
        Next
        ' Rebind queries the grid again, so the removed rows drop out of view.
        RadGrid1.Rebind()
    End Sub
End Class
