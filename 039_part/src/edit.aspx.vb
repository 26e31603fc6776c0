Imports System.Web.Configuration
Imports System.Web.Security
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Data
Imports Telerik.Web.UI


Partial Class reports_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Everything in this handler runs only on the first request for the page. Postbacks skip it,
    ''' so the enabled states, tab states and values it sets must carry over in the controls between
    ''' requests. The event handlers below change only what the user alters.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            ' The session check runs before any control is touched, and it is given the page's own
            ' path. The styling returned by the common helper is then written into the head
            ' literal on a new line.
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = System.Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()

            '*** If we are currently on the passive node of a hWA Cluster, then don't allow records to be updated ***
            If Session("PassiveNode") = True Then
                ' On a passive cluster node the save button is switched off in three ways: the
                ' server-side Enabled flag, the removal of its client-side click script, and a
                ' disabled-looking CSS class. The form still shows the report but offers no
                ' working save.
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

            ' The auditing role alone governs the custom auditing report. It is tested outside the
            ' reporting-role branch, so that item is disabled even when the reporting role is
            ' held. Each text used in these lookups must match an item in the markup exactly,
            ' because FindByText returns Nothing for an unknown text and setting Enabled would
            ' then fail. WarningDiv is shown whenever any item gets disabled.
            If Session("Role_Auditing") = False Then
                SecurityAdminsReports.Items.FindByText("Custom Auditing Report").Enabled = False
                WarningDiv.Visible = True
            End If

            ' Without the reporting role, the eleven reports named below are all disabled and the
            ' finer role checks in the Else branch are skipped.
            If Session("Role_Reporting") = False Then
                SecurityAdminsReports.Items.FindByText("Audit Records - General").Enabled = False
                SecurityAdminsReports.Items.FindByText("Audit Records - Passwords").Enabled = False
                SecurityAdminsReports.Items.FindByText("Password List Permissions").Enabled = False
                SecurityAdminsReports.Items.FindByText("Password Last Updated Report").Enabled = False
                SecurityAdminsReports.Items.FindByText("Password Reuse Report").Enabled = False
                SecurityAdminsReports.Items.FindByText("Aged Password Report").Enabled = False
                SecurityAdminsReports.Items.FindByText("Enumerated Password Permissions").Enabled = False
                SecurityAdminsReports.Items.FindByText("Password Strength Compliance Report").Enabled = False
                SecurityAdminsReports.Items.FindByText("Security Administrators").Enabled = False
                SecurityAdminsReports.Items.FindByText("Security Group Membership").Enabled = False
                SecurityAdminsReports.Items.FindByText("User Accounts").Enabled = False
                WarningDiv.Visible = True

            Else
                ' With the reporting role present, each finer role switches off only its own
                ' reports. Auditing covers the two audit-record reports, password lists covers six
                ' password reports, and security groups and user accounts cover one each. For
                ' example, a user who holds every role except security groups gets only "Security
                ' Group Membership" disabled in this branch.
                If Session("Role_Auditing") = False Then
                    SecurityAdminsReports.Items.FindByText("Audit Records - General").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Audit Records - Passwords").Enabled = False
                    WarningDiv.Visible = True
                End If

                If Session("Role_PasswordLists") = False Then
                    SecurityAdminsReports.Items.FindByText("Password List Permissions").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Password Last Updated Report").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Password Reuse Report").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Aged Password Report").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Enumerated Password Permissions").Enabled = False
                    SecurityAdminsReports.Items.FindByText("Password Strength Compliance Report").Enabled = False
                    WarningDiv.Visible = True
                End If

                If Session("Role_SecurityGroups") = False Then
                    SecurityAdminsReports.Items.FindByText("Security Group Membership").Enabled = False
                    WarningDiv.Visible = True
                End If

                If Session("Role_UserAccounts") = False Then
                    SecurityAdminsReports.Items.FindByText("User Accounts").Enabled = False
                    WarningDiv.Visible = True
                End If

            End If

            ' Both settings tabs start disabled. PopulateFields, called next, re-enables the tab
            ' that matches the stored report type, so these two lines must run before it.
            RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = False
            RadTabStrip1.FindTabByText("Auditing Settings").Enabled = False

            PopulateFields()

            '*** Default focus on the screen ***
            ReportName.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Loads the scheduled report named by the ReportID query-string value and copies each stored
    ''' column into its control. The query helper takes an array of parameter values, hence the
    ''' single-element array. If several rows come back, each one overwrites the controls and the
    ''' last wins. If none come back, every control keeps its markup default.
    ''' </summary>
    Sub PopulateFields()
        Dim Value(0) As String
        Value(0) = Request.QueryString("ReportID")

        Dim dt As DataTable = Passwordstate.Report.QueryScheduledReports(Value)

        For Each dr As DataRow In dt.Rows

            ReportName.Text = dr("ReportName").ToString()
            ReportDescription.Text = dr("Description").ToString()
            CCEmailAddresses.Text = dr("CCEmailAddresses").ToString()

            ' An empty stored file name is how a report saved with EmailReportAs "0" is
            ' recognised. For such a report, the file name and append-date controls are disabled
            ' and unchecked, matching what EmailReportAs_SelectedIndexChanged does for "0". Any
            ' non-empty name selects "1" and restores the stored AppendDate flag.
            If dr("FileName").ToString() = "" Then
                FileName.Enabled = False
                AppendDate.Checked = False
                AppendDate.Enabled = False
                EmailReportAs.SelectedValue = "0"
            Else
                FileName.Text = dr("FileName").ToString()
                AppendDate.Checked = dr("AppendDate")
                FileName.Enabled = True
                AppendDate.Enabled = True
                EmailReportAs.SelectedValue = "1"
            End If

            DoNotSendEmailNoResults.Checked = dr("DoNotSendEmailNoResults")

            ' Report types 0, 1 and 13 belong to the general users list, and every other type
            ' belongs to the security administrators list. Each of the two selection routines
            ' clears the other list, so afterwards only one list holds a selection, which
            ' SaveButton_Click relies on.
            If dr("ReportType").ToString() = "0" Or dr("ReportType").ToString() = "1" Or dr("ReportType").ToString() = "13" Then
                GeneralUsersReports.SelectedValue = dr("ReportType").ToString()
                GeneralUsersReportsSelected()
            Else
                SecurityAdminsReports.SelectedValue = dr("ReportType").ToString()
                SecurityAdminsReportsSelected()
            End If

            If dr("ReportType").ToString() = "0" Then RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = True

            Interval.SelectedValue = dr("Interval").ToString()

            ' Single-digit hour and minute values are padded to two characters before being
            ' selected. For example, a stored hour of 7 is selected as "07", while 15 stays "15".
            ' The same padding is applied to the minute and to both repeat fields below.
            If dr("ReportHour").ToString().Length = 1 Then
                ReportHour.SelectedValue = "0" + dr("ReportHour").ToString()
            Else
                ReportHour.SelectedValue = dr("ReportHour").ToString()
            End If

            If dr("ReportMinute").ToString().Length = 1 Then
                ReportMinute.SelectedValue = "0" + dr("ReportMinute").ToString()
            Else
                ReportMinute.SelectedValue = dr("ReportMinute").ToString()
            End If

            RepeatReport.Checked = dr("RepeatReport")

            If dr("RepeatReportHour").ToString().Length = 1 Then
                RepeatReportHour.SelectedValue = "0" + dr("RepeatReportHour").ToString()
            Else
                RepeatReportHour.SelectedValue = dr("RepeatReportHour").ToString()
            End If

            If dr("RepeatReportMinute").ToString().Length = 1 Then
                RepeatReportMinute.SelectedValue = "0" + dr("RepeatReportMinute").ToString()
            Else
                RepeatReportMinute.SelectedValue = dr("RepeatReportMinute").ToString()
            End If

            ' Day of week and day of month are restored whatever the interval;
            ' ShowIntervalSettings then decides which of them is visible.
            DayOfWeek.SelectedValue = dr("DayOfWeek").ToString()
            DayOfMonth.SelectedValue = dr("DayOfMonth").ToString()

            ' This call must follow the Interval assignment above, because it reads
            ' Interval.SelectedValue to choose which of the four schedule panels to show.
            ShowIntervalSettings()

            ExpiringPasswordsPeriod.Text = dr("ExpiringPasswordsPeriod").ToString()
            QueryExpiredPasswords.Checked = dr("QueryExpiredPasswords")

            ' For types 1 and 2, the selection routine rebuilds the password-list combo box, which
            ' clears its items and selects "All Password Lists". Running it here keeps that
            ' rebuild ahead of the stored list ID being applied below, so the saved choice is not
            ' reset afterwards.
            If dr("ReportType").ToString() = "1" Then
                GeneralUsersReportsSelected()
            End If

            If dr("ReportType").ToString() = "2" Then
                SecurityAdminsReportsSelected()
            End If

            ' The auditing settings are restored for every report type, even when the auditing tab
            ' stays disabled. For types other than 1 and 2, no rebuild has happened in this
            ' method, so the stored list ID is looked up among whatever items the combo box
            ' already has.
            Platform.SelectedValue = dr("AuditingPlatform").ToString()
            Instance.SelectedValue = dr("AuditingHAInstance").ToString()
            AuditingQueryLastDays.Text = dr("AuditingQueryLastDays").ToString()
            PasswordListComboBox.SelectedValue = dr("AuditingPasswordListID").ToString()
            AuditingQueryLastHours.Text = dr("AuditingQueryLastHours").ToString()
            AuditingQueryLastMins.Text = dr("AuditingQueryLastMins").ToString()

            ' The stored activity string is either "All Activities" or a comma-joined list that
            ' SaveButton_Click builds from the checked items' texts. Each part is selected by
            ' value and its item checked, so the round trip depends on each item's value equalling
            ' its text. For example, "Email Sent,Login Attempt Failed" splits into two parts and
            ' checks both items.
            If dr("AuditingActivity").ToString() <> "All Activities" Then
                Dim Activities As String() = dr("AuditingActivity").Split(New Char() {","c})
                Dim i As Integer = 0

                ' Both branches check every listed activity; the single-part branch does the same
                ' work without the loop.
                If Activities.Count = 1 Then
                    ActivityTypeComboBox.SelectedValue = Activities(0)
                    ActivityTypeComboBox.SelectedItem.Checked = True
                Else
                    For i = 0 To Activities.Count - 1
                        ActivityTypeComboBox.SelectedValue = Activities(i)
                        ActivityTypeComboBox.SelectedItem.Checked = True
                    Next
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Leaves for the report list without saving; nothing edited on this page is written back.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        Response.Redirect("default.aspx")
    End Sub

    ''' <summary>
    ''' Both list handlers delegate to the same routines PopulateFields calls. Tabs, help text and
    ''' the clearing of the other list therefore behave the same whether a type is loaded or picked
    ''' by the user.
    ''' </summary>
    Protected Sub GeneralUsersReports_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralUsersReports.SelectedIndexChanged
        GeneralUsersReportsSelected()
    End Sub

    Protected Sub SecurityAdminsReports_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SecurityAdminsReports.SelectedIndexChanged
        SecurityAdminsReportsSelected()
    End Sub

    ''' <summary>
    ''' Reacts to a security-administrator report type. It clears the general users list so only one
    ''' type is selected, sets which settings tab is usable, and writes the matching help text. Only
    ''' value "2", the custom auditing report, enables the auditing tab, and it also widens the
    ''' activity and password-list choices to the administrator set.
    ''' </summary>
    Sub SecurityAdminsReportsSelected()
        Dim HelpText As String = ""
        Dim SelectedValue As String = SecurityAdminsReports.SelectedValue

        GeneralUsersReports.ClearSelection()

        If SelectedValue = "2" Then
            RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = False
            RadTabStrip1.FindTabByText("Auditing Settings").Enabled = True
            ShowSecurityAdminAuditActivities()
        Else
            RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = False
            RadTabStrip1.FindTabByText("Auditing Settings").Enabled = False
        End If

        ' Values with no case here, including an empty selection, leave HelpText empty. The help
        ' area is then cleared rather than keeping the previous report's text.
        Select Case SelectedValue
            Case "2"
                HelpText = "'Custom Auditing Report' Allows you to specify a custom filter for reporting on audit activities.<br /><br />"
                HelpText += "Click on the '<strong>Auditing Settings</strong>' tab to specify the filter for auditing data.<br /><br />"

            Case "3"
                HelpText = "'Auditing Records - General' produces a sorted list of all general audit records, not specific to Passwords or Password Lists. Please note this could be a large CSV file, depending on how many audit records there are.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "4"
                HelpText = "'Auditing Records - Passwords' produces a sorted list of all audit records specific to Passwords and Password Lists. Please note this could be a large CSV file, depending on how many audit records there are.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "5"
                HelpText = "'Password List Permissions' produces a sorted list of permissions for all Password Lists, and any permissions applied to individual passwords.<br /><br />"
                HelpText += "If 'Title' is specified, then the permissions relate to an individual password.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "6"
                HelpText = "'Password Reuse Report' exports a list of records where the same password have been used more than once.<br /><br />"
                HelpText += "As reusing passwords is not best practice, this report lets you identify any records which should have their passwords updated.<br /><br />"
                HelpText += "<strong>Note: 1 </strong>Please be aware of the Linked Password column, as any linked passwords will show as duplicated password values.<br /><br />"
                HelpText += "<strong>Note: 2 </strong>The Duplication IDs column shows which records have the duplicated passwords - the same ID value here means any records with this ID are using the same password value.<br /><br />"
                HelpText += "<strong>Note: 3 </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "7"
                HelpText = "'Aged Password Report' exports a list of each individual password record, showing the last time any activity occurred for each record (excludes Private Password Lists).<br /><br />"
                HelpText += "This can be useful in determining which passwords haven't been used in a while, and can possibly be deleted.<br /><br />"

            Case "8"
                HelpText = "'Enumerated Password Permissions' produces a sorted list of permissions for every individual password recorded in Passwordstate (excluding Private Password Lists).<br /><br />"
                HelpText += "It will show permissions based on users, and will enumerate any Security Groups into User Account details.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "9"
                HelpText = "'Password Strength Compliance Report' produces a sorted list of all Password Lists, the strength of each password, and whether or not the Password Strength is compliant or not.<br /><br />"
                HelpText += "<strong>Note: </strong> the actual passwords are not visible with this report.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "10"
                HelpText = "'Security Group Membership' produces a sorted list of Security Groups within Passwordstate, and their User Accounts membership.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "11"
                HelpText = "'User Accounts' produces a sorted list of User Accounts within Passwordstate.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "12"
                HelpText = "'Security Administrators' produces a list of all Security Administrators in Passwordstate, what their roles are, and if access is provided via their User Account or Security Group.<br /><br />"
                HelpText += "<strong>Note: </strong> This is the report which is available on the screen Administration -> Reporting.<br /><br />"

            Case "14"
                HelpText = "'Password Last Updated Report' exports a list of records which shows the date when the value of the password field was last updated (excludes Private Password Lists).<br /><br />"
                HelpText += "<strong>Note: </strong>If the LastUpdated field is blank in this report, that means the password has never been updated since it was first added into Passwordstate.<br /><br />"
                HelpText += "<strong>Note: </strong>The value of the passwords are not visible in this report.<br /><br />"

        End Select

        ReportDescriptionHelp.InnerHtml = HelpText

    End Sub

    ''' <summary>
    ''' Counterpart for the general users list. Value "0" enables only the expiring-passwords tab.
    ''' Value "1" enables only the auditing tab and narrows the activities and password lists to
    ''' those a general user may report on. Any other value, such as "13", changes neither tab and
    ''' clears the help text.
    ''' </summary>
    Sub GeneralUsersReportsSelected()
        Dim HelpText As String = ""
        Dim SelectedValue As String = GeneralUsersReports.SelectedValue

        SecurityAdminsReports.ClearSelection()

        Select Case SelectedValue
            Case "0"
                RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = True
                RadTabStrip1.FindTabByText("Auditing Settings").Enabled = False
                HelpText = "'Expiring Passwords' produces a report of password records which have either already expired, or are about to expire within the next number of days you specify.<br /><br />"
                HelpText += "Click on the '<strong>Expiring Passwords Settings</strong>' tab to specify settings for this report.<br /><br />"

            Case "1"
                RadTabStrip1.FindTabByText("Expiring Passwords Settings").Enabled = False
                RadTabStrip1.FindTabByText("Auditing Settings").Enabled = True
                HideSecurityAdminAuditActivities()
                HelpText = "'Custom Auditing Report' Allows you to specify a custom filter for reporting on audit activities.<br /><br />"
                HelpText += "Click on the '<strong>Auditing Settings</strong>' tab to specify the filter for auditing data.<br /><br />"

        End Select

        ReportDescriptionHelp.InnerHtml = HelpText

    End Sub

    ''' <summary>
    ''' Hides the administrator-only audit activities by giving each item the "HideClass" CSS class.
    ''' The items stay in the combo box and keep any checked state; only their class changes.
    ''' ShowSecurityAdminAuditActivities reverses this item by item, so both routines must list the
    ''' same texts. Each text must exist in the combo box, since the lookup result is used without a
    ''' check.
    ''' </summary>
    Sub HideSecurityAdminAuditActivities()

        ActivityTypeComboBox.FindItemByText("All Passwords Exported").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Audit Records Purged").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Email Sent").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Email Template Enabled").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Email Template Disabled").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Email Template Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Emergency Access Event").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Encryption Key Rotation").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Encryption Keys Exported").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Failed API Call").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Login Attempt Failed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Login Attempt Succeeded").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Permissions Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Permissions Removed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Permissions Removed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Permissions Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Viewed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Permissions Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Permissions Removed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Remote Session Connection").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Reporting").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Removed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Role Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Group Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Group Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Security Group Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Self Destruct Message Read").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Self Destruct Message Sent").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Access Granted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Access Removed").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Access Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("Template Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Added").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Added to Security Group").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Disabled").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Enabled").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Updated").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Account Deleted").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Accounts Exported").CssClass = "HideClass"
        ActivityTypeComboBox.FindItemByText("User Removed From Security Group").CssClass = "HideClass"

        '*** Now do the Password Lists Combo Box as well ***
        PasswordListComboBox.Items.Clear()

        ' The access query is given one empty parameter value. The rows it returns include
        ' folders, which the Folder test below skips.
        Dim Value(0) As String
        Value(0) = ""
        Dim dt As DataTable = Passwordstate.PasswordList.QueryPasswordListAccess(Value)
        Dim rowIndex As Integer = 0

        For Each dr As DataRow In dt.Rows

            If dr("Folder").ToString() = "False" Then

                Dim FullAccessToAtLeastOnePermission As Boolean = False
                ' The session value is a colon-separated set of at least five True/False flags.
                ' The first four pair with the permission codes A, M, V and G, and the fifth
                ' admits administrators whatever their permission on the row. For example,
                ' "False:True:False:False:False" lists a row only when its permission is "M". With
                ' the fifth flag True, an administrator sees every non-folder list returned.
                Dim ShowRecentActivityGridTo As String() = Session("ShowRecentActivityGridTo").Split(New Char() {":"c})

                If ShowRecentActivityGridTo(0) = True And dr("Permissions") = "A" Then FullAccessToAtLeastOnePermission = True
                If ShowRecentActivityGridTo(1) = True And dr("Permissions") = "M" Then FullAccessToAtLeastOnePermission = True
                If ShowRecentActivityGridTo(2) = True And dr("Permissions") = "V" Then FullAccessToAtLeastOnePermission = True
                If ShowRecentActivityGridTo(3) = True And dr("Permissions") = "G" Then FullAccessToAtLeastOnePermission = True
                If ShowRecentActivityGridTo(4) = True And Session("UserIsAdministrator") = True Then FullAccessToAtLeastOnePermission = True

                If FullAccessToAtLeastOnePermission = True Then

                    Dim combobx As New RadComboBoxItem

                    ' Builds the display path without doubling the separator. For example,
                    ' TreePath "\" with list "Web" gives "\Web", while TreePath "\Infra" gives
                    ' "\Infra\Web".
                    If dr("TreePath").ToString() = "\" Then
                        combobx.Text = dr("TreePath").ToString() & dr("PasswordList")
                    Else
                        combobx.Text = dr("TreePath").ToString() & "\" & dr("PasswordList")
                    End If

                    combobx.Value = dr("PasswordListID")
                    ' The tooltip puts the description first, then a carriage return, then the
                    ' tree path in brackets.
                    combobx.ToolTip = dr("Description") & vbCr & "(Tree Path = " & dr("TreePath").ToString() & ")"

                    ' Rows without an image file name fall back to the key bullet icon; all others
                    ' point into the lookup-images folder.
                    If dr("ImageFileName").ToString() = "" Then
                        combobx.ImageUrl = "~/images/bullet_key.png"
                    Else
                        combobx.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString()
                    End If

                    ' Inserting at the running index appends the items in query order, and the
                    ' ascending sort below then replaces that order.
                    PasswordListComboBox.Items.Insert(rowIndex, combobx)
                    rowIndex = rowIndex + 1
                End If

            End If

        Next

        ' After the sort, "All Password Lists" is inserted at index 0 so it stays first whatever
        ' the sort does, and it is selected. Its empty value is what SaveButton_Click passes on
        ' when no specific list is chosen.
        PasswordListComboBox.DataBind()
        PasswordListComboBox.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        PasswordListComboBox.SortItems()

        Dim combo As New RadComboBoxItem
        combo.Text = "All Password Lists"
        combo.Value = ""
        combo.Selected = True
        PasswordListComboBox.Items.Insert(0, combo)

    End Sub

    ''' <summary>
    ''' Reverses HideSecurityAdminAuditActivities by switching every listed item to "ShowClass". It
    ''' then rebuilds the password-list combo box from the administrator query for shared lists,
    ''' without any per-user permission filter, so every non-folder row returned is offered.
    ''' </summary>
    Sub ShowSecurityAdminAuditActivities()

        ActivityTypeComboBox.FindItemByText("All Passwords Exported").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Audit Records Purged").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Email Sent").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Email Template Enabled").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Email Template Disabled").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Email Template Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Emergency Access Event").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Encryption Key Rotation").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Encryption Keys Exported").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Failed API Call").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Login Attempt Failed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Login Attempt Succeeded").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Permissions Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Reset Script Permissions Removed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Permissions Removed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Password Validation Script Permissions Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Viewed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Permissions Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Privileged Account Credentials Permissions Removed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Remote Session Connection").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Reporting").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Removed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Administrator Role Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Group Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Group Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Security Group Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Self Destruct Message Read").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Self Destruct Message Sent").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Access Granted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Access Removed").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Access Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("Template Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Added").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Added to Security Group").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Disabled").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Enabled").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Updated").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Account Deleted").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Accounts Exported").CssClass = "ShowClass"
        ActivityTypeComboBox.FindItemByText("User Removed From Security Group").CssClass = "ShowClass"

        '*** Now do the Password Lists Combo Box as well ***
        PasswordListComboBox.Items.Clear()

        ' The items are built the same way as in the hide routine (path text, tooltip, icon, sort,
        ' then "All Password Lists" on top), but no session permission flags are consulted.
        Dim dt As DataTable = Passwordstate.PasswordList.QueryPasswordLists_Admin("Shared")
        Dim rowIndex As Integer = 0

        For Each dr As DataRow In dt.Rows

            If dr("Folder").ToString() = "False" Then

                Dim combobx As New RadComboBoxItem

                If dr("TreePath").ToString() = "\" Then
                    combobx.Text = dr("TreePath").ToString() & dr("PasswordList")
                Else
                    combobx.Text = dr("TreePath").ToString() & "\" & dr("PasswordList")
                End If

                combobx.Value = dr("PasswordListID")
                combobx.ToolTip = dr("Description") & vbCr & "(Tree Path = " & dr("TreePath").ToString() & ")"

                If dr("ImageFileName").ToString() = "" Then
                    combobx.ImageUrl = "/images/bullet_key.png"
                Else
                    combobx.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString()
                End If

                PasswordListComboBox.Items.Insert(rowIndex, combobx)
                rowIndex = rowIndex + 1
            End If

        Next

        PasswordListComboBox.DataBind()
        PasswordListComboBox.Sort = Telerik.Web.UI.RadComboBoxSort.Ascending
        PasswordListComboBox.SortItems()

        Dim combo As New RadComboBoxItem
        combo.Text = "All Password Lists"
        combo.Value = ""
        combo.Selected = True
        PasswordListComboBox.Items.Insert(0, combo)

    End Sub

    ''' <summary>
    ''' Copies the report name into the file name and moves focus on to the description, the same
    ''' steps ReportName_TextChanged takes when file output is selected.
    ''' </summary>
    Sub UpdateFileName()

        FileName.Text = ReportName.Text
        ReportDescription.Focus()

    End Sub

    Protected Sub Interval_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Interval.SelectedIndexChanged
        ShowIntervalSettings()
    End Sub

    ''' <summary>
    ''' Shows exactly one of the four schedule panels: "O" one-time, "D" daily, "W" weekly, and any
    ''' other value, including an empty one, monthly.
    ''' </summary>
    Sub ShowIntervalSettings()

        If Interval.SelectedValue = "O" Then
            DailyDiv.Visible = False
            OneTimeDiv.Visible = True
            WeeklyDiv.Visible = False
            MonthlyDiv.Visible = False

        ElseIf Interval.SelectedValue = "D" Then
            DailyDiv.Visible = True
            OneTimeDiv.Visible = False
            WeeklyDiv.Visible = False
            MonthlyDiv.Visible = False

        ElseIf Interval.SelectedValue = "W" Then
            DailyDiv.Visible = False
            OneTimeDiv.Visible = False
            WeeklyDiv.Visible = True
            MonthlyDiv.Visible = False

        Else
            DailyDiv.Visible = False
            OneTimeDiv.Visible = False
            WeeklyDiv.Visible = False
            MonthlyDiv.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Validates and saves the edited report. The general users list is tested first, and because
    ''' each list's selection routine clears the other, at most one list holds a value. For example,
    ''' an empty general list with the administrator list at "7" gives ReportType 7. With neither
    ''' list selected, or with file output chosen but no file name, an alert is shown and nothing is
    ''' saved.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click

        Dim ReportType As Integer = 0
        Dim BlnReportTypeTypeSelected As Boolean = False

        If GeneralUsersReports.SelectedValue = "0" Or GeneralUsersReports.SelectedValue = "1" Or GeneralUsersReports.SelectedValue = "13" Then
            ' The selected string value is converted implicitly into the Integer ReportType.
            ReportType = GeneralUsersReports.SelectedValue
            BlnReportTypeTypeSelected = True
        Else

            If SecurityAdminsReports.SelectedValue <> "" Then
                ReportType = SecurityAdminsReports.SelectedValue
                BlnReportTypeTypeSelected = True
            End If

        End If

        If BlnReportTypeTypeSelected = False Then
            RadAjaxManager1.Alert("You must first select a Report Type, and specify appropriate settings for the report.")

        Else
            ' File output requires a name. Email-only reports ("0") save an empty file name, which
            ' is how PopulateFields recognises them on reload.
            If EmailReportAs.SelectedValue = "1" And FileName.Text = "" Then
                RadAjaxManager1.Alert("File Name is a required field.")

            Else

                ' Joins the checked activity texts with commas and no trailing comma, using the
                ' 1-based counter to spot the last item. For example, three checked items A, B and
                ' C give "A,B,C", and no checked items give an empty string. Activity texts must
                ' not contain commas, since PopulateFields splits the saved value on them.
                Dim Activities As New System.Text.StringBuilder()
                Dim Items As IList(Of RadComboBoxItem) = ActivityTypeComboBox.CheckedItems
                Dim ctr As Integer = 1

                If Items.Count <> 0 Then
                    For Each item As RadComboBoxItem In Items
                        If ctr <> Items.Count Then
                            Activities.Append(item.Text + ",")
                        Else
                            Activities.Append(item.Text)
                        End If
                        ctr = ctr + 1
                    Next
                End If

                ' The report ID comes from the same query-string value PopulateFields read, and
                ' the session's UserID is passed along with the edited fields. The argument order
                ' must match the UpdateReport signature exactly, because everything is passed
                ' positionally.
                Passwordstate.Report.UpdateReport(Request.QueryString("ReportID"), ReportName.Text, ReportDescription.Text, ReportType, FileName.Text, AppendDate.Checked, ExpiringPasswordsPeriod.Text, PasswordListComboBox.SelectedValue, Activities.ToString(), AuditingQueryLastDays.Text, Platform.SelectedValue, ReportHour.Text, ReportMinute.Text, Interval.SelectedValue, DayOfWeek.SelectedValue, DayOfMonth.SelectedValue, Session("UserID"), Instance.SelectedValue, DoNotSendEmailNoResults.Checked, CCEmailAddresses.Text, QueryExpiredPasswords.Checked, RepeatReport.Checked, RepeatReportHour.SelectedValue, RepeatReportMinute.SelectedValue, AuditingQueryLastHours.Text, AuditingQueryLastMins.Text)

                ' The redirect ends the request, so nothing after the save runs on this page.
                Response.Redirect("default.aspx")

            End If
        End If

    End Sub

    ''' <summary>
    ''' Choice "0" clears and disables the file name and append-date options, the same state
    ''' PopulateFields sets for a report stored with no file name. Choice "1" seeds the file name
    ''' from the report name and checks AppendDate by default, whereas a loaded report keeps its
    ''' stored AppendDate.
    ''' </summary>
    Protected Sub EmailReportAs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EmailReportAs.SelectedIndexChanged

        If EmailReportAs.SelectedValue = "0" Then
            FileName.Text = ""
            FileName.Enabled = False
            AppendDate.Checked = False
            AppendDate.Enabled = False
        Else
            FileName.Text = ReportName.Text
            FileName.Enabled = True
            AppendDate.Checked = True
            AppendDate.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' While file output is selected, each change to the report name overwrites the file name,
    ''' replacing any hand edit made earlier. In both branches focus moves on to the description
    ''' field.
    ''' </summary>
    Protected Sub ReportName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ReportName.TextChanged

        If EmailReportAs.SelectedValue = "1" Then
            FileName.Text = ReportName.Text
            ReportDescription.Focus()
        Else
            ReportDescription.Focus()
        End If

    End Sub

End Class
