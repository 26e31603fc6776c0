Imports System.Collections.Generic
Imports Telerik.Web.UI

' Page members the code-behind names that are not in the part: the tree-view item and the
' ignored-URL grid's row binding (the row menu's Delete item carries "SettingID¿URL", as
' RadMenu1_ItemClick reads it); and the session it reads.
Partial Class preferences_default
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf e.Item Is GridDataItem Then
            Dim rm As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
            Dim keys = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)
            rm.FindItemByText("Delete").Value = keys("SettingID").ToString & "¿" & keys("URL").ToString
        End If
    End Sub

    Public Class SiteDataItem
        Public Property ID As Integer
        Public Property ParentID As Integer
        Public Property Text As String
        Public Sub New(ByVal id As Integer, ByVal parentId As Integer, ByVal text As String)
            Me.ID = id : Me.ParentID = parentId : Me.Text = text
        End Sub
    End Class

End Class
