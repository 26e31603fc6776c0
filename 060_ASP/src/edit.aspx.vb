Imports System.Web
Imports System.Web.UI

Partial Public Class passwords_hosts_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs its setup only on the first request, not on postbacks. PopulateFields must run before
    ''' both list queries, because it stores the host's type and operating system in session and
    ''' QueryOperatingSystems filters on that session value.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        
        If Not Page.IsPostBack Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()

            HostName.Focus()

            PopulateFields()
            QueryHostTypes()
            QueryOperatingSystems()

            ' The stored selections are applied only after both combo boxes are filled, so that
            ' matching items exist to select.
            HostTypes.SelectedValue = Session("HostType")
            OperatingSystems.SelectedValue = Session("OperatingSystem")

            If Session("NavigatedFromAdministration") = "True" Then
                NotificationImage.Visible = True
                Notification.Text = "You have navigated here from the Administration area, and have full access.</br >" + _
                                    "</br >"
            Else
                NotificationImage.Visible = False
                Notification.Visible = False
            End If

            ' Users without host permissions can still view the record, but the save button is
            ' disabled and its client-side click handler is removed.
            If Session("UserHasHostPermissions") = False Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.ToolTip = "You do not have the require permissions to manage Host records"
                SaveButton.CssClass = "stLink_Disabled"
            End If

            ' This check runs after the permission check, so when both apply, this CSS class is
            ' the one that stays.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub


    ''' <summary>
    ''' Clears the session values that PopulateFields set, so a later edit does not start with this
    ''' host's type and operating system.
    ''' </summary>
    Protected Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        Session("HostType") = ""
        Session("OperatingSystem") = ""
        Response.Redirect("default.aspx")

    End Sub


    ''' <summary>
    ''' Loads the host named by the HostID query string into the form. If several rows come back,
    ''' the last row's values win; if none come back, the fields stay blank and the session values
    ''' are not set.
    ''' </summary>
    Sub PopulateFields()

        Dim dtHosts As DataTable = Passwordstate.Host.QueryHosts(Request.QueryString("HostID"), "", "", "", "", "", "", False)

        For Each dr As DataRow In dtHosts.Rows

            HostName.Text = dr("HostName").ToString
            Tag.Text = dr("Tag").ToString

            Session("HostType") = dr("HostType")
            Session("OperatingSystem") = dr("OperatingSystem")

            ' Items 0, 1 and 2 are SQL Server, MySQL and Oracle. SaveButton_Click reads them back
            ' in the same order. Each column's text, such as "True", is converted implicitly to
            ' the Boolean Selected flag.
            DatabaseServerType.Items(0).Selected = dr("SQLServer").ToString
            DatabaseServerType.Items(1).Selected = dr("MySQLServer").ToString
            DatabaseServerType.Items(2).Selected = dr("OracleServer").ToString

            SQLInstanceName.Text = dr("SQLInstanceName").ToString
            DatabasePortNumber.Text = dr("DatabasePortNumber").ToString
            
            RemoteConnectionType.SelectedValue = dr("RemoteConnectionType")
            RemoteConnectionPortNumber.Text = dr("RemoteConnectionPortNumber").ToString
            RemoteConnectionParameters.Text = dr("RemoteConnectionParameters").ToString

            ' Pads to two digits to match the list values, so an hour of 5 selects "05".
            HeartbeatHour.SelectedValue = dr("HeartbeatHour").ToString.PadLeft(2, "0"c)
            HeartbeatMinute.SelectedValue = dr("HeartbeatMinute").ToString.PadLeft(2, "0"c)

            If dr("RemoteConnectionType").ToString = "Telnet" Then
                TelnetAlert.Visible = True
            End If

        Next

    End Sub


    ''' <summary>
    ''' Fills the host type combo box from every host type, in table order. Inserting at a rising
    ''' index i gives the same result as appending.
    ''' </summary>
    Sub QueryHostTypes()

        Dim ListValue As String = ""
        Dim i As Integer = 0
        Dim dtHostType As DataTable = New DataTable
        Dim SQL As String = ""

        Dim HostItems As Telerik.Web.UI.RadComboBoxItem

        dtHostType = Passwordstate.HostType.QueryHostTypes(New String() {""})

        If dtHostType.Rows.Count = 0 Then
            ' Records the page path and method name in session for the error page. Passing False
            ' to Redirect lets this request keep running.
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dtHostType.Rows
                HostItems = New Telerik.Web.UI.RadComboBoxItem()
                HostItems.Text = dr("HostType").ToString
                HostItems.Value = dr("HostType").ToString
                HostTypes.Items.Insert(i, HostItems)
                i = i + 1
            Next
        End If

        dtHostType.Dispose()

    End Sub


    ''' <summary>
    ''' Adds only the operating systems whose HostType matches either the combo box's current
    ''' selection or the session's stored host type. Any other row is skipped.
    ''' </summary>
    Sub QueryOperatingSystems()

        Dim ListValue As String = ""
        Dim i As Integer = 0
        Dim dtOperatingSystems As DataTable = New DataTable
        Dim SQL As String = ""

        Dim OperatingSystemItems As Telerik.Web.UI.RadComboBoxItem

        dtOperatingSystems = Passwordstate.OperatingSystem.QueryOperatingSystems("", "")

        If dtOperatingSystems.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dtOperatingSystems.Rows

                OperatingSystemItems = New Telerik.Web.UI.RadComboBoxItem()
                OperatingSystemItems.Text = dr("OperatingSystem").ToString
                OperatingSystemItems.Value = dr("OperatingSystem").ToString

                ' VB's Or is not short-circuiting, so both comparisons are evaluated for every
                ' row.
                If HostTypes.SelectedValue = dr("HostType").ToString Or dr("HostType").ToString = Session("HostType") Then
                    OperatingSystems.Items.Insert(i, OperatingSystemItems)
                    i = i + 1
                End If

            Next
        End If

        dtOperatingSystems.Dispose()

    End Sub


    ''' <summary>
    ''' Rejects Oracle entries that lack a service name or port by showing a client alert, and
    ''' returns before anything is saved.
    ''' </summary>
    Protected Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If DatabaseServerType.SelectedValue = "Oracle" And (SQLInstanceName.Text = "" Or DatabasePortNumber.Text = "") Then
            Dim sScript As String
            sScript = "alert('You must specify a Service Name and Port Number for Oracle database servers.');"
            ScriptManager.RegisterStartupScript(Me, Me.GetType, "OpenWindow", sScript.ToString, True)
            Exit Sub
        End If

        Dim DatabaseType As String = ""
        ' Joins the three Selected flags in SQL, MySQL, Oracle order; SQL Server plus Oracle gives
        ' "True:False:True".
        DatabaseType = DatabaseServerType.Items(0).Selected & ":" & DatabaseServerType.Items(1).Selected & ":" & DatabaseServerType.Items(2).Selected

        Passwordstate.Host.UpdateHost(Request.QueryString("HostID"), HostName.Text, HostTypes.SelectedValue, OperatingSystems.SelectedValue, _
                                      DatabaseType, SQLInstanceName.Text, DatabasePortNumber.Text, _
                                      RemoteConnectionType.SelectedValue, RemoteConnectionPortNumber.Text, RemoteConnectionParameters.Text, Tag.Text, _
                                      HeartbeatHour.SelectedValue, HeartbeatMinute.SelectedValue)

        ' Clears the session values after saving, as Cancel does, so they do not carry over to the
        ' next edit.
        Session("HostType") = ""
        Session("OperatingSystem") = ""
        Response.Redirect("default.aspx")

    End Sub

    ''' <summary>
    ''' Fills in a default port for each known protocol and shows the Telnet alert only for Telnet.
    ''' Any other value leaves the port and the alert as they were.
    ''' </summary>
    Protected Sub RemoteConnectionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RemoteConnectionType.SelectedIndexChanged

        If RemoteConnectionType.SelectedValue = "RDP" Then
            RemoteConnectionPortNumber.Text = "3389"
            TelnetAlert.Visible = False
        End If

        If RemoteConnectionType.SelectedValue = "SSH" Then
            RemoteConnectionPortNumber.Text = "22"
            TelnetAlert.Visible = False
        End If

        If RemoteConnectionType.SelectedValue = "Telnet" Then
            RemoteConnectionPortNumber.Text = "23"
            TelnetAlert.Visible = True
        End If

        If RemoteConnectionType.SelectedValue = "VNC" Then
            RemoteConnectionPortNumber.Text = "5901"
            TelnetAlert.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Clearing the session host type first means the filter matches only the new selection.
    ''' Clearing the items stops the rebuild from adding duplicates to the list.
    ''' </summary>
    Protected Sub HostTypes_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles HostTypes.SelectedIndexChanged

        Session("HostType") = ""

        OperatingSystems.Items.Clear()
        QueryOperatingSystems()

    End Sub


End Class
