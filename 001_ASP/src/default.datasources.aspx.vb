Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.OleDb
Imports System.Configuration

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Supplies data to the password search grid each time it binds. It loads the bad-password list
    ''' when that check is on and restores the saved search term into the box. Results are fetched
    ''' only when the box has text; otherwise an empty array is bound. It also sets the expiry date
    ''' format and hides the loading animation.
    ''' </summary>
    Protected Sub SearchPasswordsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles SearchPasswordsGrid.NeedDataSource

        ' Runs under the same condition in which GetPasswordStrengthImage and
        ' GetPasswordStrengthText call CheckForBadPasswords while rows render. This call happens
        ' before the grid is given its data.
        If Session("BadPasswordStrengthIndicator") <> "5" Then
            ReturnBadPasswordsArray()
        End If

        ' A non-empty saved term overwrites the box's text, so the search survives paging and page
        ' reloads. Clearing the box alone does not clear the search while the session value is
        ' still set.
        If Session("RadFilter_SearchTerm") <> "" Then RadComboBox1.Text = Session("RadFilter_SearchTerm")

        Dim column As GridBoundColumn
        Dim dtPasswords As New DataTable

        If RadComboBox1.Text = "" Then
            SearchPasswordsGrid.DataSource = New String() {} ' This hides results matches as soon as you switch pages
            EraseButton.Visible = False
        Else
            ' SearchAllPasswords receives the raw box text and PasswordListsToSearch. The result
            ' replaces any earlier data source.
            dtPasswords = Passwordstate.Password.SearchAllPasswords(RadComboBox1.Text, PasswordListsToSearch)
            SearchPasswordsGrid.DataSource = dtPasswords

            EraseButton.Visible = True
        End If

        dtPasswords.Dispose()

        ' Format the ExpiryDate Column
        column = SearchPasswordsGrid.Columns.FindByUniqueName("ExpiryDate")
        ' The format is chosen from UserCultureInfo when it is set, and from CultureInfo
        ' otherwise. Only the culture's short date pattern is used. For example, "en-GB" gives
        ' "{0:dd/MM/yyyy}" and "en-US" gives "{0:M/d/yyyy}". UserCultureInfo must be present in
        ' session, because ToString is called on it directly.
        Dim strJavaScript As String
        If Session("UserCultureInfo").ToString <> "" Then
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        Else
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        End If

        ' Hides the search loading animation once the grid has its data. Registering under the key
        ' "myJavaScript" means the script is emitted only once per request.
        strJavaScript = "HideLoadingAnimation();"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", strJavaScript.ToString, True)

    End Sub

    ''' <summary>
    ''' Binds the favorite passwords found in PasswordListsToSearch and formats ExpiryDate with the
    ''' same culture rule as the search grid. No search term or bad-password list is involved here.
    ''' </summary>
    Protected Sub FavoritePasswordsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles FavoritePasswordsGrid.NeedDataSource

        Dim column As GridBoundColumn
        Dim dtPasswords As New DataTable

        dtPasswords = Passwordstate.Password.QueryAllFavoritePasswords(PasswordListsToSearch)
        FavoritePasswordsGrid.DataSource = dtPasswords
        dtPasswords.Dispose()

        ' Format the ExpiryDate Column
        column = FavoritePasswordsGrid.Columns.FindByUniqueName("ExpiryDate")

        If Session("UserCultureInfo").ToString <> "" Then
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        Else
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        End If

    End Sub

    Protected Sub RecentPasswordsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RecentPasswordsGrid.NeedDataSource

        Dim column As GridBoundColumn
        Dim dtPasswords As New DataTable

        ' The recent passwords query depends on Session("PasswordListID"). The row menu handlers
        ' and RadAjaxManager1_AjaxRequest change that value, so the rows shown depend on its value
        ' at bind time.
        dtPasswords = Passwordstate.Password.QueryRecentPasswords(PasswordListsToSearch, Session("PasswordListID"))
        RecentPasswordsGrid.DataSource = dtPasswords
        dtPasswords.Dispose()

        ' Format the ExpiryDate Column
        column = RecentPasswordsGrid.Columns.FindByUniqueName("ExpiryDate")

        If Session("UserCultureInfo").ToString <> "" Then
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        Else
            Dim usDTFI As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
            column.DataFormatString = "{0:" + usDTFI.ShortDatePattern + "}"
        End If

    End Sub

    ''' <summary>
    ''' Handles the "RemoteSession" command from a host search row. It looks up saved launch
    ''' credentials for the host and branches on how many are found. No credentials opens a manual
    ''' launch, more than one opens a chooser, and exactly one either launches directly or first
    ''' asks for an access reason. Any other command is ignored.
    ''' </summary>
    Protected Sub SearchHostsGrid_ItemCommand(sender As Object, e As Telerik.Web.UI.GridCommandEventArgs) Handles SearchHostsGrid.ItemCommand

        If e.CommandName = "RemoteSession" Then

            ' The command argument carries seven ¿-separated fields: host ID, name, type,
            ' operating system, connection type, port and parameters. With fewer than seven
            ' fields, the indexing below throws.
            Dim myArray As String() = e.CommandArgument.ToString().Split("¿"c)

            Dim hostID As String = myArray(0)
            Dim hostName As String = myArray(1)
            Dim hostType As String = myArray(2)
            Dim operatingSystem As String = myArray(3)
            Dim remoteConnectionType As String = myArray(4)
            Dim remoteConnectionPortNumber As String = myArray(5)
            Dim remoteConnectionParameters As String = myArray(6)

            Dim dt As DataTable = New DataTable
            dt = Passwordstate.RemoteSessionCredential.QueryRemoteSessionCredentials("", hostName, hostType, operatingSystem, remoteConnectionType, remoteConnectionPortNumber, remoteConnectionParameters)

            ' With no credentials, the manual launch URL is built. The host name is URL-encoded,
            ' and the whole query string is escaped before it is placed in the JavaScript string
            ' literal.
            If dt.Rows.Count = 0 Then

                Dim launchURLManual As String = "HostID=" & hostID & "&HostName=" & HttpContext.Current.Server.UrlEncode(hostName) & "&RemoteConnectionType=" & remoteConnectionType & "&RemoteConnectionPortNumber=" & remoteConnectionPortNumber & "&RemoteConnectionParameters=" & remoteConnectionParameters

                Dim javascipt As String = "OpenManualRemoteSession('" & HttpUtility.JavaScriptStringEncode(launchURLManual) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Else

                If dt.Rows.Count > 1 Then

                    ' Unlike the manual URL, this query string also carries HostType and
                    ' OperatingSystem.
                    Dim launchURLMultipleCredentials As String = "HostID=" & hostID & "&HostName=" & HttpContext.Current.Server.UrlEncode(hostName) & "&HostType=" & hostType & "&OperatingSystem=" & operatingSystem & "&RemoteConnectionType=" & remoteConnectionType & "&RemoteConnectionPortNumber=" & remoteConnectionPortNumber & "&RemoteConnectionParameters=" & remoteConnectionParameters

                    Dim javascipt As String = "OpenRemoteSessionMultipleCredentials('" & HttpUtility.JavaScriptStringEncode(launchURLMultipleCredentials) & "');"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

                Else

                    ' Reached only when there is exactly one row, so this loop body runs once.
                    For Each dr As DataRow In dt.Rows

                        Dim auditDescription As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") initiated a Remote Session connection to Host '" & hostName & "' using credential '" & dr("TreePath").ToString() & " -> " & dr("UserName").ToString() & "'."

                        ' A ProvideAccessReason of "False" means no reason is needed, so the audit
                        ' is written and the recent hosts grid is rebound straight away. This
                        ' happens before LaunchURL is checked, so an empty URL still leaves an
                        ' audit entry.
                        If dr("ProvideAccessReason") = "False" Then
                            Passwordstate.Audit.AddHostAuditing("Remote Session Connection", auditDescription, 0, 0, hostID)
                            RecentHostsGrid.Rebind()
                        End If

                        Dim launchURL As String = dr("LaunchURL").ToString()

                        ' An empty LaunchURL shows an alert instead of opening anything.
                        If launchURL = "" Then
                            RadAjaxManager1.Alert("Cannot launch Remote Session to Host as something has gone wrong. Please check you have created your Remote Session Launcher API Key on your Preferences screen, and refer to the Remote Session Launcher Installation Instructions documentation.")
                        Else

                            If dr("ProvideAccessReason") = "False" Then
                                Dim javascipt As String = "openConnection('" & launchURL & "');"
                                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)
                            Else
                                ' When a reason is required, no audit is written here. The
                                ' description, URL and host ID are left in session under the RSL_
                                ' keys, and ProvideAccessReasonForRSL is invoked on the client.
                                Session("RSL_AuditDescription") = auditDescription
                                Session("RSL_URL") = launchURL
                                Session("RSL_HostID") = hostID
                                Dim javascipt As String = "ProvideAccessReasonForRSL();"
                                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)
                            End If

                        End If

                    Next

                End If

            End If

            ' The table is disposed only on the RemoteSession path, because other commands never
            ' create it.
            dt.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow as SearchHostsGrid_ItemCommand, for rows of the recent hosts grid,
    ''' with the same seven-field argument layout. Both handlers rebind RecentHostsGrid after an
    ''' immediate audit.
    ''' </summary>
    Protected Sub RecentHostsGrid_ItemCommand(sender As Object, e As Telerik.Web.UI.GridCommandEventArgs) Handles RecentHostsGrid.ItemCommand

        If e.CommandName = "RemoteSession" Then

            Dim myArray As String() = e.CommandArgument.ToString().Split("¿"c)

            Dim hostID As String = myArray(0)
            Dim hostName As String = myArray(1)
            Dim hostType As String = myArray(2)
            Dim operatingSystem As String = myArray(3)
            Dim remoteConnectionType As String = myArray(4)
            Dim remoteConnectionPortNumber As String = myArray(5)
            Dim remoteConnectionParameters As String = myArray(6)

            Dim dt As DataTable = New DataTable
            dt = Passwordstate.RemoteSessionCredential.QueryRemoteSessionCredentials("", hostName, hostType, operatingSystem, remoteConnectionType, remoteConnectionPortNumber, remoteConnectionParameters)

            If dt.Rows.Count = 0 Then

                Dim launchURLManual As String = "HostID=" & hostID & "&HostName=" & HttpContext.Current.Server.UrlEncode(hostName) & "&RemoteConnectionType=" & remoteConnectionType & "&RemoteConnectionPortNumber=" & remoteConnectionPortNumber & "&RemoteConnectionParameters=" & remoteConnectionParameters

                Dim javascipt As String = "OpenManualRemoteSession('" & HttpUtility.JavaScriptStringEncode(launchURLManual) & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Else

                If dt.Rows.Count > 1 Then

                    Dim launchURLMultipleCredentials As String = "HostID=" & hostID & "&HostName=" & HttpContext.Current.Server.UrlEncode(hostName) & "&HostType=" & hostType & "&OperatingSystem=" & operatingSystem & "&RemoteConnectionType=" & remoteConnectionType & "&RemoteConnectionPortNumber=" & remoteConnectionPortNumber & "&RemoteConnectionParameters=" & remoteConnectionParameters

                    Dim javascipt As String = "OpenRemoteSessionMultipleCredentials('" & HttpUtility.JavaScriptStringEncode(launchURLMultipleCredentials) & "');"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

                Else

                    For Each dr As DataRow In dt.Rows

                        Dim auditDescription As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") initiated a Remote Session connection to Host '" & hostName & "' using credential '" & dr("TreePath").ToString() & " -> " & dr("UserName").ToString() & "'."

                        If dr("ProvideAccessReason") = "False" Then
                            Passwordstate.Audit.AddHostAuditing("Remote Session Connection", auditDescription, 0, 0, hostID)
                            RecentHostsGrid.Rebind()
                        End If

                        Dim launchURL As String = dr("LaunchURL").ToString()

                        If launchURL = "" Then
                            RadAjaxManager1.Alert("Cannot launch Remote Session to Host as something has gone wrong. Please check you have created your Remote Session Launcher API Key on your Preferences screen, and refer to the Remote Session Launcher Installation Instructions documentation.")
                        Else

                            If dr("ProvideAccessReason") = "False" Then
                                Dim javascipt As String = "openConnection('" & launchURL & "');"
                                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)
                            Else
                                Session("RSL_AuditDescription") = auditDescription
                                Session("RSL_URL") = launchURL
                                Session("RSL_HostID") = hostID
                                Dim javascipt As String = "ProvideAccessReasonForRSL();"
                                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)
                            End If

                        End If

                    Next

                End If

            End If

            dt.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Binds the host search grid. A pending filter in SearchHostFilter is moved into the text box
    ''' and then cleared, so it is applied only once. With an empty box, all hosts are shown when
    ''' ShowAllHostsHomeScreen is "True"; otherwise an empty array is bound.
    ''' </summary>
    Protected Sub SearchHostsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles SearchHostsGrid.NeedDataSource

        If Session("SearchHostFilter") <> "" Then
            SearchHostsTextbox.Text = Session("SearchHostFilter")
            Session("SearchHostFilter") = ""
        End If

        ' The erase button is visible only when there is filter text to erase.
        If SearchHostsTextbox.Text = "" Then
            EraseButton2.Visible = False
        Else
            EraseButton2.Visible = True
        End If

        If SearchHostsTextbox.Text = "" Then

            If Session("ShowAllHostsHomeScreen") = "True" Then
                SearchHostsGrid.DataSource = Passwordstate.Host.QueryHosts("", "", "", "", False, False, False, False)
            Else
                SearchHostsGrid.DataSource = New String() {} ' This hides results matches as soon as choose a new screen via either using the RadComboBox or a different Web Form
            End If

        Else
            ' The box text goes in as QueryHosts' second argument. The "show all" call passes an
            ' empty string there and keeps the other arguments the same.
            SearchHostsGrid.DataSource = Passwordstate.Host.QueryHosts("", SearchHostsTextbox.Text, "", "", False, False, False, False)
        End If

        ' Uses its own key, "myJavaScript2", so it does not collide with the password grid's
        ' script when both grids bind in one request.
        Dim strJavaScript As String = "HideLoadingAnimation2();"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript2", strJavaScript, True)

    End Sub

    Protected Sub RecentHostsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RecentHostsGrid.NeedDataSource

        Dim dtHostsSearch As New DataTable
        ' QueryRecentHosts takes no arguments here, so the query alone decides which hosts count
        ' as recent.
        dtHostsSearch = Passwordstate.Host.QueryRecentHosts()
        RecentHostsGrid.DataSource = dtHostsSearch
        dtHostsSearch.Dispose()

    End Sub

    Protected Sub FavoritePasswordListsGrid_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles FavoritePasswordListsGrid.NeedDataSource

        ' The returned rows must supply PasswordListID, because
        ' FavoritePasswordListsGrid_ItemDataBound reads it from each row's data keys.
        FavoritePasswordListsGrid.DataSource = Passwordstate.PasswordList.QueryFavoritePasswordLists()

    End Sub

    ''' <summary>
    ''' Dispatches a click on a password row menu. The item's Value is a ¿-separated record whose
    ''' positions are used as follows: 0 password ID, 1 title, 2 list name, 3 list ID, 5 link ID, 6
    ''' permission, 7 username and 8 description, as the recycle-bin calls show. Fields 4 and 11 are
    ''' passed through to ToggleFavoriteStatus and CheckInPassword. Field 1 is always copied to
    ''' Session("Description") first.
    ''' </summary>
    Protected Sub SearchPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)

        Dim myArray As String() = e.Item.Value.ToString().Split("¿"c)
        Session("Description") = myArray(1)

        Select Case e.Item.Text

            ' Checks the password back in, rebinds all three password grids so each shows the new
            ' state, and confirms with a popup message.
            Case "Check-In Password"
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)

                Passwordstate.Password.CheckInPassword(Session("PasswordID"), Session("PasswordListID"), myArray(5), myArray(11))

                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()

                Dim strJavaScript As String

                strJavaScript = "displayPopupMessage('Password Checked Back In.');"

                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", strJavaScript.ToString, True)

            Case "Copy or Move to Different Password List"
                ' Dialog actions first save the current PasswordListID in PasswordFolderID and
                ' then overwrite it with the row's list. RadAjaxManager1_AjaxRequest copies the
                ' saved value back when the client next asks for a refresh.
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Dim javascipt As String = "top.openMyRadWindow('/passwords/shared/copymove.aspx?NavFrom=PasswordsHome', 580, 650);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "Copy or Email Password Permalink"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Session("Title") = myArray(1)
                Dim javascipt As String = "top.openMyRadWindow('/passwords/shared/emailpasswordlink.aspx', 715, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "Send Self Destruct Message"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Dim javascipt As String = "top.openMyRadWindow('/selfdestructcreate/createmessage.aspx?For=PasswordRecord', 815, 500);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "Remote Session Launcher with these Credentials"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Dim javascipt As String = "top.openMyRadWindow('/remotesessionlauncher/manuallaunchwithcredentials.aspx', 715, 400);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "View Individual Password Permissions"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = myArray(1)
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                ' The ScreenWidth from the current query string is passed on to the permissions
                ' page.
                Response.Redirect("viewpasswordpermissions.aspx?NavFrom=PasswordsHome&ScreenWidth=" + Request.QueryString("ScreenWidth"))

            Case "View & Compare History of Changes"
                ' Unlike the neighbouring cases, this one does not save PasswordListID into
                ' PasswordFolderID before overwriting it.
                Session("PasswordListID") = myArray(3)
                Session("PasswordID") = myArray(0)
                Dim javascipt As String = "top.openMyRadWindow('/passwords/shared/viewhistory.aspx?NavFrom=PasswordsHone', 820, 550);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "View Linked Passwords"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordListID") = myArray(3)
                Session("PasswordID") = myArray(0)
                Session("LinkID") = myArray(5)
                Session("Title") = myArray(1)
                Dim javascipt As String = "top.openMyRadWindow('/passwords/shared/viewlinkedpasswords.aspx', 850, 420);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", javascipt.ToString, True)

            Case "View Documents"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("Title") = myArray(1)
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Session("LinkID") = myArray(5)
                Session("Permission") = myArray(6)
                Response.Redirect("/passwords/documents/passworddocuments.aspx?NavFrom=PasswordsHome")

            Case "View Password Reset Dependencies"
                Session("PasswordFolderID") = Session("PasswordListID")
                Session("PasswordID") = myArray(0)
                Session("PasswordListID") = myArray(3)
                Response.Redirect("viewdependencies.aspx?NavFrom=PasswordsHome")

            Case "Delete"

                ' If delete linked passwords, ensure we also delete Linked Passwords too
                If Session("SyncLinkedPasswordDeleteStatus") = True And myArray(5).ToString <> "" Then

                    ' This code will basically delete all Linked Passwords if enabled as well

                    Dim title As String = ""
                    Dim copyCommand As String = ""
                    Dim PasswordListID As Integer = 0

                    ' The OLE DB connection string is the configured connection string prefixed
                    ' with the SQLOLEDB provider.
                    Dim copyConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim copyCommand2 As New OleDbCommand(copyCommand, copyConnection)
                    copyConnection.Open()

                    copyCommand = "SELECT Passwords.PasswordID, Passwords.Title, PasswordLists.PasswordList, Passwords.PasswordListID, Passwords.UserName, Passwords.Description "
                    copyCommand += "FROM [Passwords] "
                    copyCommand += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    ' OLE DB binds ? placeholders by position, so the name given in AddWithValue
                    ' below does not matter, only the order of the parameters.
                    copyCommand += "WHERE (Passwords.LinkID = ?)"

                    copyCommand2 = New OleDbCommand(copyCommand, copyConnection)
                    copyCommand2.Parameters.AddWithValue("LinkID", myArray(5).ToString())

                    Dim dr As OleDbDataReader = copyCommand2.ExecuteReader()

                    If dr.HasRows = True Then
                        While dr.Read()
                            ' Each linked record is moved with the title, list, username and
                            ' description read from the query, not with the clicked row's menu
                            ' fields.
                            Passwordstate.Password.MovePasswordRecycleBin(dr("PasswordID"), dr("Title").ToString, dr("PasswordList").ToString, dr("PasswordListID").ToString, dr("UserName").ToString, dr("Description").ToString)
                        End While
                    End If

                    dr.Dispose()
                    copyCommand2.Dispose()
                    copyConnection.Dispose()

                Else
                    Passwordstate.Password.MovePasswordRecycleBin(myArray(0), myArray(1), myArray(2), myArray(3), myArray(7), myArray(8))
                End If

                ' Rebinds all three password grids, because the deleted rows may have appeared in
                ' any of them.
                RecentPasswordsGrid.Rebind()
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()

            Case "Toggle Favorite Status"
                Passwordstate.Password.ToggleFavoriteStatus(myArray(0), myArray(4))
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Unlink Password"
                Passwordstate.Password.UnlinkPassword(myArray(0), myArray(5))
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            ' Unlinks the record and then moves it to the recycle bin through the single-record
            ' call, whatever the SyncLinkedPasswordDeleteStatus setting.
            Case "Unlink & Delete Password"
                Passwordstate.Password.UnlinkPassword(myArray(0), myArray(5))
                Passwordstate.Password.MovePasswordRecycleBin(myArray(0), myArray(1), myArray(2), myArray(3), myArray(7), myArray(8))
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

            Case "Expire Password Now"
                ' Expires the password using the row's password ID and list ID, then rebinds the
                ' three grids so the change is visible.
                Passwordstate.Password.ExpirePasswordNow(myArray(0), myArray(3), "0")
                SearchPasswordsGrid.Rebind()
                FavoritePasswordsGrid.Rebind()
                RecentPasswordsGrid.Rebind()

        End Select

    End Sub

End Class
