Imports System.Data.OleDb
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class passwords_shared_default
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState



    ''' <summary>
    ''' Dispatches the right-click menu of the favourites grid by the clicked item's caption. The
    ''' item's value is a ¿-separated record, and its fields are copied into Session or passed to
    ''' the Password helpers. The handler then opens a window, redirects, or rebinds the three grids
    ''' so they show the changed data.
    ''' </summary>
    Protected Sub FavoritePasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SplitArray() As String

        ' Splitting on the single character keeps empty fields between separators as empty
        ' strings, so later fields keep their positions. The value must carry every field the
        ' chosen case reads; check-in reads up to field 11.
        SplitArray = e.Item.Value.ToString.Split("¿"c)
        ' This runs for every menu item before the Select, so even actions that ignore the
        ' description need at least two fields.
        Session("Description") = SplitArray(1)

        ' Matching is on the visible caption text. A menu item whose caption is changed without a
        ' matching Case string does nothing when clicked.
        Select Case e.Item.Text
            Case "Check-In Password"
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)

                ' Check-in reads the IDs back from Session as just stored, plus fields 5 and 11 of
                ' the value. The three rebinds that follow refresh every grid before the
                ' confirmation popup script is registered.
                Passwordstate.Password.CheckInPassword(Session("PasswordID"), Session("PasswordListID"), SplitArray(5), SplitArray(11))
                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                Dim sb As String = "displayPopupMessage('Password Checked Back In.');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", sb.ToString(), True)

            Case "Copy or Move to Different Password List"
                ' Saves the current list as the folder before PasswordListID is switched to the
                ' record's own list from field 3.
                Session("PasswordFolderID") = Session("PasswordListID")

                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' The copy/move window opens in the top frame at 580 by 650 and reads the record
                ' from the Session values above.
                Dim sb As String = "top.openMyRadWindow('/passwords/shared/copymove.aspx?NavFrom=PasswordsHome', 580, 650);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "Copy or Email Password Permalink"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' Field 1 is stored both as Description, before the Select, and as Title here.
                Session("Title") = SplitArray(1)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/emailpasswordlink.aspx', 715, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "Send Self Destruct Message"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)

                ' The For=PasswordRecord query tells the message page which kind of source to use;
                ' the record itself comes from Session.
                Dim sb As String = "top.openMyRadWindow('/selfdestructcreate/createmessage.aspx?For=PasswordRecord', 815, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "Remote Session Launcher with these Credentials"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' Only the ID and list ID are placed in Session for the launcher window; the
                ' window reads the credentials from them.
                Dim sb As String = "top.openMyRadWindow('/remotesessionlauncher/manuallaunchwithcredentials.aspx', 715, 400);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "View Individual Password Permissions"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = SplitArray(1)
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' The redirect is relative to the current folder. ScreenWidth is copied from the
                ' current query string; when it is absent, concatenating Nothing appends nothing
                ' after the equals sign. The redirect ends the response.
                Response.Redirect("viewpasswordpermissions.aspx?NavFrom=PasswordsHome&ScreenWidth=" + Request.QueryString("ScreenWidth"))


            Case "View & Compare History of Changes"
                ' Unlike the other window-opening cases, this one leaves PasswordFolderID
                ' unchanged.
                Session("PasswordListID") = SplitArray(3)
                Session("PasswordID") = SplitArray(0)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewhistory.aspx?NavFrom=PasswordsHome', 820, 550);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "View Linked Passwords"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordListID") = SplitArray(3)
                Session("PasswordID") = SplitArray(0)
                ' Field 5 is the record's LinkID, the same field that Delete tests and the Unlink
                ' cases pass.
                Session("LinkID") = SplitArray(5)
                Session("Title") = SplitArray(1)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx', 850, 420);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "View Documents"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = SplitArray(1)
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Session("LinkID") = SplitArray(5)
                ' Permission comes from field 6. Together with Title and LinkID, this gives the
                ' documents page the same Session values that the grid ViewDocuments commands set.
                Session("Permission") = SplitArray(6)
                Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")

            Case "View Password Reset Dependencies"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' Redirects relative to the current folder; the dependencies page takes the record
                ' from Session.
                Response.Redirect("viewdependencies.aspx?NavFrom=PasswordsHome")

            Case "Delete"
                ' VB's And does not short-circuit, so field 5 is read even when the sync setting
                ' is off, and a missing setting compares as False. The linked path runs only when
                ' the setting is True and field 5 is non-empty. Otherwise only the clicked record
                ' is moved.
                If Session("SyncLinkedPasswordDeleteStatus") = True And SplitArray(5).ToString <> "" Then
                    Dim PasswordListsSearchResults As OleDbDataReader
                    Dim NotesText As String = ""
                    Dim SqlText As String = ""
                    Dim Count As Integer = 0
                    ' The configured connection string is prefixed with the SQLOLEDB provider
                    ' keyword so that the OleDb client can open it.
                    Dim PasswordListsConnection As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim PasswordListsCommand As New OleDbCommand(SqlText, PasswordListsConnection)

                    PasswordListsConnection.Open()
                    SqlText = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.UserName, Passwords.Description "
                    SqlText &= "FROM [Passwords] "
                    SqlText &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    SqlText &= "WHERE (Passwords.LinkID = ?)"
                    ' OleDb placeholders are positional, so the parameter name given below is
                    ' ignored and only the order of AddWithValue calls counts. The LinkID is sent
                    ' as a parameter value, not spliced into the SQL text.
                    PasswordListsCommand = New OleDbCommand(SqlText, PasswordListsConnection)
                    PasswordListsCommand.Parameters.AddWithValue("LinkID", SplitArray(5).ToString)

                    PasswordListsSearchResults = PasswordListsCommand.ExecuteReader()

                    If PasswordListsSearchResults.HasRows Then
                        Do While PasswordListsSearchResults.Read
                            ' Each row sharing the LinkID is moved with the title, list name, list
                            ' ID, user name and description read from that row, not from the
                            ' clicked record's value.
                            Passwordstate.Password.MovePasswordRecycleBin(PasswordListsSearchResults("PasswordID"), PasswordListsSearchResults("Title").ToString, PasswordListsSearchResults("PasswordList").ToString, PasswordListsSearchResults("PasswordListID").ToString, PasswordListsSearchResults("UserName").ToString, PasswordListsSearchResults("Description").ToString)
                        Loop
                    End If

                    ' Dispose of DB objects
                    PasswordListsSearchResults.Dispose()
                    ' The reader is disposed before the command and the connection; disposing the
                    ' connection also closes it.
                    PasswordListsCommand.Dispose()
                    PasswordListsConnection.Dispose()
                Else
                    ' Fields 0, 1, 2, 3, 7 and 8 fill the same six parameter positions that the
                    ' linked branch fills with ID, title, list name, list ID, user name and
                    ' description.
                    Passwordstate.Password.MovePasswordRecycleBin(SplitArray(0), SplitArray(1), SplitArray(2), SplitArray(3), SplitArray(7), SplitArray(8))
                End If

                ' Both branches reach these rebinds, so all three grids drop whatever records were
                ' moved.
                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()

            Case "Toggle Favorite Status"
                ' Field 4 is passed as the second argument. All three grids are rebound because
                ' the record can appear in any of them.
                Passwordstate.Password.ToggleFavoriteStatus(SplitArray(0), SplitArray(4))

                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Unlink Password"
                ' Passes the record ID and its LinkID from field 5, then refreshes the same three
                ' grids.
                Passwordstate.Password.UnlinkPassword(SplitArray(0), SplitArray(5))

                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Unlink & Delete Password"
                ' Unlink runs before the move. The move passes only this record's fields, in the
                ' same positions as the unlinked Delete path, rather than querying by LinkID.
                Passwordstate.Password.UnlinkPassword(SplitArray(0), SplitArray(5))
                Passwordstate.Password.MovePasswordRecycleBin(SplitArray(0), SplitArray(1), SplitArray(2), SplitArray(3), SplitArray(7), SplitArray(8))
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Expire Password Now"

                ' Passes the record ID, the list ID from field 3 and a literal "0".
                Passwordstate.Password.ExpirePasswordNow(SplitArray(0), SplitArray(3), "0")
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

        End Select
    End Sub


    ''' <summary>
    ''' Handles the right-click menu of the recently viewed grid with the same captions, field
    ''' positions and Session effects as the favourites menu. A change to the menu value format
    ''' needs the matching change in both handlers.
    ''' </summary>
    Protected Sub RecentPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SplitArray() As String

        ' Same ¿ split as the favourites menu; field positions must match the ones the cases below
        ' read.
        SplitArray = e.Item.Value.ToString.Split("¿"c)
        Session("Description") = SplitArray(1)

        Select Case e.Item.Text
            Case "Check-In Password"
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)

                ' As in the favourites menu, check-in uses the Session values just set, plus
                ' fields 5 and 11.
                Passwordstate.Password.CheckInPassword(Session("PasswordID"), Session("PasswordListID"), SplitArray(5), SplitArray(11))
                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                Dim sb As String = "displayPopupMessage('Password Checked Back In.');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", sb.ToString(), True)

            Case "Copy or Move to Different Password List"
                ' Keeps the current list as the folder before the list ID is replaced from field
                ' 3.
                Session("PasswordFolderID") = Session("PasswordListID")

                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Dim sb As String = "top.openMyRadWindow('/passwords/shared/copymove.aspx?NavFrom=PasswordsHome', 580, 650);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "Copy or Email Password Permalink"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Session("Title") = SplitArray(1)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/emailpasswordlink.aspx', 715, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "Send Self Destruct Message"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)

                Dim sb As String = "top.openMyRadWindow('/selfdestructcreate/createmessage.aspx?For=PasswordRecord', 815, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "Remote Session Launcher with these Credentials"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Dim sb As String = "top.openMyRadWindow('/remotesessionlauncher/manuallaunchwithcredentials.aspx', 715, 400);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)


            Case "View Individual Password Permissions"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = SplitArray(1)
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                ' Relative redirect carrying the current ScreenWidth, or nothing after the equals
                ' sign when it is absent.
                Response.Redirect("viewpasswordpermissions.aspx?NavFrom=PasswordsHome&ScreenWidth=" + Request.QueryString("ScreenWidth"))


            Case "View & Compare History of Changes"
                Session("PasswordListID") = SplitArray(3)
                Session("PasswordID") = SplitArray(0)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewhistory.aspx?NavFrom=PasswordsHome', 820, 550);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "View Linked Passwords"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordListID") = SplitArray(3)
                Session("PasswordID") = SplitArray(0)
                Session("LinkID") = SplitArray(5)
                Session("Title") = SplitArray(1)

                Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx', 850, 420);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

            Case "View Documents"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = SplitArray(1)
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Session("LinkID") = SplitArray(5)
                Session("Permission") = SplitArray(6)
                Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")

            Case "View Password Reset Dependencies"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = SplitArray(0)
                Session("PasswordListID") = SplitArray(3)
                Response.Redirect("viewdependencies.aspx?NavFrom=PasswordsHome")

            Case "Delete"
                ' Same rule as the favourites menu: linked deletion needs the sync setting to be
                ' True and a non-empty field 5, and field 5 is read either way.
                If Session("SyncLinkedPasswordDeleteStatus") = True And SplitArray(5).ToString <> "" Then
                    Dim PasswordListsSearchResults As OleDbDataReader
                    Dim NotesText As String = ""
                    Dim SqlText As String = ""
                    Dim Count As Integer = 0
                    Dim PasswordListsConnection As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim PasswordListsCommand As New OleDbCommand(SqlText, PasswordListsConnection)

                    PasswordListsConnection.Open()
                    SqlText = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.UserName, Passwords.Description "
                    SqlText &= "FROM [Passwords] "
                    SqlText &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    SqlText &= "WHERE (Passwords.LinkID = ?)"
                    ' Positional ? placeholder; only the order of the single parameter below
                    ' matters.
                    PasswordListsCommand = New OleDbCommand(SqlText, PasswordListsConnection)
                    PasswordListsCommand.Parameters.AddWithValue("LinkID", SplitArray(5).ToString)

                    PasswordListsSearchResults = PasswordListsCommand.ExecuteReader()

                    If PasswordListsSearchResults.HasRows Then
                        Do While PasswordListsSearchResults.Read
                            ' Each linked row is moved with its own column values.
                            Passwordstate.Password.MovePasswordRecycleBin(PasswordListsSearchResults("PasswordID"), PasswordListsSearchResults("Title").ToString, PasswordListsSearchResults("PasswordList").ToString, PasswordListsSearchResults("PasswordListID").ToString, PasswordListsSearchResults("UserName").ToString, PasswordListsSearchResults("Description").ToString)
                        Loop
                    End If

                    ' Dispose of DB objects
                    PasswordListsSearchResults.Dispose()
                    PasswordListsCommand.Dispose()
                    PasswordListsConnection.Dispose()
                Else
                    ' The unlinked path uses fields 0, 1, 2, 3, 7 and 8 in the same positions as
                    ' the linked rows' columns.
                    Passwordstate.Password.MovePasswordRecycleBin(SplitArray(0), SplitArray(1), SplitArray(2), SplitArray(3), SplitArray(7), SplitArray(8))
                End If

                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()

            Case "Toggle Favorite Status"
                Passwordstate.Password.ToggleFavoriteStatus(SplitArray(0), SplitArray(4))

                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Unlink Password"
                Passwordstate.Password.UnlinkPassword(SplitArray(0), SplitArray(5))

                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Unlink & Delete Password"
                ' Unlinks before moving only this record to the recycle bin.
                Passwordstate.Password.UnlinkPassword(SplitArray(0), SplitArray(5))
                Passwordstate.Password.MovePasswordRecycleBin(SplitArray(0), SplitArray(1), SplitArray(2), SplitArray(3), SplitArray(7), SplitArray(8))
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Expire Password Now"

                Passwordstate.Password.ExpirePasswordNow(SplitArray(0), SplitArray(3), "0")
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

        End Select
    End Sub

    ''' <summary>
    ''' Only the Toggle Favorite Status caption is handled. Field 0 is passed with a fixed False as
    ''' the second argument, and only the favourite lists grid is rebound because that is the grid
    ''' this menu belongs to.
    ''' </summary>
    Protected Sub FavoritePasswordListsMenu_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SplitArray() As String

        SplitArray = e.Item.Value.ToString.Split("¿"c)

        Select Case e.Item.Text
            Case "Toggle Favorite Status"
                Passwordstate.PasswordList.ToggleFavoriteStatus(SplitArray(0), False)
                FavoritePasswordListsGrid.Rebind()
        End Select

    End Sub

    ''' <summary>
    ''' Builds a query string for a manual remote session from the host menu value and hands it to a
    ''' browser-side function. All five fields are split out before the Select, so the value needs
    ''' at least five fields even when the caption does not match.
    ''' </summary>
    Protected Sub SearchHostsRadMenu_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SplitArray() As String
        Dim HostID As String
        Dim HostName As String
        Dim RemoteConnectionType As String
        Dim RemoteConnectionPortNumber As String
        Dim RemoteConnectionParameters As String
        Dim URL As String
        Dim sb As String

        SplitArray = e.Item.Value.ToString.Split("¿"c)
        HostID = SplitArray(0)
        HostName = SplitArray(1)
        RemoteConnectionType = SplitArray(2)
        RemoteConnectionPortNumber = SplitArray(3)
        RemoteConnectionParameters = SplitArray(4)

        Select Case e.Item.Text
            Case "Manual Credentials for Remote Session Launch"
                ' Only the host name is URL-encoded; for example "web 01" becomes "web+01".
                URL = "ManualLaunch=True&HostID=" & HostID + "&HostName=" + System.Web.HttpContext.Current.Server.UrlEncode(HostName) + "&RemoteConnectionType=" + RemoteConnectionType + "&RemoteConnectionPortNumber=" + RemoteConnectionPortNumber + "&RemoteConnectionParameters=" + RemoteConnectionParameters
                ' JavaScriptStringEncode escapes quotes and backslashes, so the whole query string
                ' can sit inside the single-quoted literal passed to OpenManualRemoteSession.
                sb = "OpenManualRemoteSession('" & System.Web.HttpUtility.JavaScriptStringEncode(URL) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)
        End Select

    End Sub

    ''' <summary>
    ''' Same field layout and launch script as the search hosts menu, for the recent hosts menu.
    ''' </summary>
    Protected Sub RecentHostsRadMenu_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim SplitArray() As String
        Dim HostID As String
        Dim HostName As String
        Dim RemoteConnectionType As String
        Dim RemoteConnectionPortNumber As String
        Dim RemoteConnectionParameters As String
        Dim URL As String
        Dim sb As String

        SplitArray = e.Item.Value.ToString.Split("¿"c)
        HostID = SplitArray(0)
        HostName = SplitArray(1)
        RemoteConnectionType = SplitArray(2)
        RemoteConnectionPortNumber = SplitArray(3)
        RemoteConnectionParameters = SplitArray(4)

        Select Case e.Item.Text
            Case "Manual Credentials for Remote Session Launch"
                ' Host name is URL-encoded as in the search hosts menu before the string is placed
                ' in the query.
                URL = "ManualLaunch=True&HostID=" & HostID + "&HostName=" + System.Web.HttpContext.Current.Server.UrlEncode(HostName) + "&RemoteConnectionType=" + RemoteConnectionType + "&RemoteConnectionPortNumber=" + RemoteConnectionPortNumber + "&RemoteConnectionParameters=" + RemoteConnectionParameters
                sb = "OpenManualRemoteSession('" & System.Web.HttpUtility.JavaScriptStringEncode(URL) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)
        End Select
    End Sub


    ''' <summary>
    ''' Handles the row commands of the search results grid, using the same command names, Session
    ''' keys and target pages as the recent and favourites grids.
    ''' </summary>
    Protected Sub SearchPasswordsGrid_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles SearchPasswordsGrid.ItemCommand

        If e.CommandName = "EditPassword" Then

            ' Needs four fields: ID, list ID, list name, and a fourth field that is also what gets
            ' stored as Permission below.
            Dim SplitArray() As String = e.CommandArgument.ToString.Split("¿"c)
            Dim PasswordID As String = SplitArray(0)
            Dim PasswordListID As String = SplitArray(1)
            Dim PasswordList As String = SplitArray(2)
            Dim FullNavPath As String = SplitArray(3)

            ' Saved before PasswordListID is replaced, as in the other grids' edit commands.
            Session("PasswordFolderID") = Session("PasswordListID")
            Session("PasswordList") = PasswordList
            Session("PasswordListID") = PasswordListID
            Session("PasswordID") = PasswordID
            Session("Permission") = SplitArray(3)

            Dim TargetURL As String = "/passwords/shared/editpassword.aspx?NavFrom=PasswordsHome"
            Dim sb As String = "OpenAddEditPasswordWindow('" & TargetURL & "');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)

        End If

        If e.CommandName = "ViewDocuments" Then
            Dim SplitArray() As String = e.CommandArgument.ToString.Split("¿"c)

            Session("PasswordID") = SplitArray(0)
            Session("PasswordListID") = SplitArray(1)
            Session("Title") = SplitArray(2)
            Session("PasswordList") = SplitArray(3)
            Session("LinkID") = SplitArray(4)
            Session("Permission") = SplitArray(5)
            ' Redirect ends the response, so the later command checks do not run.
            Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")
        End If

        If e.CommandName = "LinkedPasswords" Then
            Dim SplitArray() As String = e.CommandArgument.ToString.Split("¿"c)
            Session("PasswordID") = SplitArray(0)
            Session("PasswordListID") = SplitArray(1)
            Session("Title") = SplitArray(2)
            Session("PasswordList") = SplitArray(3)
            Session("LinkID") = SplitArray(4)
            Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx?NavFrom=PasswordsHome', 850, 420);"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)
        End If

        If e.CommandName = "ViewPermissions" Then
            Dim SplitArray() As String = e.CommandArgument.ToString.Split("¿"c)
            Session("PasswordID") = SplitArray(0)
            Session("PasswordListID") = SplitArray(1)
            Session("Title") = SplitArray(2)
            Session("PasswordList") = SplitArray(3)
            Dim sb As String = "top.openMyRadWindow('/passwords/shared/viewindividualpermissions.aspx?NavFrom=PasswordsHome', 850, 420);"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", sb.ToString(), True)
        End If

        If e.CommandName = "NavViaTreePath" Then
            Dim SplitArray() As String = e.CommandArgument.ToString.Split("¿"c)
            ' Only field 1 is used, but the argument still needs two fields.
            Session("PasswordListID") = SplitArray(1)
            Response.Redirect("/passwords/shared/viewpasswords.aspx?RefreshTree=True&NavFrom=")
        End If

    End Sub

End Class
