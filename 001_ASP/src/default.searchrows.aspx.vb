' Configures each row of a password search results grid as the grid binds it, shaping both the
' row's context menu and its visible panels. For each data row it reads the record's fields from
' the grid's data keys and joins a dozen of them into one "¿"-delimited string. It stores that
' string as the Value of every menu item, so any clicked item carries the same record context. It
' then enables, disables, shows or hides menu items by the row's permission code, several Session
' settings and the record's check-out state, and adjusts the row's password, expiry and tooltip
' controls. Any exception is caught per row: date conversion failures redirect to an error page,
' and other errors are written to Session and logged while binding continues.
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs once for every item the grid binds, including header and footer items, which skip all
    ''' work at the type check below. Every key read here must be among the grid's data key names,
    ''' or the lookup fails and control drops to the Catch block. A DBNull value turns into an empty
    ''' string through ToString, so empty checks such as LinkID &lt;&gt; "" also cover database
    ''' nulls.
    ''' </summary>
    Protected Sub SearchPasswordsGrid_ItemDataBound(sender As Object, e As Telerik.Web.UI.GridItemEventArgs) Handles SearchPasswordsGrid.ItemDataBound
        Try
            ' All fields are held as text because each comes from ToString on a key value, so the
            ' tests below compare against the strings "True", "False" or "" rather than typed
            ' values.
            Dim accountType, checkInAt, changeOnCheckin, checkOutUserID, checkOutUserName, description, documentID As String
            Dim favoritePasswordID, hidePasswords, linkID, permissions, passwordACLID, recordPasswordID As String
            Dim passwordListID, passwordList, passwordResetEnabled, privatePasswordList As String
            Dim propagatePermissions, requiresCheckOut, scriptID, passwordTitle, userName As String
            Dim notes As String

            If TypeOf e.Item Is GridDataItem Then
                Dim menu As Telerik.Web.UI.RadMenu
                ' Kept as the text "True" or "False" because it is only ever concatenated into the
                ' allowAccess string.
                Dim isActiveDirectory As String = "False"
                Dim allowAccess As String = ""

                ' FindItemByText matches the item's displayed text exactly and returns Nothing
                ' when no item matches, so renaming a menu item's text without changing these
                ' strings makes the next property access throw into the Catch block.
                menu = CType(e.Item.FindControl("SearchPasswordsRadMenu"), Telerik.Web.UI.RadMenu)

                ' The data item's ItemIndex picks this row's entry in the owning table view's
                ' DataKeyValues, and each following line reads one named column from that same
                ' entry.
                recordPasswordID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString()
                passwordListID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordListID").ToString()
                passwordList = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordList").ToString()
                passwordTitle = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Title").ToString()
                permissions = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Permissions").ToString()
                passwordACLID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordACLID").ToString()
                documentID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentID").ToString()
                favoritePasswordID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FavoritePasswordID").ToString()
                linkID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("LinkID").ToString()
                privatePasswordList = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PrivatePasswordList").ToString()
                userName = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("UserName").ToString()
                description = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString()
                passwordResetEnabled = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordResetEnabled").ToString()
                scriptID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ScriptID").ToString()
                accountType = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("AccountType").ToString()
                checkInAt = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckInAt").ToString()
                requiresCheckOut = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RequiresCheckOut").ToString()
                checkOutUserID = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserID").ToString()
                checkOutUserName = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserName").ToString()
                changeOnCheckin = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ChangeOnCheckin").ToString()
                propagatePermissions = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PropagatePermissions").ToString()
                notes = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Notes").ToString()
                hidePasswords = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HidePasswords").ToString()


                ' ToLower makes the match case-insensitive, so "Active Directory" and "ACTIVE
                ' DIRECTORY" both set the flag, while any other account type leaves it "False".
                If accountType.ToLower = "active directory" Then isActiveDirectory = "True"

                ' The string is positional, with twelve fields in this order: record ID, title,
                ' list name, list ID, favourite ID, link ID, permission code, user name,
                ' description, script ID, Active Directory flag, change-on-check-in flag. For
                ' example, a record 123 in list 45 with permission M, not linked and not a
                ' favourite gives "123¿Title¿List¿45¿¿¿M¿user¿desc¿0¿False¿False". Empty fields
                ' still keep their delimiters, so positions never shift.
                allowAccess = recordPasswordID + "¿" + passwordTitle + "¿" + passwordList + "¿" + passwordListID + "¿" + favoritePasswordID + "¿" + linkID + "¿" + permissions + "¿" + userName + "¿" + description + "¿" + scriptID + "¿" + isActiveDirectory + "¿" + changeOnCheckin


                ' The text value is compared against Boolean False here, so it is converted to a
                ' Boolean first, and a record stored as "False" gets the reset dependencies item
                ' disabled with an explaining tooltip.
                If passwordResetEnabled = False Then
                    menu.FindItemByText("View Password Reset Dependencies").Enabled = False
                    menu.FindItemByText("View Password Reset Dependencies").ToolTip = "This password record is not enabled for resets - the Password Reset option is not selected."
                End If

                ' Every action item gets the identical Value, so whichever item the user picks,
                ' the record context it carries is the same.
                menu.FindItemByText("View Individual Password Permissions").Value = allowAccess
                menu.FindItemByText("View & Compare History of Changes").Value = allowAccess
                menu.FindItemByText("View Documents").Value = allowAccess
                menu.FindItemByText("Toggle Favorite Status").Value = allowAccess
                menu.FindItemByText("Copy or Move to Different Password List").Value = allowAccess
                menu.FindItemByText("View Password Reset Dependencies").Value = allowAccess
                menu.FindItemByText("View Linked Passwords").Value = allowAccess
                menu.FindItemByText("Unlink Password").Value = allowAccess
                menu.FindItemByText("Unlink & Delete Password").Value = allowAccess
                menu.FindItemByText("Copy or Email Password Permalink").Value = allowAccess
                menu.FindItemByText("Expire Password Now").Value = allowAccess
                menu.FindItemByText("Delete").Value = allowAccess
                menu.FindItemByText("Remote Session Launcher with these Credentials").Value = allowAccess
                menu.FindItemByText("Send Self Destruct Message").Value = allowAccess
                menu.FindItemByText("Check-In Password").Value = allowAccess


                ' Hide or Show stuff depending on permission
                Select Case permissions
                    ' Permission codes are V, M and A. Any other code matches no case and leaves
                    ' these items as the menu declares them. After this Select, the code only ever
                    ' sets Enabled to False, so a restriction made here is never lifted further
                    ' down, while an enablement here can still be taken away.
                    Case "V"
                        ' ViewOnly 
                        menu.FindItemByText("View Individual Password Permissions").Enabled = False
                        menu.FindItemByText("View Individual Password Permissions").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                        menu.FindItemByText("Copy or Move to Different Password List").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Unlink Password").Enabled = False
                        menu.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Unlink & Delete Password").Enabled = False
                        menu.FindItemByText("Unlink & Delete Password").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Delete").Enabled = False
                        menu.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Expire Password Now").Enabled = False
                        menu.FindItemByText("Expire Password Now").ToolTip = "You do not have the required permissions to access this feature."

                    ' Modify rights switch on copy/move and Delete first, then let the system-wide
                    ' Modify setting read from Session take away unlinking and deleting.
                    Case "M"
                        ' Modify - so we need to show/hide modify specific stuff
                        menu.FindItemByText("View Individual Password Permissions").Enabled = False
                        menu.FindItemByText("View Individual Password Permissions").ToolTip = "You do not have the required permissions to access this feature."

                        menu.FindItemByText("Copy or Move to Different Password List").Enabled = True

                        menu.FindItemByText("Delete").Enabled = True

                        ' Now deal with the cases where we don't want Modify users to be able to delete passwords at all - ALSO need to check if the delete option is disable for Modify users
                        Dim settings As String() = Session("ModifyPermissions").Split(New Char() {":"c})

                        ' The Session value is split on colons and must have at least three
                        ' segments, or the index lookup throws into the Catch block. Segment 1
                        ' governs the two unlink items and segment 2 governs Delete; segment 0 is
                        ' not read here. For example, "x:True:False" keeps unlinking available but
                        ' disables Delete.
                        If settings(1) = "False" Then
                            menu.FindItemByText("Unlink Password").Enabled = False
                            menu.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."

                            menu.FindItemByText("Unlink & Delete Password").Enabled = False
                            menu.FindItemByText("Unlink & Delete Password").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."
                        End If

                        ' This must follow the unconditional enable of Delete above, since it is
                        ' the step that overrides it.
                        If settings(2) = "False" Then ' EnableDeletingOfRecords
                            menu.FindItemByText("Delete").Enabled = False
                            menu.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow deleting of records."
                        End If

                    ' Administrator rights enable three items. The unlink items are left in their
                    ' declared state, and the later hide-passwords step skips this code entirely.
                    Case "A"
                        menu.FindItemByText("View Individual Password Permissions").Enabled = True
                        menu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        menu.FindItemByText("Delete").Enabled = True
                End Select


                ' Compare Screen stuff now
                If permissions = "V" Then
                    ' The compare screen setting is one Session value checked against a different
                    ' list for each permission code. View keeps the history item only for "1",
                    ' "6", "11" or "16", Modify only for "5", "6", "15" or "16", and Administrator
                    ' only for "10", "11", "15" or "16". For example, "6" keeps it for View and
                    ' Modify but disables it for Administrator, and "16" keeps it for all three.
                    Select Case Session("EnableCompareScreen").ToString()
                        Case "1", "6", "11", "16"
                            ' do nothing
                        Case Else
                            menu.FindItemByText("View & Compare History of Changes").Enabled = False
                            menu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End Select
                End If

                ' Same test as above with the Modify list; any value outside it disables the
                ' history item with the shared tooltip.
                If permissions = "M" Then
                    Select Case Session("EnableCompareScreen").ToString()
                        Case "5", "6", "15", "16"
                            ' do nothing
                        Case Else
                            menu.FindItemByText("View & Compare History of Changes").Enabled = False
                            menu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End Select
                End If

                ' Same test with the Administrator list.
                If permissions = "A" Then
                    Select Case Session("EnableCompareScreen").ToString()
                        Case "10", "11", "15", "16"
                            ' do nothing
                        Case Else
                            menu.FindItemByText("View & Compare History of Changes").Enabled = False
                            menu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End Select
                End If

                ' For non-administrators on records flagged to hide passwords, the row swaps its
                ' viewable-password control for the hidden one. The Nothing checks let row
                ' templates that lack either control pass through without error.
                If permissions <> "A" AndAlso hidePasswords = "True" Then

                    Dim PasswordsCanBeViewed As Control
                    PasswordsCanBeViewed = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordsCanBeViewed")
                    If PasswordsCanBeViewed IsNot Nothing Then PasswordsCanBeViewed.Visible = False

                    Dim PasswordToBeHidden As Control
                    PasswordToBeHidden = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordToBeHidden")
                    If PasswordToBeHidden IsNot Nothing Then PasswordToBeHidden.Visible = True

                End If


                ' Disable Compare History of Screen
                If Session("EnableCompareScreen").ToString() = "0" Then
                    ' None of the three lists above include "0", so for codes V, M and A the item
                    ' is already disabled at this point; this block adds the disabling only for
                    ' rows with any other permission code.
                    menu.FindItemByText("View & Compare History of Changes").Enabled = False
                    menu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                End If

                ' Only show the Linked Password options if required
                If linkID <> "" Then
                    ' These items are only ever made visible here, so rows with an empty LinkID,
                    ' including a database null, keep whatever visibility the menu declares for
                    ' them.
                    menu.FindItemByText("View Linked Passwords").Visible = True
                    menu.FindItemByText("Unlink Password").Visible = True
                    menu.FindItemByText("Unlink & Delete Password").Visible = True
                End If

                ' Permalinks are disabled on private lists with a tooltip explaining why.
                If privatePasswordList = "True" Then
                    menu.FindItemByText("Copy or Email Password Permalink").Enabled = False
                    menu.FindItemByText("Copy or Email Password Permalink").ToolTip = "You cannot use the Permalink functionality for Private Password Lists"
                End If

                ' Session values are compared as text here, and a missing entry compares unequal
                ' to "False", so both optional items stay visible unless the setting is exactly
                ' "False".
                If Session("ShowSelfDestructPassword") = "False" Then
                    menu.FindItemByText("Send Self Destruct Message").Visible = False
                End If

                If Session("ShowRemoteSessionPassword") = "False" Then
                    menu.FindItemByText("Remote Session Launcher with these Credentials").Visible = False
                End If

                ' The text flag is converted to a Boolean by the If condition, so "True" takes
                ' this branch. Because it runs after the permission Select, it also disables the
                ' permissions item for administrators, who had it enabled above.
                If privatePasswordList Then
                    menu.FindItemByText("Copy or Email Password Permalink").Enabled = False
                    menu.FindItemByText("Copy or Email Password Permalink").ToolTip = "You cannot use the Permalink functionality for Private Password Lists"

                    menu.FindItemByText("View Individual Password Permissions").Enabled = False
                    menu.FindItemByText("View Individual Password Permissions").ToolTip = "You cannot set permissions on Private Password Lists"
                End If

                ' Check-In is hidden on every row first and shown again only in the checked-out
                ' branch below, and only for the user holding the check-out or a user from the
                ' Administration area.
                menu.FindItemByText("Check-In Password").Visible = False


                ' Highlight the expiry date when the password expires within a month
                If TypeOf e.Item Is GridDataItem Then
                    Dim item As GridDataItem = DirectCast(e.Item, GridDataItem)
                    ' An empty expiry cell renders as "&nbsp;", so this skips records without an
                    ' expiry date before any date conversion is attempted.
                    If item("ExpiryDate").Text <> "&nbsp;" Then
                        ' The cell text is converted with the user's culture and compared with one
                        ' calendar month from now, so any expiry at or before that point,
                        ' including dates already past, is coloured red. A conversion failure
                        ' whose message contains "'Date' is not valid" ends in the redirect in the
                        ' Catch block.
                        If Common.ConvertDate(item("ExpiryDate").Text, Session("UserCultureInfo").ToString()) <= DateAdd("m", 1, Now()) Then
                            item("ExpiryDate").ForeColor = System.Drawing.Color.Red
                        End If
                    End If

                    ' Notes are passed through the HTML sanitizer before becoming tooltip text,
                    ' because the tooltip renders its text as markup; empty notes leave the
                    ' tooltip unset.
                    If notes <> "" Then
                        Dim toolTip As RadToolTip = e.Item.FindControl("RadToolTip1")
                        Dim sanitizer = New Ganss.XSS.HtmlSanitizer()
                        toolTip.Text = sanitizer.Sanitize(notes)
                    End If

                    ' Three states are handled. A record that neither requires check-out nor is
                    ' checked out takes this branch and hides both check-out indicators. Otherwise
                    ' a non-empty CheckInAt means the record is checked out now, and an empty
                    ' CheckInAt with RequiresCheckOut "True" means it can be checked out but is
                    ' not. For example, "True" with an empty CheckInAt reaches the final inner
                    ' Else and keeps only the requires-check-out indicator.
                    If requiresCheckOut = "False" And checkInAt = "" Then
                        Dim PasswordCheckedOut As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordCheckedOut")
                        If PasswordCheckedOut IsNot Nothing Then PasswordCheckedOut.Visible = False

                        Dim PasswordRequiresCheckOut As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordRequiresCheckOut")
                        If PasswordRequiresCheckOut IsNot Nothing Then PasswordRequiresCheckOut.Visible = False

                        ' Users from the Administration area or impersonating another user see
                        ' neither access-reason panel nor the hidden-password control, only the
                        ' masked admin-area panel. Or evaluates both Session tests every time.
                        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                            Dim provideAccessFalse As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("ProvideAccessReasonFalseDiv")
                            If provideAccessFalse IsNot Nothing Then provideAccessFalse.Visible = False

                            Dim provideAccessTrue As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("ProvideAccessReasonTrueDiv")
                            If provideAccessTrue IsNot Nothing Then provideAccessTrue.Visible = False

                            Dim passwordHidden As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordHidden")
                            If passwordHidden IsNot Nothing Then passwordHidden.Visible = False

                            Dim maskedPasswordAdminArea As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("MaskedPasswordAdminAreaDiv")
                            If maskedPasswordAdminArea IsNot Nothing Then maskedPasswordAdminArea.Visible = True
                        End If
                    Else
                        ' Whenever check-out applies, the access-reason panels and the
                        ' hidden-password control are hidden before the checked-out test decides
                        ' which indicator stays.
                        Dim provideAccessFalse As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("ProvideAccessReasonFalseDiv")
                        If provideAccessFalse IsNot Nothing Then provideAccessFalse.Visible = False

                        Dim provideAccessTrue As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("ProvideAccessReasonTrueDiv")
                        If provideAccessTrue IsNot Nothing Then provideAccessTrue.Visible = False

                        Dim passwordHidden As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordHidden")
                        If passwordHidden IsNot Nothing Then passwordHidden.Visible = False

                        ' A non-empty CheckInAt marks the record as checked out and holds its
                        ' automatic check-in time, which is shown in the tooltip built below.
                        If checkInAt <> "" Then
                            ' Do Stuff as checked-out
                            If checkOutUserID = Session("UserID") Then
                                menu.FindItemByText("Check-In Password").Visible = True
                            Else
                                If Session("NavigatedFromAdministration") = "True" Then
                                    menu.FindItemByText("Check-In Password").Visible = True
                                End If
                            End If


                            ' The grey background with white text marks the password cell of a
                            ' checked-out record.
                            item("Password").BackColor = System.Drawing.ColorTranslator.FromHtml("#737171")
                            item("Password").ForeColor = System.Drawing.Color.White


                            ' The tooltip is assembled as HTML, so the user ID and name are
                            ' HTML-encoded before being inserted into the markup.
                            Dim toolTip As RadToolTip = DirectCast(item.FindControl("CheckedOutToolTip"), RadToolTip)

                            Dim toolTipHtml As String = ""

                            toolTipHtml += "<strong>Checked Out To</strong><br>"
                            toolTipHtml += "UserID: " + System.Web.HttpUtility.HtmlEncode(checkOutUserID) + "<br>"
                            toolTipHtml += "User Name: " + System.Web.HttpUtility.HtmlEncode(checkOutUserName) + "<br>"

                            Dim checkInDateTime As String = ""

                            ' The user's own culture is preferred, falling back to the CultureInfo
                            ' Session value when it is empty. Passing False ignores the server
                            ' account's regional overrides, and the pattern joins the short date
                            ' and long time forms, for example "M/d/yyyy h:mm:ss tt" for en-US. A
                            ' CDate failure raises a cast error whose message includes "'Date' is
                            ' not valid", which the Catch block turns into a redirect.
                            If Session("UserCultureInfo").ToString() <> "" Then
                                Dim dateTimeFormatInfo As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                                checkInDateTime = String.Format(dateTimeFormatInfo, "{0:" & dateTimeFormatInfo.ShortDatePattern & " " & dateTimeFormatInfo.LongTimePattern & "}", CDate(checkInAt))
                            Else
                                Dim dateTimeFormatInfo As Globalization.DateTimeFormatInfo = New Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                                checkInDateTime = String.Format(dateTimeFormatInfo, "{0:" & dateTimeFormatInfo.ShortDatePattern & " " & dateTimeFormatInfo.LongTimePattern & "}", CDate(checkInAt))
                            End If

                            toolTipHtml += "Auto Check-In Time: " + checkInDateTime + "<br>"

                            toolTip.Text = toolTipHtml

                            Dim passwordHiddenCheckedOut As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordHidden")
                            If passwordHiddenCheckedOut IsNot Nothing Then passwordHiddenCheckedOut.Visible = False

                            ' Once a record is checked out, the checked-out indicator replaces the
                            ' requires-check-out indicator, so the latter is hidden.
                            Dim PasswordRequiresCheckOut As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordRequiresCheckOut")
                            If PasswordRequiresCheckOut IsNot Nothing Then PasswordRequiresCheckOut.Visible = False
                        Else

                            ' The record requires check-out but nobody holds it, so only the
                            ' checked-out indicator is hidden.
                            Dim PasswordCheckedOut As Control = DirectCast(e.Item, Telerik.Web.UI.GridDataItem).FindControl("PasswordCheckedOut")
                            If PasswordCheckedOut IsNot Nothing Then PasswordCheckedOut.Visible = False

                        End If
                    End If
                End If

                ' Self-destruct messages are disabled for any record that has the check-out option
                ' enabled, whether or not it is currently checked out.
                If requiresCheckOut = "True" Then
                    menu.FindItemByText("Send Self Destruct Message").Enabled = False
                    menu.FindItemByText("Send Self Destruct Message").ToolTip = "You cannot send Self Destruct Messages for passwords which have the Check Out option enabled."
                End If


                ' Disable certain menu options for users coming from the Administration area, or impersonation mode
                If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                    ' These restrictions run after the permission logic, and their tooltips are
                    ' set to empty, so any reason set earlier for the permission code is replaced
                    ' with no tooltip at all.
                    menu.FindItemByText("View & Compare History of Changes").Enabled = False
                    menu.FindItemByText("Toggle Favorite Status").Enabled = False

                    menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    menu.FindItemByText("Copy or Move to Different Password List").ToolTip = ""

                    menu.FindItemByText("Delete").Enabled = False
                    menu.FindItemByText("Delete").ToolTip = ""

                    menu.FindItemByText("Expire Password Now").Enabled = False
                    menu.FindItemByText("Expire Password Now").ToolTip = ""

                    menu.FindItemByText("Unlink Password").Enabled = False
                    menu.FindItemByText("Unlink Password").ToolTip = ""

                    menu.FindItemByText("Unlink & Delete Password").Enabled = False
                    menu.FindItemByText("Unlink & Delete Password").ToolTip = ""
                End If


                ' When documents are turned off in Session, the documents item is disabled for
                ' every row with an explaining tooltip.
                If Session("AllowDocuments") = False Then
                    menu.FindItemByText("View Documents").Enabled = False
                    menu.FindItemByText("View Documents").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                End If

                ' Compared as text here, so only the exact string "False" disables Expire Password
                ' Now for records not enabled for resets.
                If passwordResetEnabled = "False" Then
                    menu.FindItemByText("Expire Password Now").Enabled = False
                    menu.FindItemByText("Expire Password Now").ToolTip = "This feature is only used for records which are enabled for Password Resets."
                End If

                ' Runs last, so on a passive node every item that changes a record ends up
                ' disabled, including a Check-In item shown above. Tooltips set by earlier steps
                ' are left as they were.
                If Session("PassiveNode") = True Then
                    menu.FindItemByText("Check-In Password").Enabled = False
                    menu.FindItemByText("Toggle Favorite Status").Enabled = False
                    menu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    menu.FindItemByText("Unlink Password").Enabled = False
                    menu.FindItemByText("Unlink & Delete Password").Enabled = False
                    menu.FindItemByText("Delete").Enabled = False
                    menu.FindItemByText("Expire Password Now").Enabled = False
                End If

            End If

        Catch ex As Exception
            ' The message test picks out date conversion failures, such as those from the CDate
            ' call or the expiry conversion, and sends the user to the date error page. Other
            ' errors are swallowed, so the grid keeps binding the remaining rows while this row
            ' stays partly configured.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                ' Each failing row overwrites these Session keys, so after binding they hold only
                ' the last error's message and stack trace, which are also written to the debug
                ' log.
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If
        End Try
    End Sub

End Class
