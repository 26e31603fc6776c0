Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing
Imports System.Net.Security
Imports System.Text
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.Script.Serialization
Imports System.Web.Security.AntiXss
Imports HtmlSanitizer

Partial Public Class passwords_shared_default
    Inherits System.Web.UI.Page

#Region " Recently Viewed Passwords Grid Events "

    ''' <summary>
    ''' Handles the per-row commands of the recently viewed grid. Each branch splits the row's
    ''' command argument on the ¿ character and copies the fields it needs into Session. It then
    ''' either registers a script that opens a window or redirects, and the target page reads its
    ''' record from those Session values rather than from the URL.
    ''' </summary>
    Protected Sub RecentPasswordsGrid_ItemCommand(source As Object, e As GridCommandEventArgs) Handles RecentPasswordsGrid.ItemCommand

        ' These are separate If blocks rather than an ElseIf chain. The command names differ, so
        ' at most one block matches a given command.
        If e.CommandName = "EditPassword" Then

            Dim CmdArg As String = e.CommandArgument.ToString
            ' Fields arrive in the order the grid packed them, and this command needs at least
            ' four. For example "12¿7¿Servers¿3" gives PasswordID 12, PasswordListID 7,
            ' PasswordList Servers and Permission 3. A shorter argument makes the indexing below
            ' throw an IndexOutOfRangeException.
            Dim CmdArgs As String() = CmdArg.Split("¿")

            ' Must run before PasswordListID is overwritten, so that PasswordFolderID keeps the
            ' list the user was in before the edit window opened.
            Session("PasswordFolderID") = Session("PasswordListID")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("PasswordList") = CmdArgs(2)
            Session("Permission") = CmdArgs(3)

            ' No IDs travel in the query string; the edit page takes the record from the Session
            ' values just set.
            Dim navPath As String = "/passwords/shared/editpassword.aspx?NavFrom=PasswordsHome"
            Dim sb As New StringBuilder
            sb.Append("OpenAddEditPasswordWindow('" & navPath & "');")
            ' The script runs in the browser once the postback returns. The key "OpenWindow" is
            ' fixed for this page type, so a second registration under it in the same request
            ' would be ignored.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If

        ' Needs six fields: ID, list ID, title, list name, LinkID and permission, in that order.
        If e.CommandName = "ViewDocuments" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)
            Session("LinkID") = CmdArgs(4)
            Session("Permission") = CmdArgs(5)

            ' Redirect with a single argument ends the current response, so nothing later in this
            ' handler runs after it.
            Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")
        End If

        ' Uses the same first five fields as ViewDocuments, without the permission. It opens a
        ' window in the top frame instead of navigating away.
        If e.CommandName = "LinkedPasswords" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)
            Session("LinkID") = CmdArgs(4)

            Dim sb As New StringBuilder
            sb.Append("top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx?NavFrom=PasswordsHome', 850, 420);")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If

        ' Needs four fields. LinkID and Permission are not written, so any earlier Session values
        ' for them stay as they were.
        If e.CommandName = "ViewPermissions" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)

            Dim sb As New StringBuilder
            sb.Append("top.openMyRadWindow('/passwords/shared/viewindividualpermissions.aspx?NavFrom=PasswordsHome', 850, 420);")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If

        ' Only the second field is read, yet the argument still needs at least two fields for that
        ' index to exist.
        If e.CommandName = "NavViaTreePath" Then
            Dim cmdArg As String = e.CommandArgument.ToString
            Dim cmdArgs As String() = cmdArg.Split("¿")

            Session("PasswordListID") = cmdArgs(1)

            ' The target page gets the list to show from Session("PasswordListID") set above. The
            ' query carries only RefreshTree=True and an empty NavFrom.
            Response.Redirect("/passwords/shared/viewpasswords.aspx?RefreshTree=True&NavFrom=")
        End If

    End Sub

#End Region

