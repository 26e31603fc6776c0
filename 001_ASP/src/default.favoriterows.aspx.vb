' Sets up each data row of a grid of favourite password records as the row is bound. It reads the
' row's data-key values and packs twelve of them into one delimited string, which it stores on the
' row's right-click menu items. It then enables, disables, hides or re-labels those items from the
' record's permission letter, its flags and several session settings. It also switches the row's
' template controls for hidden passwords, check-out state and administrator viewing, colours
' near-expiry dates, and fills two tooltips with sanitized or encoded HTML. The steps run in a
' fixed order and later steps overwrite earlier ones, so the administrator, reset and passive
' checks near the end win over the permission-based enabling. Any exception is caught:
' date-conversion failures redirect to a date error page, while other errors are stored in session
' and logged, and the rest of that row's setup is left undone.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs once for each grid item during binding, and only data rows are processed, so header,
    ''' footer and pager items pass through unchanged. Menu items are found by their exact display
    ''' text. If an item's text changes in the markup but not here, FindItemByText returns Nothing
    ''' and the member access after it throws into the Catch block.
    ''' </summary>
    Protected Sub FavoritePasswordsGrid_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles FavoritePasswordsGrid.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then

                ' Each row has its own menu instance from the item template, so every change below
                ' affects only this row's menu.
                Dim FavoritePasswordsRadMenu As RadMenu = e.Item.FindControl("FavoritePasswordsRadMenu")
                ' Kept as the text "True" or "False" rather than a Boolean because it is joined
                ' into the bound-parameter string.
                Dim ActiveDirectoryPassword As String = "False"
                ' Each value is read from this row's data keys, which hold only the fields the
                ' grid lists as data key names. ToString turns a DBNull into an empty string, and
                ' later tests such as LinkID <> "" and CheckInAt = "" depend on that.
                Dim PasswordID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString()
                Dim PasswordListID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordListID").ToString()
                Dim PasswordList As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordList").ToString()
                Dim Title As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Title").ToString()
                Dim Permissions As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Permissions").ToString()
                Dim PasswordACLID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordACLID").ToString()
                Dim DocumentID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentID").ToString()
                Dim FavoritePasswordID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FavoritePasswordID").ToString()
                Dim LinkID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("LinkID").ToString()
                Dim PrivatePasswordList As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PrivatePasswordList").ToString()
                Dim UserName As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("UserName").ToString()
                Dim Description As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString()
                Dim PasswordResetEnabled As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordResetEnabled").ToString()
                Dim ScriptID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ScriptID").ToString()
                Dim AccountType As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("AccountType").ToString()
                Dim CheckInAt As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckInAt").ToString()
                Dim RequiresCheckOut As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RequiresCheckOut").ToString()
                Dim CheckOutUserID As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserID").ToString()
                Dim CheckOutUserName As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserName").ToString()
                Dim ChangeOnCheckin As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ChangeOnCheckin").ToString()
                Dim PropagatePermissions As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PropagatePermissions").ToString()
                Dim Notes As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Notes").ToString()
                Dim HidePasswords As String = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HidePasswords").ToString()

                ' Convert our checking for Active Directory password type to boolean, simpler for passing accross in menu
                If AccountType.ToLower() = "active directory" Then
                    ' The comparison ignores case through ToLower, so "Active Directory" and
                    ' "ACTIVE DIRECTORY" both give "True". Any other account type, including an
                    ' empty one, leaves "False".
                    ActiveDirectoryPassword = "True"
                End If

                ' Setup the Context Menu bound parameters
                Dim BoundParams As String = PasswordID & "¿" & Title & "¿" & PasswordList & "¿" & PasswordListID & "¿" & FavoritePasswordID & "¿" & LinkID & "¿" & Permissions & "¿" & UserName & "¿" & Description & "¿" & ScriptID & "¿" & ActiveDirectoryPassword & "¿" & ChangeOnCheckin

                ' If the password records does not allow password resets, disable the view resets menu item, but only if the parent menu is not disabled
                If PasswordResetEnabled = False Then
                    ' The found item is cast to RadMenuItem to reach Enabled and to WebControl to
                    ' reach ToolTip. The same two casts are repeated for every disabled item
                    ' below, so the user sees why an item is greyed out.
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Password Reset Dependencies"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Password Reset Dependencies"), WebControl).ToolTip = "This password record is not enabled for resets - the Password Reset option is not selected."
                End If

                ' Append paramters menu items, just don't want to add paramaters these two menu options may have been disabled
                FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions").Value = BoundParams
                ' Every listed item gets the same Value: twelve fields joined by "¿" in a fixed
                ' order (PasswordID, Title, PasswordList, PasswordListID, FavoritePasswordID,
                ' LinkID, Permissions, UserName, Description, ScriptID, the Active Directory flag,
                ' ChangeOnCheckin). Positions stay fixed even when a field is empty, so a record
                ' with no link gives something like "7¿Web¿Ops¿3¿12¿¿V¿...". Values are assigned
                ' before any enabling or disabling, so items that are later disabled still carry
                ' them.
                FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("View Documents").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Toggle Favorite Status").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("View Password Reset Dependencies").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("View Linked Passwords").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Unlink Password").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Copy or Email Password Permalink").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Expire Password Now").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Delete").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Remote Session Launcher with these Credentials").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Send Self Destruct Message").Value = BoundParams
                FavoritePasswordsRadMenu.FindItemByText("Check-In Password").Value = BoundParams

                ' Setup our enable/disable options for the different permissions
                Select Case Permissions
                    ' The letter "V" disables permission viewing, copy or move, both unlink items,
                    ' Delete and Expire, and each gets a tooltip explaining the missing
                    ' permission.
                    Case "V"
                        CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                    ' The letter "M" disables permission viewing but enables copy or move and
                    ' Delete, then narrows unlink and Delete further using the ModifyPermissions
                    ' session value.
                    Case "M"
                        CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), RadMenuItem).Enabled = False
                        CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), WebControl).ToolTip = "You do not have the required permissions to access this feature."
                        CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), RadMenuItem).Enabled = True
                        CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = True

                        ' The session value is split on ":" and only its second and third fields
                        ' are read. The second field controls both unlink items and the third
                        ' controls Delete. For example, fields "x", "False", "True" disable unlink
                        ' but leave Delete enabled. A value with fewer than three fields throws
                        ' IndexOutOfRangeException, which the Catch block logs.
                        Dim resTree As String() = Session("ModifyPermissions").Split(New Char() {":"c})
                        If resTree(1) = "False" Then
                            CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), WebControl).ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."
                            CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), WebControl).ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."
                        End If
                        If resTree(2) = "False" Then
                            CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), WebControl).ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow deleting of records."
                        End If
                    ' The letter "A" enables permission viewing, copy or move and Delete. Unlink
                    ' and Expire are not touched here and are narrowed later by the link, reset
                    ' and administrator checks. Letters other than V, M and A match no case, so
                    ' all these items keep their current state.
                    Case "A"
                        CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), RadMenuItem).Enabled = True
                        CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), RadMenuItem).Enabled = True
                        CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = True
                End Select

                ' The history item stays enabled only when EnableCompareScreen is one of four
                ' values for the letter: V accepts 1, 6, 11, 16; M accepts 5, 6, 15, 16; A accepts
                ' 10, 11, 15, 16. The empty Then branches mean "allowed". For example, "6" keeps
                ' the item for V and M but disables it for A, and "16" keeps it for all three.
                Select Case Permissions
                    Case "V"
                        If Session("EnableCompareScreen").ToString = "1" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "16" Then
                        Else
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), WebControl).ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                        End If
                    Case "M"
                        If Session("EnableCompareScreen").ToString = "5" Or Session("EnableCompareScreen").ToString = "6" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
                        Else
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), WebControl).ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                        End If
                    Case "A"
                        If Session("EnableCompareScreen").ToString = "10" Or Session("EnableCompareScreen").ToString = "11" Or Session("EnableCompareScreen").ToString = "15" Or Session("EnableCompareScreen").ToString = "16" Then
                        Else
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), RadMenuItem).Enabled = False
                            CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), WebControl).ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                        End If
                End Select

                ' For any letter but "A", a record flagged HidePasswords swaps the
                ' visible-password control for the hidden placeholder. The null checks allow
                ' templates that lack either control.
                If Permissions <> "A" AndAlso HidePasswords = "True" Then
                    Dim PasswordsCanBeViewed As Control = e.Item.FindControl("PasswordsCanBeViewed")
                    If PasswordsCanBeViewed IsNot Nothing Then PasswordsCanBeViewed.Visible = False

                    Dim PasswordToBeHidden As Control = e.Item.FindControl("PasswordToBeHidden")
                    If PasswordToBeHidden IsNot Nothing Then PasswordToBeHidden.Visible = True
                End If

                ' Disable the View History menu item from the Right-click menu if the history screen is disabled
                If Session("EnableCompareScreen").ToString = "0" Then
                    ' "0" is in none of the lists above, so for V, M and A the item is already
                    ' disabled by this point. This check also covers permission letters outside
                    ' those three.
                    CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), WebControl).ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                End If

                ' Setup the View Linked Passwords leaf node enabled state, based on whether or not the current record actually has any linked passwords
                If LinkID <> "" Then
                    ' A record with no link has an empty LinkID, so only linked records make these
                    ' three items visible. Unlinked records keep whatever visibility the items
                    ' already have.
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Linked Passwords"), RadMenuItem).Visible = True
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), RadMenuItem).Visible = True
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), RadMenuItem).Visible = True
                End If

                ' Disable Permalink URLS for private password lists
                If PrivatePasswordList = "True" Then
                    ' Here the private-list flag is compared as the text "True".
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Email Password Permalink"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Email Password Permalink"), WebControl).ToolTip = "You cannot use the Permalink functionality for Private Password Lists"
                End If

                If Session("ShowSelfDestructPassword") = "False" Then
                    ' When the session flag is "False", the item is hidden rather than just
                    ' disabled.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Send Self Destruct Message"), RadMenuItem).Visible = False
                End If

                If Session("ShowRemoteSessionPassword") = "False" Then
                    ' Same rule as the self-destruct item: a "False" session flag hides the remote
                    ' session launcher.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Remote Session Launcher with these Credentials"), RadMenuItem).Visible = False
                End If

                ' Set Private Password List items
                If PrivatePasswordList Then
                    ' Here PrivatePasswordList is used directly as a condition, so its text is
                    ' converted to Boolean, and text that is not a Boolean literal throws into the
                    ' Catch block. Private lists also lose permission viewing, which overrides the
                    ' enable given to "A" above.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Email Password Permalink"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Email Password Permalink"), WebControl).ToolTip = "You cannot use the Permalink functionality for Private Password Lists"

                    CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Individual Password Permissions"), WebControl).ToolTip = "You cannot set permissions on Private Password Lists"
                End If

                ' Default Check-In menu to false, and then if it's a Check-Out password, and the user has checked it out, then turn it back on
                CType(FavoritePasswordsRadMenu.FindItemByText("Check-In Password"), RadMenuItem).Visible = False

                ' Determine if password has expired, or is close to expiry, so the 'ExpiryDate' column can be highlighted accordingly
                If TypeOf e.Item Is Telerik.Web.UI.GridDataItem Then
                    ' The same row, typed as GridDataItem so that its cells can be indexed by
                    ' column unique name such as "ExpiryDate" and "Password2". The Check-In item
                    ' was hidden just before this for every row and is shown again only in the
                    ' checked-out branch below.
                    Dim item As Telerik.Web.UI.GridDataItem = CType(e.Item, Telerik.Web.UI.GridDataItem)

                    ' An empty bound cell renders as the text "&nbsp;", so that literal, not "",
                    ' marks a missing expiry date.
                    If item("ExpiryDate").Text <> "&nbsp;" Then
                        ' ConvertDate reads the cell text using the user's culture. Any date on or
                        ' before one calendar month from now turns red: an expiry 20 days ahead,
                        ' or one already past, is highlighted, but one 45 days ahead is not.
                        If Passwordstate.Common.ConvertDate(item("ExpiryDate").Text, Session("UserCultureInfo").ToString) <= DateAdd("m", 1, Now()) Then
                            item("ExpiryDate").ForeColor = System.Drawing.Color.Red
                        End If
                    End If

                    ' Setup our tooltip to show 'Notes' information
                    If Notes <> "" Then
                        ' Notes go through HtmlSanitizer before becoming tooltip text, because the
                        ' tooltip renders its text as HTML.
                        Dim RadTooltip As Telerik.Web.UI.RadToolTip = e.Item.FindControl("RadToolTip1")
                        Dim sanitizer As New Ganss.XSS.HtmlSanitizer()
                        RadTooltip.Text = sanitizer.Sanitize(Notes)
                    End If

                    ' Set Check-Out column     
                    If RequiresCheckOut = "False" And CheckInAt = "" Then
                        ' not concerned with setting up passwords that are not Check-Out enabled
                        Dim PasswordCheckedOut As Control = e.Item.FindControl("PasswordCheckedOut")
                        ' This branch covers records that neither require check-out nor have a
                        ' check-in time, so both check-out indicators are hidden.
                        If PasswordCheckedOut IsNot Nothing Then PasswordCheckedOut.Visible = False

                        Dim PasswordRequiresCheckOut As Control = e.Item.FindControl("PasswordRequiresCheckOut")
                        If PasswordRequiresCheckOut IsNot Nothing Then PasswordRequiresCheckOut.Visible = False

                        ' Need to check to see if they require an access with for an emergency
                        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                            ' When the page is reached from administration or during
                            ' impersonation, the access-reason divs and the hidden-password
                            ' control are hidden and the masked administrator placeholder is shown
                            ' instead.
                            Dim ProvideAccessReasonFalseDiv As Control = e.Item.FindControl("ProvideAccessReasonFalseDiv")
                            If ProvideAccessReasonFalseDiv IsNot Nothing Then ProvideAccessReasonFalseDiv.Visible = False

                            Dim ProvideAccessReasonTrueDiv As Control = e.Item.FindControl("ProvideAccessReasonTrueDiv")
                            If ProvideAccessReasonTrueDiv IsNot Nothing Then ProvideAccessReasonTrueDiv.Visible = False

                            Dim PasswordHidden As Control = e.Item.FindControl("PasswordHidden")
                            If PasswordHidden IsNot Nothing Then PasswordHidden.Visible = False

                            Dim MaskedPasswordAdminAreaDiv As Control = e.Item.FindControl("MaskedPasswordAdminAreaDiv")
                            If MaskedPasswordAdminAreaDiv IsNot Nothing Then MaskedPasswordAdminAreaDiv.Visible = True
                        End If
                    Else
                        ' Reached when RequiresCheckOut is anything but "False" or a check-in time
                        ' exists. The access-reason divs and the hidden-password control are
                        ' hidden for every such record.
                        Dim ProvideAccessReasonFalseDiv As Control = e.Item.FindControl("ProvideAccessReasonFalseDiv")
                        If ProvideAccessReasonFalseDiv IsNot Nothing Then ProvideAccessReasonFalseDiv.Visible = False

                        Dim ProvideAccessReasonTrueDiv As Control = e.Item.FindControl("ProvideAccessReasonTrueDiv")
                        If ProvideAccessReasonTrueDiv IsNot Nothing Then ProvideAccessReasonTrueDiv.Visible = False

                        Dim PasswordHidden As Control = e.Item.FindControl("PasswordHidden")
                        If PasswordHidden IsNot Nothing Then PasswordHidden.Visible = False

                        ' A non-empty CheckInAt means the record is currently checked out.
                        ' Otherwise it only requires check-out.
                        If CheckInAt <> "" Then
                            ' if the current user if the same as the checked out user, then make the check-in menu item visible
                            If CheckOutUserID = Session("UserID") Then
                                ' The Check-In item, hidden earlier for every row, reappears for
                                ' the user who holds the check-out. It also reappears for anyone
                                ' arriving from administration. The user test is a late-bound
                                ' comparison with the session UserID.
                                CType(FavoritePasswordsRadMenu.FindItemByText("Check-In Password"), RadMenuItem).Visible = True
                            Else
                                If Session("NavigatedFromAdministration") = "True" Then
                                    CType(FavoritePasswordsRadMenu.FindItemByText("Check-In Password"), RadMenuItem).Visible = True
                                End If
                            End If

                            ' Set our display to make the record look like it is inactive
                            item("Password2").BackColor = System.Drawing.ColorTranslator.FromHtml("#737171")
                            ' The Password2 cell gets a grey background (#737171) with white text
                            ' so the checked-out record looks inactive.
                            item("Password2").ForeColor = System.Drawing.Color.White

                            ' Setup a tooptip on the Password Checkbox field with more information about who checked out the password and when
                            Dim CheckOutToolTip As Telerik.Web.UI.RadToolTip = item.FindControl("CheckedOutToolTip")
                            ' The tooltip is built as HTML with strong and br tags. The user ID
                            ' and name are HTML-encoded so their contents display as text rather
                            ' than being read as markup.
                            Dim checkoutInfo As String = "<strong>Checked Out To</strong><br>"
                            checkoutInfo = checkoutInfo & "UserID: " & System.Web.HttpUtility.HtmlEncode(CheckOutUserID) & "<br>"
                            checkoutInfo = checkoutInfo & "User Name: " & System.Web.HttpUtility.HtmlEncode(CheckOutUserName) & "<br>"

                            Dim CheckInDateTimeFormatted As String = ""
                            ' The user's culture is used when set, otherwise the session's
                            ' CultureInfo. The format joins the short date pattern and the long
                            ' time pattern, so en-US gives "M/d/yyyy h:mm:ss tt". CDate parses
                            ' CheckInAt with the current thread culture, and text it cannot parse
                            ' raises the Date conversion error that the Catch block redirects.
                            If Session("UserCultureInfo").ToString <> "" Then
                                Dim UserCultureInfoDateFormat As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString, False).DateTimeFormat
                                CheckInDateTimeFormatted = String.Format(UserCultureInfoDateFormat, "{0:" & UserCultureInfoDateFormat.ShortDatePattern & " " & UserCultureInfoDateFormat.LongTimePattern & "}", CDate(CheckInAt))
                            Else
                                Dim CultureInfoDateFormat As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString, False).DateTimeFormat
                                CheckInDateTimeFormatted = String.Format(CultureInfoDateFormat, "{0:" & CultureInfoDateFormat.ShortDatePattern & " " & CultureInfoDateFormat.LongTimePattern & "}", CDate(CheckInAt))
                            End If

                            checkoutInfo = checkoutInfo & "Auto Check-In Time: " & CheckInDateTimeFormatted & "<br>"
                            ' Replaces the tooltip text entirely, so the whole check-out summary
                            ' is rebuilt on every bind.
                            CheckOutToolTip.Text = checkoutInfo

                            ' Hide the password controls for the checked out record
                            Dim PasswordHidden2 As Control = e.Item.FindControl("PasswordHidden")
                            If PasswordHidden2 IsNot Nothing Then PasswordHidden2.Visible = False

                            ' A checked-out record keeps the checked-out indicator and hides the
                            ' requires-check-out one.
                            Dim PasswordRequiresCheckOut As Control = e.Item.FindControl("PasswordRequiresCheckOut")
                            If PasswordRequiresCheckOut IsNot Nothing Then PasswordRequiresCheckOut.Visible = False
                        Else
                            ' A record that requires check-out but is not checked out hides the
                            ' checked-out indicator and keeps the requires-check-out one.
                            Dim PasswordCheckedOut As Control = e.Item.FindControl("PasswordCheckedOut")
                            If PasswordCheckedOut IsNot Nothing Then PasswordCheckedOut.Visible = False
                        End If


                    End If

                End If

                ' Send Self Destruct message restrictions
                If RequiresCheckOut = "True" Then
                    ' Applies to every record that requires check-out, checked out or not. It runs
                    ' after the session visibility check, so an item hidden there stays hidden and
                    ' is also disabled.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Send Self Destruct Message"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Send Self Destruct Message"), WebControl).ToolTip = "You cannot send Self Destruct Messages for passwords which have the Check Out option enabled."
                End If

                ' Disable some options if viewing passwords in the admin area
                If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                    ' Runs after both permission blocks, so it overrides any enabling they did.
                    ' The tooltips are set to "" so that earlier permission messages do not give a
                    ' reason that no longer applies.
                    CType(FavoritePasswordsRadMenu.FindItemByText("View & Compare History of Changes"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Toggle Favorite Status"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), WebControl).ToolTip = ""
                    CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), WebControl).ToolTip = ""
                    CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), WebControl).ToolTip = ""
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), WebControl).ToolTip = ""
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), WebControl).ToolTip = ""
                End If

                ' Disable Documents if feature is globally disabled (not an admin)
                If Session("AllowDocuments") = False Then
                    ' AllowDocuments is compared with the Boolean False, so a session value of
                    ' "False" or False disables the documents item for every permission letter.
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Documents"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("View Documents"), WebControl).ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                End If

                ' Disable Expire Password menu item if it's not enabled for Password Resets
                If PasswordResetEnabled = "False" Then
                    ' Expire is disabled for records that are not enabled for resets, even for
                    ' "A". Its tooltip replaces any earlier one on that item.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), WebControl).ToolTip = "This feature is only used for records which are enabled for Password Resets."
                End If

                ' Disable menu options if in Administrator area passive framework
                If Session("PassiveNode") = True Then
                    ' This is the last step, so it wins over everything above. It disables
                    ' Check-In and every item that changes the record, and it sets no tooltips.
                    ' Items that only display information keep their current state.
                    CType(FavoritePasswordsRadMenu.FindItemByText("Check-In Password"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Toggle Favorite Status"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Copy or Move to Different Password List"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink Password"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Unlink & Delete Password"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Delete"), RadMenuItem).Enabled = False
                    CType(FavoritePasswordsRadMenu.FindItemByText("Expire Password Now"), RadMenuItem).Enabled = False
                End If
            End If
        Catch ex As Exception
            ' A failed string-to-Date conversion in VB gives a message ending in "to type 'Date'
            ' is not valid", so such failures, for example from CDate or the expiry parse, send
            ' the user to the date error page.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                ' Other errors are saved in session under ErrorCode and stacktrace and written to
                ' the debug log. The exception is not rethrown, so binding moves on to the next
                ' row with this row's menu only partly set up.
                System.Web.HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
                System.Web.HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
                Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If
        End Try
    End Sub

End Class
