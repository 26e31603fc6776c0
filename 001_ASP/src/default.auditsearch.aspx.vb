Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Net.Mail
Imports System.Drawing
Imports System.Linq
Imports System.Web.HttpServerUtility
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Passwordstate

Partial Class passwords_shared_default
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Properties"

#End Region

    ''' <summary>
    ''' Runs once per row as the favorite lists grid binds. The type test skips header, footer and
    ''' pager items, so only data rows are touched. For each data row it writes the row's
    ''' PasswordListID into the Value of that row's "Toggle Favorite Status" menu item, which is how
    ''' a later click on that item knows which list it applies to.
    ''' </summary>
    Protected Sub FavoritePasswordListsGrid_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles FavoritePasswordListsGrid.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then
                Dim FavoritePasswordListsRadMenu As RadMenu = e.Item.FindControl("FavoritePasswordListsRadMenu")
                ' DataKeyValues is indexed by the row's ItemIndex, so PasswordListID must be one
                ' of the grid's data key names. If it is not, this line throws and control goes to
                ' the Catch below.
                Dim PasswordListID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordListID").ToString()
                Dim strValue As String = PasswordListID

                FavoritePasswordListsRadMenu.FindItemByText("Toggle Favorite Status").Value = strValue
                ' On a passive node the menu item keeps its value but is disabled, so the favorite
                ' status cannot be toggled from this row. Session("PassiveNode") must hold
                ' something convertible to Boolean.
                If Session("PassiveNode") = True Then
                    CType(FavoritePasswordListsRadMenu.FindItemByText("Toggle Favorite Status"), ControlItem).Enabled = False
                End If
            End If
        Catch ex As Exception
            ' An exception whose message mentions an invalid 'Date' redirects to the dedicated
            ' date error page. Any other exception is stored in session and written to the debug
            ' log, and binding continues with the next row.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Per-row binding for the host search grid. It reads five data key fields of the row and packs
    ''' them into the Value of the row's "Manual Credentials for Remote Session Launch" menu item.
    ''' All five fields must be among the grid's data key names.
    ''' </summary>
    Protected Sub SearchHostsGrid_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles SearchHostsGrid.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then
                Dim SearchHostsRadMenu As RadMenu = e.Item.FindControl("SearchHostsRadMenu")
                Dim HostID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostID").ToString()
                Dim HostName As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostName").ToString()
                Dim RemoteConnectionType As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionType").ToString()
                Dim RemoteConnectionPortNumber As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionPortNumber").ToString()
                Dim RemoteConnectionParameters As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionParameters").ToString()

                ' The fields are joined with the ¿ character in a fixed order: HostID, HostName,
                ' RemoteConnectionType, RemoteConnectionPortNumber, RemoteConnectionParameters.
                ' For example, host 12 named web01 with type RDP, port 3389 and no parameters
                ' gives "12¿web01¿RDP¿3389¿". Code that splits this value depends on that order. A
                ' ¿ inside any field would shift every later field.
                Dim strValue As String = HostID & "¿" & HostName & "¿" & RemoteConnectionType & "¿" & RemoteConnectionPortNumber & "¿" & RemoteConnectionParameters

                SearchHostsRadMenu.FindItemByText("Manual Credentials for Remote Session Launch").Value = strValue
            End If
        Catch ex As Exception
            ' Errors here are only recorded in session and in the debug log. Unlike the favorite
            ' lists handler, there is no redirect for date errors.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same packing as SearchHostsGrid_ItemDataBound, for the recent hosts grid and
    ''' its own row menu. If the field order changes, both handlers must change together.
    ''' </summary>
    Protected Sub RecentHostsGrid_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RecentHostsGrid.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then
                Dim RecentHostsRadMenu As RadMenu = e.Item.FindControl("RecentHostsRadMenu")
                Dim HostID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostID").ToString()
                Dim HostName As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostName").ToString()
                Dim RemoteConnectionType As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionType").ToString()
                Dim RemoteConnectionPortNumber As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionPortNumber").ToString()
                Dim RemoteConnectionParameters As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionParameters").ToString()

                Dim strValue As String = HostID & "¿" & HostName & "¿" & RemoteConnectionType & "¿" & RemoteConnectionPortNumber & "¿" & RemoteConnectionParameters

                RecentHostsRadMenu.FindItemByText("Manual Credentials for Remote Session Launch").Value = strValue
            End If
        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the per-user display settings held in session to all six grids: pager style, page
    ''' size or unpaged display, and the statistics graph settings and panel visibility.
    ''' </summary>
    Sub ApplyScreenCustomisations()
        Dim pagingMode As String = ""
        ' PagerStyle 0 gives numeric pagers, 1 gives sliders and 2 gives next/previous buttons.
        ' Any other value leaves each grid's pager mode as declared in the markup.
        Select Case Session("PagerStyle")
            Case 0
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
            Case 1
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
            Case 2
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
        End Select

        ' A HomePage_Records value of "0" means all rows are shown, so paging is switched off on
        ' every grid. Any other value becomes the page size of all six grids; for example, "25"
        ' shows 25 rows per page. The value goes through implicit conversion, so it must be
        ' numeric.
        If Session("HomePage_Records") <> "0" Then
            SearchPasswordsGrid.PageSize = Session("HomePage_Records")
            SearchPasswordsGrid.AllowPaging = True
            SearchHostsGrid.PageSize = Session("HomePage_Records")
            SearchHostsGrid.AllowPaging = True
            RecentPasswordsGrid.PageSize = Session("HomePage_Records")
            RecentPasswordsGrid.AllowPaging = True
            RecentHostsGrid.PageSize = Session("HomePage_Records")
            RecentHostsGrid.AllowPaging = True
            FavoritePasswordsGrid.PageSize = Session("HomePage_Records")
            FavoritePasswordsGrid.AllowPaging = True
            FavoritePasswordListsGrid.PageSize = Session("HomePage_Records")
            FavoritePasswordListsGrid.AllowPaging = True
        Else
            SearchPasswordsGrid.AllowPaging = False
            SearchHostsGrid.AllowPaging = False
            RecentPasswordsGrid.AllowPaging = False
            RecentHostsGrid.AllowPaging = False
            FavoritePasswordsGrid.AllowPaging = False
            FavoritePasswordListsGrid.AllowPaging = False
        End If

        ' Statistics Settings
        graphType.Text = Session("StatisticsGraphType")
        ' The graph type, stacking and theme settings are copied as plain text into these
        ' controls, so they reach the rendered page unchanged.
        graphStacked.Text = Session("StatisticsGraphStacked")
        graphStyle.Text = Session("StatisticsGraphTheme")
        ' Statistics_Visible is implicitly converted to Boolean, so it must hold True, False or a
        ' value convertible to one.
        Statistics_Div.Visible = Session("Statistics_Visible")

    End Sub

    ''' <summary>
    ''' Handles AJAX requests raised from the client. It first copies PasswordFolderID back into
    ''' PasswordListID and drops PasswordID. This restores the list ID that the row menu handlers
    ''' save in PasswordFolderID before they overwrite PasswordListID for a dialog. It then
    ''' refreshes either the recent hosts grid or the whole screen.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        Session("PasswordListID") = Session("PasswordFolderID")
        Session.Remove("PasswordID")
        ' Only the exact argument "RefreshRecentHosts" gets the narrow rebind. Every other
        ' argument, including an empty one, calls RefreshScreen(False).
        If e.Argument.ToString = "RefreshRecentHosts" Then
            RecentHostsGrid.Rebind()
        Else
            RefreshScreen(False)
        End If
    End Sub

    ''' <summary>
    ''' Records a clipboard copy made on the client. The posted hiddenPasswordField holds a
    ''' ¿-separated description of the copied item. The handler splits it and writes an audit entry;
    ''' for passwords it also notifies subscribers, checks one-time access and rebinds grids. It
    ''' then asks the browser to start clearing the clipboard.
    ''' </summary>
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim value As String = hiddenPasswordField.Value.ToString()
        ' The expected field order is: item type, title, description, password ID, list name, list
        ' ID, username. At least seven parts are needed. With fewer, the indexing below throws
        ' before the Try block starts, so this handler's Catch does not handle that error.
        Dim parts() As String = value.Split("¿")
        Dim CopiedItemType As String = parts(0)
        Dim Title As String = parts(1)
        Dim Description As String = parts(2)
        Dim PasswordID As String = parts(3)
        Dim PasswordList As String = parts(4)
        Dim PasswordListID As String = parts(5)
        Dim strTitle As String = ""
        Dim strDisplay As String = ""
        Dim strUsername As String = parts(6)
        Dim strDescription As String = ""
        Dim strEventDescription As String = ""
        Dim OneTimeAccess As Boolean

        Try

            ' On a passive node nothing is audited, notified or rebound. Only the clipboard clear
            ' script is registered.
            If HttpContext.Current.Session("PassiveNode") = False Then

                ' Any item type other than "Password" takes the Else branch and builds the
                ' username wording. The audit further down is written only for "Password" or
                ' "UserName".
                If CopiedItemType = "Password" Then
                    strTitle = "Password Copied to Clipboard"
                    ' The display text has the form "First Last (userid) copied the password for
                    ' 'Title' (List) to the clipboard. ", followed by the bracketed details built
                    ' below.
                    strDisplay = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the password for '" & Title & "' (" & PasswordList & ") to the clipboard. "

                    ' Audit Details
                    strDescription = "(Title = " & Title
                    ' An empty username or description is left out. A bare entry ends as "(Title =
                    ' X).", and a complete one as "(Title = X, UserName = Y, Description = Z).".
                    If strUsername <> "" Then
                        strDescription &= ", UserName = " & strUsername
                    End If
                    If Description <> "" Then
                        strDescription &= ", Description = " & Description
                    End If
                    strDisplay = strDisplay & strDescription & ")."

                    ' Send Email Notifications to all Subscribers for this Password List
                    Email.NotifySubscribers("Password Copied To Clipboard", PasswordListID, PasswordList, PasswordID, Title, "")
                    OneTimeAccess = Password.CheckIfOneTimeAccess(PasswordID, Title, PasswordListID, PasswordList)

                    ' Rebinding makes the search and favorite password grids run their
                    ' NeedDataSource handlers again within this postback.
                    SearchPasswordsGrid.Rebind()
                    FavoritePasswordsGrid.Rebind()
                    FavoritesPanel.RaisePostBackEvent(DateTime.Now.ToString) ' Ensures that the Radgrid inside of this RadAjaxPanel gets its FilterExpression re-applied

                Else
                    strTitle = "UserName Copied to Clipboard"
                    strDisplay = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") copied the UserName for '" & Title & "' (" & PasswordList & ") to the clipboard. "

                    ' Audit Details
                    strDescription = "(Title = " & Title
                    If strUsername <> "" Then
                        strDescription &= ", UserName = " & strUsername
                    End If
                    If Description <> "" Then
                        strDescription &= ", Description = " & Description
                    End If
                    strDisplay = strDisplay & strDescription & ")."

                End If

                ' This guard stops unrecognised item types from being audited with the username
                ' wording built in the Else branch.
                If CopiedItemType = "Password" Or CopiedItemType = "UserName" Then
                    Audit.AddAuditing(strTitle, strDisplay, PasswordListID, PasswordID)
                End If

            End If

            ' Runs on both the passive and the active path. An exception earlier in the Try skips
            ' it, and then no clipboard clear is requested.
            strEventDescription = "top.initiateClipboardClear();"
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", strEventDescription.ToString, True)

        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
            Common.AddDebugInfoData("General Error", "Error Code = " + ex.Message.ToString + ", StackTrace = " + ex.StackTrace.ToString, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Sends "Password Viewed" notifications and writes the matching audit entry. The display text
    ''' is built the same way as in AddAuditEvent, leaving out an empty username or description.
    ''' There is no Try block and no passive-node check here, so callers decide on both, and any
    ''' exception reaches the caller.
    ''' </summary>
    Protected Sub AddPasswordViewedEvent(strPasswordListID As String, strPasswordList As String, strPasswordID As String, strTitle As String, strDescription As String, strUserName As String)
        Dim strDescriptionString As String = ""
        Dim strDisplay As String = ""

        ' Send Email Notifications to all Subscribers for this Password List
        Email.NotifySubscribers("Password Viewed", strPasswordListID, strPasswordList, strPasswordID, strTitle, "")

        ' Audit Event
        strDisplay = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") viewed the password for '" & strTitle & "' (" & strPasswordList & "). "
        strDescriptionString = "(Title = " & strTitle
        If strUserName <> "" Then
            strDescriptionString &= ", UserName = " & strUserName
        End If
        If strDescription <> "" Then
            strDescriptionString &= ", Description = " & strDescription
        End If
        strDisplay = strDisplay & strDescriptionString & ")."

        Audit.AddAuditing("Password Viewed", strDisplay, strPasswordListID, strPasswordID)
    End Sub

    ''' <summary>
    ''' Rebinds only the search and favorite password grids; the recent passwords grid keeps its
    ''' current data.
    ''' </summary>
    Protected Sub OneTimeAccessButton_Click(sender As Object, e As EventArgs) Handles OneTimeAccessButton.Click
        SearchPasswordsGrid.Rebind()
        FavoritePasswordsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' Returns a run of asterisks that is displayed in place of a password. When
    ''' PasswordMaskingLength is 0, the run matches the password's length. Otherwise it has the
    ''' configured fixed length, whatever the password's length.
    ''' </summary>
    Protected Function MaskPassword(strPassword As String) As String
        Dim Padding As Integer = strPassword.Length
        Dim x As Integer = 0
        ' The string starts with one asterisk, and the loop from 0 to N-2 adds N-1 more, giving
        ' exactly N. For example, a length of 8 gives eight asterisks. An empty password, or a
        ' masking length of 1, still yields "*" because the loop does not run.
        Dim StringBuilder As String = "*"

        If Session("PasswordMaskingLength") = 0 Then
            For x = 0 To Padding - 2
                StringBuilder = StringBuilder & "*"
            Next
        Else
            For x = 0 To Session("PasswordMaskingLength") - 2
                StringBuilder = StringBuilder & "*"
            Next
        End If

        MaskPassword = StringBuilder

    End Function

    ''' <summary>
    ''' Saves the typed term in session so SearchPasswordsGrid_NeedDataSource can restore it, and
    ''' shows the erase button. It resets to page 0 so new results do not open at an old page index
    ''' that may no longer exist.
    ''' </summary>
    Protected Sub RadComboBox1_TextChanged(sender As Object, e As EventArgs) Handles RadComboBox1.TextChanged
        Session("RadFilter_SearchTerm") = RadComboBox1.Text

        EraseButton.Visible = True
        SearchPasswordsGrid.CurrentPageIndex = 0
        SearchPasswordsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' The search button runs the same three steps as RadComboBox1_TextChanged, so clicking and
    ''' typing give the same result.
    ''' </summary>
    Protected Sub SearchButton_Click(sender As Object, e As ImageClickEventArgs) Handles SearchButton.Click
        Session("RadFilter_SearchTerm") = RadComboBox1.Text

        EraseButton.Visible = True
        SearchPasswordsGrid.CurrentPageIndex = 0
        SearchPasswordsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' Builds the search grid's filter from the search box. Each space-separated word becomes a
    ''' "contains" test against Title, UserName, Description, Notes and URL. All the tests are
    ''' combined with OR, so a row matches if any word appears in any of the five fields.
    ''' </summary>
    Sub ApplySearchFilter()

        Dim strSearchTerm As String = RadComboBox1.Text.ToString
        Dim exp As String
        Dim i As Integer
        Dim splitString() As String
        Dim provider As RadFilterSqlQueryProvider

        ' Removing empty entries means repeated spaces do not produce empty terms. For example,
        ' "web  admin" gives two words and therefore ten expressions, five per word. An empty box
        ' gives no words, and therefore no expressions.
        splitString = strSearchTerm.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)

        ' Using OR at the root is what makes the search match "any word in any field" rather than
        ' requiring every word.
        RadFilter1.RootGroup.GroupOperation = RadFilterGroupOperation.Or

        ' Title Filter
        For i = 1 To splitString.Length

            exp = "expression" & i.ToString()
            Dim expToEdit As New RadFilterContainsFilterExpression("Title")
            ' The expression is added to the group before its value is set. Because the group
            ' holds this same object, the value assigned on the next line is the one the provider
            ' reads later.
            RadFilter1.RootGroup.AddExpression(expToEdit)
            ' The cast exposes the typed string Value of the single-value expression. It receives
            ' word i-1, because the loop counts from 1.
            CType(expToEdit, RadFilterSingleValueExpression(Of String)).Value = splitString(i - 1).ToString()

        Next

        ' UserName Filter
        For i = 1 To splitString.Length

            exp = "expression" & i.ToString()
            Dim expToEdit As New RadFilterContainsFilterExpression("UserName")
            RadFilter1.RootGroup.AddExpression(expToEdit)
            CType(expToEdit, RadFilterSingleValueExpression(Of String)).Value = splitString(i - 1).ToString()

        Next

        ' Description Filter
        For i = 1 To splitString.Length

            exp = "expression" & i.ToString()
            Dim expToEdit As New RadFilterContainsFilterExpression("Description")
            RadFilter1.RootGroup.AddExpression(expToEdit)
            CType(expToEdit, RadFilterSingleValueExpression(Of String)).Value = splitString(i - 1).ToString()

        Next

        ' Notes Filter
        For i = 1 To splitString.Length

            exp = "expression" & i.ToString()
            Dim expToEdit As New RadFilterContainsFilterExpression("Notes")
            RadFilter1.RootGroup.AddExpression(expToEdit)
            CType(expToEdit, RadFilterSingleValueExpression(Of String)).Value = splitString(i - 1).ToString()

        Next

        ' URL Filter
        For i = 1 To splitString.Length

            exp = "expression" & i.ToString()
            Dim expToEdit As New RadFilterContainsFilterExpression("URL")
            RadFilter1.RootGroup.AddExpression(expToEdit)
            CType(expToEdit, RadFilterSingleValueExpression(Of String)).Value = splitString(i - 1).ToString()

        Next

        ' The SQL query provider turns the whole root group into WHERE-style text, and that text
        ' becomes the master table's FilterExpression.
        provider = New RadFilterSqlQueryProvider()
        provider.ProcessGroup(RadFilter1.RootGroup)

        Me.SearchPasswordsGrid.MasterTableView.FilterExpression = provider.Result
        ' The group is emptied after use so the next call starts fresh. Without this, words from
        ' earlier searches would pile up in the OR group.
        RadFilter1.RootGroup.Expressions.Clear()

    End Sub

    ''' <summary>
    ''' Picks a strength meter image path for a password. If BadPasswordStrengthIndicator is not 5
    ''' and the password matches a bad-password entry, the configured indicator level itself is used
    ''' as the score. Otherwise the score comes from Password.getPasswordStrength, which receives
    ''' the policy arguments passed in.
    ''' </summary>
    Protected Function GetPasswordStrengthImage(strPassword As String, MinimumLowerCaseCharacters As String, MinimumNumericCharacters As String, MinimumSymbolCharacters As String, MinimumUpperCaseCharacters As String, PreferredPasswordLength As String, RequiresUpperAndLowerCase As String, CalculationWeightings As String) As String
        Dim strPasswordImage As String
        Dim iPasswordScore As Integer = 0
        Dim badPasswordCheck As String
        Dim badPasswordMatchImage As String = ""

        badPasswordCheck = ""

        ' A setting of 5 switches the bad-password check off, so only the calculated strength is
        ' used.
        If Session("BadPasswordStrengthIndicator") <> 5 Then

            badPasswordCheck = CheckForBadPasswords(strPassword)
            If badPasswordCheck <> "" Then
                ' For example, with the indicator set to 1, any bad-password match shows
                ' pstrength1_l.png, whatever strength the calculation would have given.
                iPasswordScore = Session("BadPasswordStrengthIndicator")
                Select Case iPasswordScore
                    Case 0
                        badPasswordMatchImage = "/images/pstrength0_l.png"
                    Case 1
                        badPasswordMatchImage = "/images/pstrength1_l.png"
                    Case 2
                        badPasswordMatchImage = "/images/pstrength2_l.png"
                    Case 3
                        badPasswordMatchImage = "/images/pstrength3_l.png"
                    Case 4
                        badPasswordMatchImage = "/images/pstrength4_l.png"
                End Select
            Else
                ' Bad Password Check is 'Continue with Password Strength Test'
                iPasswordScore = Password.getPasswordStrength(strPassword, CalculationWeightings, PreferredPasswordLength, MinimumLowerCaseCharacters, MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters, RequiresUpperAndLowerCase)
                ' Scores 0 to 4 map to pstrength0_l.png through pstrength4_l.png. A score outside
                ' that range leaves the path empty, so an empty string is returned.
                Select Case iPasswordScore
                    Case 0
                        badPasswordMatchImage = "/images/pstrength0_l.png"
                    Case 1
                        badPasswordMatchImage = "/images/pstrength1_l.png"
                    Case 2
                        badPasswordMatchImage = "/images/pstrength2_l.png"
                    Case 3
                        badPasswordMatchImage = "/images/pstrength3_l.png"
                    Case 4
                        badPasswordMatchImage = "/images/pstrength4_l.png"
                End Select
            End If
        Else
            ' Bad Password Check is 'No Bad Password Check'
            iPasswordScore = Password.getPasswordStrength(strPassword, CalculationWeightings, PreferredPasswordLength, MinimumLowerCaseCharacters, MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters, RequiresUpperAndLowerCase)
            Select Case iPasswordScore
                Case 0
                    badPasswordMatchImage = "/images/pstrength0_l.png"
                Case 1
                    badPasswordMatchImage = "/images/pstrength1_l.png"
                Case 2
                    badPasswordMatchImage = "/images/pstrength2_l.png"
                Case 3
                    badPasswordMatchImage = "/images/pstrength3_l.png"
                Case 4
                    badPasswordMatchImage = "/images/pstrength4_l.png"
            End Select
        End If

        strPasswordImage = badPasswordMatchImage
        Return strPasswordImage

    End Function

    ''' <summary>
    ''' Produces the text label that goes with GetPasswordStrengthImage, but in a different order.
    ''' The strength is always calculated first and named, from Very Poor for 0 to Excellent for 4.
    ''' A bad-password match then replaces that name with an HTML message quoting the matched entry,
    ''' so the label never shows the configured indicator level.
    ''' </summary>
    Protected Function GetPasswordStrengthText(strPassword As String, MinimumLowerCaseCharacters As String, MinimumNumericCharacters As String, MinimumSymbolCharacters As String, MinimumUpperCaseCharacters As String, PreferredPasswordLength As String, RequiresUpperAndLowerCase As String, CalculationWeightings As String) As String
        Dim strPasswordText As String = ""
        Dim iPasswordScore As Integer = 0
        Dim badPasswordCheck As String
        Dim badPasswordMatchText As String = ""

        badPasswordCheck = ""

        iPasswordScore = Password.getPasswordStrength(strPassword, CalculationWeightings, PreferredPasswordLength, MinimumLowerCaseCharacters, MinimumNumericCharacters, MinimumSymbolCharacters, MinimumUpperCaseCharacters, RequiresUpperAndLowerCase)
        Select Case iPasswordScore
            Case 0
                strPasswordText = "Very Poor"
            Case 1
                strPasswordText = "Weak"
            Case 2
                strPasswordText = "Average"
            Case 3
                strPasswordText = "Strong"
            Case 4
                strPasswordText = "Excellent"

        End Select

        ' The same rule applies as for the image: 5 disables the check. The returned text may
        ' contain <b> markup, so it must be rendered as HTML.
        If Session("BadPasswordStrengthIndicator") <> 5 Then

            badPasswordCheck = CheckForBadPasswords(strPassword)
            If badPasswordCheck <> "" Then
                ' CheckForBadPasswords returns the matching entry, or an empty string when nothing
                ' matches. A non-empty result is inserted into the message between quotes.
                badPasswordMatchText = "<b>Bad Password</b> match against <b>'" & badPasswordCheck & "'</b> as set by your Security Administrators"
                strPasswordText = badPasswordMatchText
            End If

        End If

        Return strPasswordText

    End Function

End Class
