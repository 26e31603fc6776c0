' Code-behind for a page that lists passwords and hosts in six grids (search, recent and favorite)
' and rates password strength for display. RefreshScreen applies the user's session settings to
' all the grids, such as page size and pager style, and then rebinds them. The PreRender handlers
' hide password columns and align the AccountType column based on session flags.
' GetPasswordStrengthText2 depends on CheckForBadPasswords, whose list is loaded by RefreshScreen
' under the same BadPasswordStrengthIndicator condition. GetValueButton_Click fetches one
' password, logs that it was viewed, and hands the text to client script.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports Telerik.Web.UI
Imports Passwordstate

Partial Public Class passwords_shared_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Maps the numeric score from Password.getPasswordStrength to a label, using the policy values
    ''' held in session. A match against the bad-password list then replaces that label with the one
    ''' chosen by BadPasswordStrengthIndicator. For example, a score of 3 gives "Strong", but if the
    ''' password is on the list and the indicator is 1, the result is "Weak".
    ''' </summary>
    Protected Function GetPasswordStrengthText2(ByVal strPassword As String) As String

        Dim intStrength As Integer = 0
        Dim strReturnText As String = ""
        Dim strGenericErrorText As String = ""

        intStrength = Password.getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        ' A score outside 0–4 matches no case, so the label stays an empty string.
        Select Case intStrength
            Case 0
                strReturnText = "Very Poor"
            Case 1
                strReturnText = "Weak"
            Case 2
                strReturnText = "Average"
            Case 3
                strReturnText = "Strong"
            Case 4
                strReturnText = "Excellent"
        End Select

        ' An indicator of 5 turns the bad-password check off, so only the computed score decides
        ' the label.
        If Session("BadPasswordStrengthIndicator") <> 5 Then

            strGenericErrorText = CheckForBadPasswords(strPassword)

            ' CheckForBadPasswords returns "True" on a match and an empty string otherwise, so any
            ' non-empty result counts as a hit.
            If strGenericErrorText <> "" Then
                Select Case Session("BadPasswordStrengthIndicator")
                    Case 0
                        strReturnText = "Very Poor"
                    Case 1
                        strReturnText = "Weak"
                    Case 2
                        strReturnText = "Average"
                    Case 3
                        strReturnText = "Strong"
                    Case 4
                        strReturnText = "Excellent"
                End Select
            End If
        End If

        Return strReturnText
    End Function

    ''' <summary>
    ''' Returns "True" when the lower-cased password matches the bad-password list, otherwise an
    ''' empty string.
    ''' </summary>
    Protected Function CheckForBadPasswords(ByVal strPassword As String) As String

        Dim strReturnText As String = ""

        strPassword = LCase(strPassword)

        If Session("UseRegExMatchingBadPasswords") = False Then
            ' In non-RegEx mode the whole password must equal a list entry exactly. For example,
            ' "Password1" becomes "password1", and it only matches if that exact entry is in the
            ' list.
            If badPasswordsArray.IndexOf(strPassword) <> -1 Then
                strReturnText = "True"
            End If
        Else
            ' In the other mode, any list entry found as a substring counts as a match. For
            ' example, the entry "password" matches "mypassword99". The loop stops at the first
            ' hit.
            For Each element As String In badPasswordsArray
                If strPassword.Contains(LCase(element)) Then
                    strReturnText = "True"
                    Exit For
                End If
            Next
        End If

        Return strReturnText
    End Function

    Protected Sub EraseButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EraseButton.Click
        ' Clears the stored search term before rebinding, so the grid's data source no longer
        ' filters by it.
        Session("RadFilter_SearchTerm") = ""
        RadComboBox1.Text = ""
        EraseButton.Visible = False
        SearchPasswordsGrid.Rebind()

        Dim strScript As String
        ' Runs in the top-level window so the outer frame hides its own erase button as well.
        strScript = "top.HideEraseButton();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", strScript.ToString, True)
    End Sub

    Protected Sub EraseButton2_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles EraseButton2.Click
        SearchHostsTextbox.Text = ""
        EraseButton2.Visible = False
        SearchHostsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' The hidden field holds "¿"-separated values, and the sixth one is the password list ID. A
    ''' value with fewer than six fields would throw here.
    ''' </summary>
    Protected Sub GetValueButton_Click(sender As Object, e As EventArgs) Handles GetValueButton.Click

        Dim strPasswordListID As String
        Dim dt As DataTable
        Dim strScript As String = ""
        Dim strPassword As String = ""
        Dim boolOneTimePasswordAccess As Boolean = False

        Dim strvalue2 As String = hiddenPasswordField.Value.ToString
        Dim strArray As String() = strvalue2.Split("¿"c)
        strPasswordListID = strArray(5)

        dt = New DataTable
        Dim strParameters() As String = {strPasswordListID, PasswordID.Text}
        dt = Password.QueryPassword(strParameters)

        ' When no row comes back, the method records the page and method name in session for the
        ' error page. Passing False to Redirect lets the rest of this handler run instead of
        ' ending the response.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Each row gets a viewed event. If several rows come back, the password and the
            ' one-time-access flag keep the values from the last row.
            For Each dr As DataRow In dt.Rows
                strPassword = dr("Password").ToString
                AddPasswordViewedEvent(dr("PasswordListID").ToString, dr("PasswordList").ToString, dr("PasswordID").ToString, dr("Title").ToString, dr("Description").ToString, dr("UserName").ToString)
                boolOneTimePasswordAccess = Password.CheckIfOneTimeAccess(dr("PasswordID").ToString, dr("Title").ToString, Session("PasswordListID"), Session("PasswordList"))
            Next
        End If

        ' The value is HTML-encoded before it is placed in the control's markup.
        TheValue.Text = HttpUtility.HtmlEncode(strPassword)
        dt = Nothing
        ' CStr turns the flag into "True" or "False", and that string is passed to the client-side
        ' showHidePassword function.
        strScript = "showHidePassword('" & CStr(boolOneTimePasswordAccess) & "');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "myJavaScript", strScript.ToString, True)
    End Sub

    ''' <summary>
    ''' Joins a folder path and a list name with a backslash, so the root path does not get a
    ''' doubled separator. For example, "\" with "Servers" gives "\Servers", and "\IT" with
    ''' "Servers" gives "\IT\Servers".
    ''' </summary>
    Public Function ReturnFullTreePath(TreePath As String, PasswordList As String) As String

        Dim TheFullPath As String = ""

        If TreePath = "\" Then
            TheFullPath = "\" & PasswordList
        Else
            TheFullPath = TreePath & "\" & PasswordList
        End If

        Return TheFullPath

    End Function

    Protected Sub SearchPasswordsGrid_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchPasswordsGrid.PreRender

        ' The Password column is hidden when the user came from administration or is impersonating
        ' another user. Either flag set to "True" is enough.
        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
            SearchPasswordsGrid.MasterTableView.GetColumn("Password").Visible = False
        End If

        ' AccountType is left-aligned when its text label is shown, and centered otherwise.
        If Session("ShowAccountTypeLabel") = True Then
            SearchPasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            SearchPasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Else
            SearchPasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            SearchPasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Center
        End If
    End Sub

    Protected Sub FavoritePasswordsGrid_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles FavoritePasswordsGrid.PreRender

        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
            FavoritePasswordsGrid.MasterTableView.GetColumn("Password2").Visible = False
        End If

        If Session("ShowAccountTypeLabel") = True Then
            FavoritePasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            FavoritePasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Else
            FavoritePasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            FavoritePasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Center
        End If
    End Sub

    Protected Sub FolderOptionsButton_Click(sender As Object, e As EventArgs) Handles FolderOptionsButton.Click
        Session("NavigatedFrom") = ""
        ' Carries the current ScreenWidth query value over to the folder-edit page.
        Response.Redirect("editfolder.aspx?ScreenWidth=" & Request.QueryString("ScreenWidth"))
    End Sub

    Protected Sub SearchHostsTextbox_TextChanged(sender As Object, e As EventArgs) Handles SearchHostsTextbox.TextChanged
        EraseButton2.Visible = True
        ' Goes back to the first page so the new host filter is not shown starting from a later
        ' page.
        SearchHostsGrid.CurrentPageIndex = 0
        SearchHostsGrid.Rebind()
    End Sub

    Protected Sub RefreshChartButton_Click(sender As Object, e As EventArgs) Handles RefreshChartButton.Click

        ' Passing True also rebuilds the docks and the chart, not just the grids.
        RefreshScreen(True)

    End Sub

    ''' <summary>
    ''' Applies session display preferences to all six grids, then rebinds them so the changes take
    ''' effect. FromScreenOptions adds the dock layout and chart visibility.
    ''' </summary>
    Public Sub RefreshScreen(ByVal FromScreenOptions As Boolean)

        ' The bad-password list is loaded only when checking is enabled. This is the same
        ' indicator value of 5 that GetPasswordStrengthText2 treats as "off".
        If Session("BadPasswordStrengthIndicator") <> "5" Then
            ReturnBadPasswordsArray()
        End If

        graphType.Text = Session("StatisticsGraphType")
        graphStacked.Text = Session("StatisticsGraphStacked")
        graphStyle.Text = Session("StatisticsGraphTheme")

        QueryHomePageColumns()

        ' A HomePage_Records value of "0" means no paging, so every record is shown. Any other
        ' value becomes the page size of each grid.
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

        Dim strScriptPK As String

        ' PagerStyle 0, 1 and 2 select next/previous, slider and numeric pagers. Any other value
        ' leaves each grid's current pager mode unchanged.
        Select Case Session("PagerStyle")
            Case 0
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NextPrev

            Case 1
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.Slider

            Case 2
                SearchPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages
                SearchHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages
                RecentPasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages
                RecentHostsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages
                FavoritePasswordsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages
                FavoritePasswordListsGrid.MasterTableView.PagerStyle.Mode = GridPagerMode.NumericPages

        End Select

        ' Rebinding comes after the paging settings so the grids are reloaded with them.
        SearchPasswordsGrid.Rebind()
        SearchHostsGrid.Rebind()
        RecentPasswordsGrid.Rebind()
        RecentHostsGrid.Rebind()
        FavoritePasswordsGrid.Rebind()
        FavoritePasswordListsGrid.Rebind()

        If FromScreenOptions = True Then

            DisplayDocks()

            ' When statistics are visible, the chart panel is shown and the client script
            ' displayChart() is registered to draw it once the page loads.
            If Session("Statistics_Visible") = True Then
                ChartPanel.Visible = True
                Statistics_Div.Visible = True
                strScriptPK = "displayChart();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", strScriptPK.ToString, True)
            Else
                ChartPanel.Visible = False
                Statistics_Div.Visible = False
            End If
        End If

    End Sub

    Protected Sub RecentPasswordsGrid_PreRender(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecentPasswordsGrid.PreRender
        ' Same column rules as the other grid PreRender handlers. In this grid the password column
        ' is named "Password2".
        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
            RecentPasswordsGrid.MasterTableView.GetColumn("Password2").Visible = False
        End If

        If Session("ShowAccountTypeLabel") = True Then
            RecentPasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            RecentPasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Else
            RecentPasswordsGrid.MasterTableView.GetColumn("AccountType").HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            RecentPasswordsGrid.MasterTableView.GetColumn("AccountType").ItemStyle.HorizontalAlign = HorizontalAlign.Center
        End If
    End Sub

End Class
