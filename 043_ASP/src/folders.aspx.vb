Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Public Class admin_passwords_folders
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Image2 As WebControls.Image
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents ToggleIDsButton As WebControls.LinkButton
    Protected WithEvents Add_Div As HtmlControls.HtmlGenericControl
    Protected WithEvents GridActionsComboBox As RadComboBox
    Protected WithEvents GridActions As HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents PasswordListID As HtmlControls.HtmlInputHidden
    Protected WithEvents FolderName As HtmlControls.HtmlInputHidden
    Protected WithEvents ExportPasswordsButton As WebControls.LinkButton
    Protected WithEvents PopUpMessage As HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As HtmlControls.HtmlForm

    ''' <summary>The row menu of a folder: Delete Folder (its nested items move up to its parent), Delete Folder and all Nested Items, View Nested Password Lists, Export All Passwords In Folder.</summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim row As GridDataItem = DirectCast(DirectCast(sender, Control).NamingContainer, GridDataItem)
        ' CInt throws InvalidCastException if the cell text is not numeric, and it does so before
        ' any case runs.
        Dim folderID As Integer = CInt(row("PasswordListID").Text)
        ' Cases must match the item's visible text exactly. Any other text runs no case and only
        ' rebinds the grid.
        Select Case e.Item.Text
            Case "Delete Folder"
                ' Each direct child of the folder is re-pointed to the folder's own parent, which
                ' the subquery reads while the folder's row still exists; calling DeleteNode first
                ' would leave the subquery nothing to read. For example, folder 5 under 2 with
                ' children 7 and 8 leaves 7 and 8 under 2, and then 5 is removed.
                Passwordstate.Database.Execute("UPDATE [TreeViewState] SET ParentListID = (SELECT ParentListID FROM [TreeViewState] WHERE PasswordListID = @p0) WHERE ParentListID = @p0", folderID)
                DeleteNode(folderID)
            Case "Delete Folder and all Nested Items"
                DeleteTree(folderID)
            Case "View Nested Password Lists"
                ' The passwords home opened at a folder shows the lists nested under it.
                Session("PasswordListID") = folderID.ToString()
                ' Passing False skips ending the response, so no ThreadAbortException is raised
                ' and the redirect is sent when the page finishes. The Exit Sub that follows stops
                ' the grid from being rebound.
                Response.Redirect("/passwords/shared/default.aspx", False)
                Exit Sub
            Case "Export All Passwords In Folder"
                ' The passwords (with their values) of the folder and every list nested under it that the user can reach, as a CSV download.
                Session("PasswordListID") = folderID.ToString()
                ' The CSV is written straight into Response.Output, and the handler then leaves
                ' without rebinding the grid.
                Passwordstate.Common.CreateCSVfile(True, Passwordstate.Password.SearchAllPasswords("", Passwordstate.PasswordList.DetermineAllPasswordListIDValues()), "G", "", "", "", "", "", "", "", "", "", "", "", Response.Output, True, New String() {})
                Exit Sub
        End Select
        ' Only a delete case or unmatched text reaches this line, so the grid reloads without the
        ' rows just removed.
        RadGrid1.Rebind()
    End Sub

    ''' <summary>
    ''' Deletion is depth-first: every child subtree goes before the node itself. For 5 holding 7
    ''' holding 9, the order is 9, then 7, then 5.
    ''' </summary>
    Private Sub DeleteTree(ByVal nodeID As Integer)
        ' Query returns a filled DataTable before the loop starts, so rows deleted deeper in the
        ' recursion do not disturb this enumeration.
        For Each child As System.Data.DataRow In Passwordstate.Database.Query("SELECT PasswordListID FROM [TreeViewState] WHERE ParentListID = @p0", nodeID).Rows
            DeleteTree(CInt(child(0)))
        Next
        DeleteNode(nodeID)
    End Sub

    ''' <summary>
    ''' Rows keyed to the node's PasswordListID are cleared from four tables, with the PasswordLists
    ''' row last. A table with no matching rows simply deletes nothing.
    ''' </summary>
    Private Sub DeleteNode(ByVal nodeID As Integer)
        Passwordstate.Database.Execute("DELETE FROM [Passwords] WHERE PasswordListID = @p0", nodeID)
        Passwordstate.Database.Execute("DELETE FROM [PasswordListsACL] WHERE PasswordListID = @p0", nodeID)
        Passwordstate.Database.Execute("DELETE FROM [TreeViewState] WHERE PasswordListID = @p0", nodeID)
        Passwordstate.Database.Execute("DELETE FROM [PasswordLists] WHERE PasswordListID = @p0", nodeID)
    End Sub

End Class