#Region " Favorite Passwords Grid Events "

    ''' <summary>
    ''' Handles the favourites grid with the same command names and field layouts as the recently
    ''' viewed grid. It adds one extra command that opens a favourite's list on the authorisation
    ''' list page.
    ''' </summary>
    Protected Sub FavoritePasswordsGrid_ItemCommand(source As Object, e As GridCommandEventArgs) Handles FavoritePasswordsGrid.ItemCommand

        If e.CommandName = "EditPassword" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            ' Named locals here hold the same four fields that the recent grid reads by index: ID,
            ' list ID, list name and permission.
            Dim CmdArgs As String() = CmdArg.Split("¿")
            Dim PasswordID As String = CmdArgs(0)
            Dim PasswordListID As String = CmdArgs(1)
            Dim PasswordList As String = CmdArgs(2)
            Dim PasswordPermission As String = CmdArgs(3)

            ' Saved first for the same reason as in the recent grid, because PasswordListID is
            ' replaced two lines further down.
            Session("PasswordFolderID") = Session("PasswordListID")
            Session("PasswordList") = PasswordList
            Session("PasswordListID") = PasswordListID
            Session("PasswordID") = PasswordID
            Session("Permission") = PasswordPermission

            Dim navPath As String = "/passwords/shared/editpassword.aspx?NavFrom=PasswordsHome"
            Dim sb As New StringBuilder
            sb.Append("OpenAddEditPasswordWindow('" & navPath & "');")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If
        ' Same six-field layout and redirect as the document command of the recent grid; the
        ' redirect ends the response.
        If e.CommandName = "ViewDocuments" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)
            Session("LinkID") = CmdArgs(4)
            Session("Permission") = CmdArgs(5)

            Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")
        End If
        ' Same five-field layout as the recent grid's linked-passwords command, shown in an 850 by
        ' 420 window.
        If e.CommandName = "LinkedPasswords" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)
            Session("LinkID") = CmdArgs(4)

            Dim sb As New StringBuilder
            sb.Append("top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx?NavFrom=PasswordsHome', 850, 420);")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If
        ' Four fields, stored without LinkID or Permission.
        If e.CommandName = "ViewPermissions" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")

            Session("PasswordID") = CmdArgs(0)
            Session("PasswordListID") = CmdArgs(1)
            Session("Title") = CmdArgs(2)
            Session("PasswordList") = CmdArgs(3)

            Dim sb As New StringBuilder
            sb.Append("top.openMyRadWindow('/passwords/shared/viewindividualpermissions.aspx?NavFrom=PasswordsHome', 850, 420);")
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString, True)
        End If
        ' Like NavViaTreePath below, this reads only field 1, but it redirects to the
        ' authorisation list page instead of the shared list view.
        If e.CommandName = "NavFavoritePasswordList" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")
            Session("PasswordListID") = CmdArgs(1)

            ' Redirect ends the response, so the NavViaTreePath check below is never reached for
            ' this command.
            Response.Redirect("/passwords/auth/auth_passwordlist.aspx?RefreshTree=True&NavFrom=")
        End If
        If e.CommandName = "NavViaTreePath" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")
            Session("PasswordListID") = CmdArgs(1)

            Response.Redirect("/passwords/shared/viewpasswords.aspx?RefreshTree=True&NavFrom=")
        End If

    End Sub

#End Region

#Region " Favorite Password Lists Grid Events "

    ''' <summary>
    ''' The favourite lists grid handles only this one navigation command; any other command name
    ''' passes through without effect.
    ''' </summary>
    Protected Sub FavoritePasswordListsGrid_ItemCommand(source As Object, e As GridCommandEventArgs) Handles FavoritePasswordListsGrid.ItemCommand

        If e.CommandName = "NavFavoritePasswordList" Then
            Dim CmdArg As String = e.CommandArgument.ToString
            Dim CmdArgs As String() = CmdArg.Split("¿")
            ' Field 1 holds the list ID, so a field 0 must come before it in the argument even
            ' though it is not read here.
            Session("PasswordListID") = CmdArgs(1)

            Response.Redirect("/passwords/auth/auth_passwordlist.aspx?RefreshTree=True&NavFrom=")
        End If

    End Sub

#End Region

End Class
