' Configures each data row of the recent-passwords grid as it binds: it decides what the row's
' context menu and password cell show, using the row's data keys and the current session settings.
' The row handler reads every needed value from the grid's data keys first. It packs a subset of
' them into one "¿"-separated string that every menu item carries as its Value. It then applies
' permission rules, system-setting rules, check-out state and mode flags, in that order. Later
' rules can override earlier ones, so the order of the blocks decides the final enabled, visible
' and tooltip state of each item.
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Calendar
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Configuration
Imports System.Web.SessionState
Imports System.Web
Imports System.Web.Services
Imports System.Data.SqlClient
Imports System.Web.Script.Services
Imports System.Net.Mail
Imports System.IO
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Linq
Imports System.Collections.Generic
Imports System.Globalization
Imports Telerik.Web.UI.HtmlChart
Imports System.DirectoryServices.Protocols
Imports System.Web.Routing
Imports System.Web.Caching
Imports Telerik.Web.UI.PivotGrid.Core
Imports Ganss.XSS
Imports AngleSharp
Imports System.Drawing
Imports Telerik.Web.UI.Grid

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Runs once per bound grid item and only acts on data rows. All work sits in one Try, so a
    ''' missing menu item, missing data key or bad session value stops the rest of that row's setup,
    ''' and the catch handles it.
    ''' </summary>
    Protected Sub RecentPasswordsGrid_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles RecentPasswordsGrid.ItemDataBound
        Try
            If TypeOf e.Item Is GridDataItem Then
                ' Each row has its own copy of the menu from the item template. Every later
                ' FindItemByText call assumes the item text matches exactly; if it does not, the
                ' call returns Nothing and the following property set throws into the catch.
                Dim RecentPasswordsRadMenu As RadMenu = DirectCast(e.Item.FindControl("RecentPasswordsRadMenu"), RadMenu)

                ' This is kept as the text "True" or "False" rather than a Boolean because it is
                ' concatenated into the packed menu value.
                Dim IsActiveDirectoryAccount As String = "False"

                ' Each key named here must be listed in the grid's DataKeyNames, or the lookup
                ' throws. ToString on a database null gives an empty string, which is why later
                ' checks such as linkID = "" and CheckInAt = "" mean "no value".
                Dim passwordID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordID").ToString()
                Dim PasswordListID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordListID").ToString()
                Dim passwordList As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordList").ToString()
                Dim Title As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Title").ToString()
                Dim Permissions As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Permissions").ToString()
                Dim PasswordACLID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordACLID").ToString()
                Dim documentID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("DocumentID").ToString()
                Dim FavoritePasswordID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("FavoritePasswordID").ToString()
                Dim linkID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("LinkID").ToString()
                Dim privatePasswordList As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PrivatePasswordList").ToString()
                Dim userName As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("UserName").ToString()
                Dim Description As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString()
                Dim PasswordResetEnabled As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordResetEnabled").ToString()
                Dim ScriptID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ScriptID").ToString()
                Dim AccountType As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("AccountType").ToString()
                Dim CheckInAt As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckInAt").ToString()
                Dim RequiresCheckOut As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RequiresCheckOut").ToString()
                Dim CheckOutUserID As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserID").ToString()
                Dim CheckOutUserName As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("CheckOutUserName").ToString()
                Dim ChangeOnCheckin As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("ChangeOnCheckin").ToString()
                Dim PropagatePermissions As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PropagatePermissions").ToString()
                Dim Notes As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Notes").ToString()
                Dim HidePasswords As String = CType(e.Item, GridDataItem).OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HidePasswords").ToString()

                ' ToLower makes the account-type match case-insensitive, so "Active Directory" and
                ' "ACTIVE DIRECTORY" both set the flag.
                If AccountType.ToLower() = "active directory" Then
                    IsActiveDirectoryAccount = "True"
                End If

                ' Joins twelve fields in a fixed order: ID, title, list name, list ID, favourite
                ' ID, link ID, permission, user name, description, script ID, AD flag,
                ' change-on-checkin. Any reader that splits on "¿" relies on this order; for
                ' example field index 6 is the permission letter. If a free-text field such as
                ' Title or Description contains "¿", it adds an extra segment and shifts every
                ' later index. Example: ID 42 with title "Web" starts the string "42¿Web¿".
                Dim indent As String = passwordID & "¿" & Title & "¿" & passwordList & "¿" & PasswordListID & "¿" & FavoritePasswordID & "¿" & linkID & "¿" & Permissions & "¿" & userName & "¿" & Description & "¿" & ScriptID & "¿" & IsActiveDirectoryAccount & "¿" & ChangeOnCheckin

                ' The reset-dependencies item is turned off here with its own tooltip. The same
                ' flag is checked again further down for "Expire Password Now".
                If PasswordResetEnabled = False Then
                    RecentPasswordsRadMenu.FindItemByText("View Password Reset Dependencies").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("View Password Reset Dependencies").ToolTip = "This password record is not enabled for resets - the Password Reset option is not selected."
                End If

                ' Every action item gets the same packed string, so any menu choice carries the
                ' full row context without another lookup.
                RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").Value = indent
                RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Value = indent
                RecentPasswordsRadMenu.FindItemByText("View Documents").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Toggle Favorite Status").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Value = indent
                RecentPasswordsRadMenu.FindItemByText("View Password Reset Dependencies").Value = indent
                RecentPasswordsRadMenu.FindItemByText("View Linked Passwords").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Unlink Password").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Copy or Email Password Permalink").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Expire Password Now").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Delete").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Remote Session Launcher with these Credentials").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Send Self Destruct Message").Value = indent
                RecentPasswordsRadMenu.FindItemByText("Check-In Password").Value = indent

                ' Permission letters V, M and A each get their own defaults. Any other value skips
                ' this block and leaves the menu's declared state. Later blocks can still change
                ' items set here.
                Select Case Permissions
                    Case "V"
                        RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Unlink Password").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Expire Password Now").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("Expire Password Now").ToolTip = "You do not have the required permissions to access this feature."

                    Case "M"
                        ' Modify-level users cannot view per-password permissions. Copy/move and
                        ' Delete are enabled first and may then be disabled by the system-setting
                        ' flags below.
                        RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").ToolTip = "You do not have the required permissions to access this feature."
                        RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = True

                        Dim iModify As String() = Session("ModifyPermissions").Split(New Char() {":"c})
                        If iModify(1) = "False" Then
                            RecentPasswordsRadMenu.FindItemByText("Unlink Password").Enabled = False
                            RecentPasswordsRadMenu.FindItemByText("Unlink Password").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."
                            RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Enabled = False
                            RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow editing of records."
                        End If
                        If iModify(2) = "False" Then
                            RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = False
                            RecentPasswordsRadMenu.FindItemByText("Delete").ToolTip = "You do not have the required permissions to access this feature. The System Setting for Modify rights does not allow deleting of records."
                        End If

                    Case "A"
                        RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").Enabled = True
                        RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Enabled = True
                        RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = True

                End Select

                ' The compare-history item stays enabled only for certain setting values, and each
                ' permission letter has its own set: V needs 1, 6, 11 or 16; M needs 5, 6, 15 or
                ' 16; A needs 10, 11, 15 or 16. Example: with the setting "6", V and M rows keep
                ' the item while A rows lose it. The empty Then branch means "leave as is".
                If Permissions = "V" Then
                    If session("EnableCompareScreen").ToString = "1" Or session("EnableCompareScreen").ToString = "6" Or session("EnableCompareScreen").ToString = "11" Or session("EnableCompareScreen").ToString = "16" Then
                    Else
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End If
                End If

                If Permissions = "M" Then
                    If session("EnableCompareScreen").ToString = "5" Or session("EnableCompareScreen").ToString = "6" Or session("EnableCompareScreen").ToString = "15" Or session("EnableCompareScreen").ToString = "16" Then
                    Else
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End If
                End If

                If Permissions = "A" Then
                    If session("EnableCompareScreen").ToString = "10" Or session("EnableCompareScreen").ToString = "11" Or session("EnableCompareScreen").ToString = "15" Or session("EnableCompareScreen").ToString = "16" Then
                    Else
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Enabled = False
                        RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                    End If
                End If

                ' Admins always see password values. For other users with HidePasswords set, the
                ' row swaps the visible-password control for the hidden placeholder. The Nothing
                ' checks let the template omit either control.
                If Permissions <> "A" AndAlso HidePasswords = "True" Then

                    Dim passwordsCanBeViewed As Control = CType(e.Item.FindControl("PasswordsCanBeViewed"), Control)
                    If Not passwordsCanBeViewed Is Nothing Then
                        passwordsCanBeViewed.Visible = False
                    End If

                    Dim passwordsCanNotBeViewed As Control = CType(e.Item.FindControl("PasswordToBeHidden"), Control)
                    If Not passwordsCanNotBeViewed Is Nothing Then
                        passwordsCanNotBeViewed.Visible = True
                    End If

                End If

                ' "0" disables compare-history for every permission letter, including values the
                ' three checks above do not cover.
                If session("EnableCompareScreen").ToString = "0" Then
                    RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").ToolTip = "A System Setting, in conjuction with your permissions, has disabled this menu item for your account."
                End If

                ' This block only turns the link items on. It never hides them, so rows without a
                ' LinkID keep whatever visibility the menu starts with.
                If Not linkID = "" Then
                    RecentPasswordsRadMenu.FindItemByText("View Linked Passwords").Visible = True
                    RecentPasswordsRadMenu.FindItemByText("Unlink Password").Visible = True
                    RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Visible = True
                End If


                ' The row's private-list flag is compared as text converted to Boolean. Private
                ' lists lose the permalink and the per-password permissions items, and their
                ' tooltips explain why.
                If privatePasswordList = True Then
                    RecentPasswordsRadMenu.FindItemByText("Copy or Email Password Permalink").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Copy or Email Password Permalink").ToolTip = "You cannot use the Permalink functionality for Private Password Lists"
                    RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("View Individual Password Permissions").ToolTip = "You cannot set permissions on Private Password Lists"

                End If

                ' Check-In is hidden first for every row. It is shown again only in the
                ' checked-out branch below, so rows that are not checked out never offer it.
                RecentPasswordsRadMenu.FindItemByText("Check-In Password").Visible = False

                If TypeOf e.Item Is GridDataItem Then
                    ' Cells are read by column unique name, so "ExpiryDate" and "Password2" must
                    ' exist as column names in the grid.
                    Dim rgItem As GridDataItem = DirectCast(e.Item, GridDataItem)
                    ' An empty grid cell renders as "&nbsp;", so rows without an expiry date are
                    ' skipped. DateAdd with "m" keeps the day where it can and clamps to the
                    ' month's last day otherwise. Dates already past also turn red.
                    If rgItem("ExpiryDate").Text <> "&nbsp;" Then
                        ' The cell text is parsed with the user's culture, then compared with the
                        ' moment one month from now. Example: an expiry 20 days away turns red and
                        ' one 40 days away does not. A parse failure goes to the catch.
                        If Passwordstate.Common.ConvertDate(rgItem("ExpiryDate").Text, CType(Session("UserCultureInfo").ToString, String)) <= DateAdd("m", 1, Now) Then
                            rgItem("ExpiryDate").ForeColor = Color.Red
                        End If
                    End If

                    If Not Notes = "" Then
                        Dim TitleToolTip As RadToolTip = DirectCast(e.Item.FindControl("RadToolTip1"), RadToolTip)
                        ' The tooltip renders its Text as HTML, so the notes go through
                        ' HtmlSanitizer, which removes markup it does not allow before assignment.
                        Dim html = New Ganss.XSS.HtmlSanitizer
                        TitleToolTip.Text = html.Sanitize(Notes)
                    End If

                    ' Three row states come out of this test. Neither requiring check-out nor
                    ' being checked out takes this branch. Every other row takes the Else: either
                    ' checked out now (CheckInAt set) or requiring check-out but free.
                    If RequiresCheckOut = "False" And CheckInAt = "" Then

                        '----------------------------------------------------------------------------------------------------------
                        ' Hide Requires Check Out buttons as a password does not require it
                        '----------------------------------------------------------------------------------------------------------
                        Dim passwordCheckedOutLiteral As Control = CType(e.Item.FindControl("PasswordCheckedOut"), Control)
                        ' The row needs no check-out, so both check-out indicators are removed and
                        ' the normal password display stays.
                        If Not passwordCheckedOutLiteral Is Nothing Then
                            passwordCheckedOutLiteral.Visible = False
                        End If
                        Dim requiresCheckOutImage As Control = CType(e.Item.FindControl("PasswordRequiresCheckOut"), Control)
                        If Not requiresCheckOutImage Is Nothing Then
                            requiresCheckOutImage.Visible = False
                        End If

                        ' In the administration or impersonation view, the access-reason prompts
                        ' and the hidden-password placeholder give way to the masked admin
                        ' display.
                        If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                            Dim ProvideAccessReasonFalse As Control = CType(e.Item.FindControl("ProvideAccessReasonFalseDiv"), Control)
                            If Not ProvideAccessReasonFalse Is Nothing Then
                                ProvideAccessReasonFalse.Visible = False
                            End If
                            Dim ProvideAccessReasonTrue As Control = CType(e.Item.FindControl("ProvideAccessReasonTrueDiv"), Control)
                            If Not ProvideAccessReasonTrue Is Nothing Then
                                ProvideAccessReasonTrue.Visible = False
                            End If

                            Dim passwordHiddenLiteral As Control = CType(e.Item.FindControl("PasswordHidden"), Control)
                            If Not passwordHiddenLiteral Is Nothing Then
                                passwordHiddenLiteral.Visible = False
                            End If

                            Dim maskedPasswordAdminAreaDiv As Control = CType(e.Item.FindControl("MaskedPasswordAdminAreaDiv"), Control)
                            If Not maskedPasswordAdminAreaDiv Is Nothing Then
                                maskedPasswordAdminAreaDiv.Visible = True
                            End If
                        End If

                    Else

                        ' Any row involved in check-out drops the access-reason prompts and the
                        ' hidden-password placeholder. The check-out indicators below take their
                        ' place.
                        Dim ProvideAccessReasonFalse As Control = CType(e.Item.FindControl("ProvideAccessReasonFalseDiv"), Control)
                        If Not ProvideAccessReasonFalse Is Nothing Then
                            ProvideAccessReasonFalse.Visible = False
                        End If
                        Dim ProvideAccessReasonTrue As Control = CType(e.Item.FindControl("ProvideAccessReasonTrueDiv"), Control)
                        If Not ProvideAccessReasonTrue Is Nothing Then
                            ProvideAccessReasonTrue.Visible = False
                        End If

                        Dim passwordLiteral As Control = CType(e.Item.FindControl("PasswordHidden"), Control)
                        If Not passwordLiteral Is Nothing Then
                            passwordLiteral.Visible = False
                        End If

                        ' A non-empty CheckInAt means the password is checked out now; the value
                        ' is the time of automatic check-in.
                        If CheckInAt <> "" Then

                            If CheckOutUserID = Session("UserID") Then
                                RecentPasswordsRadMenu.FindItemByText("Check-In Password").Visible = True
                            Else
                                If Session("NavigatedFromAdministration") = "True" Then
                                    RecentPasswordsRadMenu.FindItemByText("Check-In Password").Visible = True
                                End If
                            End If

                            ' A grey background with white text marks the password cell of a
                            ' checked-out record.
                            rgItem("Password2").BackColor = System.Drawing.ColorTranslator.FromHtml("#737171")
                            rgItem("Password2").ForeColor = System.Drawing.Color.White

                            Dim CheckedOutToolTip As RadToolTip = CType(rgItem.FindControl("CheckedOutToolTip"), RadToolTip)
                            Dim ToolTipText As String = ""
                            ' The tooltip is built as markup. The heading and line breaks are
                            ' literal HTML, while the holder's ID and name are HTML-encoded so
                            ' that their contents show as text.
                            ToolTipText += "<strong>Checked Out To</strong><br>"
                            ToolTipText += "UserID: " & HttpUtility.HtmlEncode(CheckOutUserID) & "<br>"
                            ToolTipText += "User Name: " & HttpUtility.HtmlEncode(CheckOutUserName) & "<br>"
                            Dim autoCheckInTime As String = ""

                            ' The user's own culture is used if one is set; otherwise the
                            ' session's general culture is used. The format string puts the
                            ' culture's short date pattern and long time pattern side by side, for
                            ' example "{0:M/d/yyyy h:mm:ss tt}" for en-US. CDate parses CheckInAt
                            ' with the thread's current culture.
                            If Not Session("UserCultureInfo").ToString() = "" Then
                                Dim dateFormatInfo As DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                                autoCheckInTime = String.Format(dateFormatInfo, "{0:" & dateFormatInfo.ShortDatePattern & " " & dateFormatInfo.LongTimePattern & "}", CDate(CheckInAt))
                            Else
                                Dim dateFormatInfo As DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                                autoCheckInTime = String.Format(dateFormatInfo, "{0:" & dateFormatInfo.ShortDatePattern & " " & dateFormatInfo.LongTimePattern & "}", CDate(CheckInAt))
                            End If

                            ' The finished tooltip holds three lines: user ID, user name and the
                            ' auto check-in time under the heading.
                            ToolTipText += "Auto Check-In Time: " & autoCheckInTime & "<br>"
                            CheckedOutToolTip.Text = ToolTipText

                            Dim passwordHiddenLiteral As Control = CType(e.Item.FindControl("PasswordHidden"), Control)
                            If Not passwordHiddenLiteral Is Nothing Then
                                passwordHiddenLiteral.Visible = False
                            End If
                            ' While checked out, only the checked-out indicator stays; the
                            ' requires-check-out image is removed.
                            Dim requiresCheckOutImage As Control = CType(e.Item.FindControl("PasswordRequiresCheckOut"), Control)
                            If Not requiresCheckOutImage Is Nothing Then
                                requiresCheckOutImage.Visible = False
                            End If

                        Else
                            ' The record requires check-out but is free, so the checked-out
                            ' indicator is removed and the requires-check-out image remains.
                            Dim passwordCheckedOutLiteral As Control = CType(e.Item.FindControl("PasswordCheckedOut"), Control)
                            If Not passwordCheckedOutLiteral Is Nothing Then
                                passwordCheckedOutLiteral.Visible = False
                            End If
                        End If

                    End If
                End If

                ' Records that use check-out cannot send self-destruct messages. The item is
                ' greyed with a reason rather than hidden.
                If RequiresCheckOut = "True" Then
                    RecentPasswordsRadMenu.FindItemByText("Send Self Destruct Message").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Send Self Destruct Message").ToolTip = "You cannot send Self Destruct Messages for passwords which have the Check Out option enabled."
                End If

                ' These session switches hide the item outright instead of disabling it. Hiding
                ' wins over any enabled state set earlier, such as the check-out rule just above.
                If Session("ShowSelfDestructPassword") = "False" Then
                    RecentPasswordsRadMenu.FindItemByText("Send Self Destruct Message").Visible = False
                End If

                If Session("ShowRemoteSessionPassword") = "False" Then
                    RecentPasswordsRadMenu.FindItemByText("Remote Session Launcher with these Credentials").Visible = False
                End If

                ' The administration and impersonation view is read-only for these actions. This
                ' block comes after the permission rules so that it overrides their enabling. The
                ' tooltips are cleared so earlier permission explanations do not appear on items
                ' disabled for this other reason.
                If Session("NavigatedFromAdministration") = "True" Or Session("ImpersonatingUser") = "True" Then
                    RecentPasswordsRadMenu.FindItemByText("View & Compare History of Changes").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Toggle Favorite Status").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").ToolTip = ""
                    RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Delete").ToolTip = ""
                    RecentPasswordsRadMenu.FindItemByText("Expire Password Now").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Expire Password Now").ToolTip = ""
                    RecentPasswordsRadMenu.FindItemByText("Unlink Password").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Unlink Password").ToolTip = ""
                    RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").ToolTip = ""
                End If

                ' The documents item is greyed rather than hidden when documents are switched off
                ' for the session.
                If Session("AllowDocuments") = False Then
                    RecentPasswordsRadMenu.FindItemByText("View Documents").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("View Documents").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                End If

                ' "Expire Password Now" only applies to records enabled for resets. This runs
                ' after the permission and admin blocks, so the tooltip it sets replaces theirs.
                If PasswordResetEnabled = "False" Then
                    RecentPasswordsRadMenu.FindItemByText("Expire Password Now").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Expire Password Now").ToolTip = "This feature is only used for records which are enabled for Password Resets."
                End If

                ' Passive-node mode turns off every action that changes data. It is the last rule,
                ' so no earlier block can re-enable these items.
                If Session("PassiveNode") = True Then
                    RecentPasswordsRadMenu.FindItemByText("Check-In Password").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Toggle Favorite Status").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Copy or Move to Different Password List").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Unlink Password").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Unlink & Delete Password").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Delete").Enabled = False
                    RecentPasswordsRadMenu.FindItemByText("Expire Password Now").Enabled = False
                End If

            End If
        Catch ex As Exception
            ' A failed CDate conversion raises an error whose message contains "'Date' is not
            ' valid" (in the English runtime), which sends the user to the date error page. Any
            ' menu changes already made to this row stay in place.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                ' Other errors keep the row partly configured. The message and stack trace are
                ' stored in the session and also written to the debug log with the category
                ' "General Error" and level "Error".
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If

        End Try

    End Sub

End Class
