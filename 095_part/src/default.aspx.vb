Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web
Imports Passwordstate

Partial Class passwords_hosts_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Control fields that the markup declares; the Handles clauses below attach to them through
    ''' WithEvents. The search controls (HostName, HostTypes, OperatingSystems, AdditionalFilters,
    ''' ShowAllHosts) are both read into and restored from the Session("HostFilter") string.
    ''' </summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents HostName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HostTypes As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents OperatingSystems As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents AdditionalFilters As Global.System.Web.UI.WebControls.CheckBoxList
    Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ShowAllHosts As Global.System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid
    Protected WithEvents AddButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ImportButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents ExportButton As Global.System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Acts on the grid's selected rows; the values it reacts to are "Toggle Managed Status" and
    ''' "Delete", and "" is the reset state.
    ''' </summary>
    Protected WithEvents BulkActionsCombobox As Global.Telerik.Web.UI.RadComboBox
    ''' <summary>
    ''' Its value is "0" to turn paging off, "Save" to keep the current page size, or a page size
    ''' number.
    ''' </summary>
    Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' All setup runs only on the first request; on postbacks the lists, session flags and
        ' control states carry over from this pass.
        If Page.IsPostBack = False Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' Grid layout is stored per screen resolution under the "Hosts" key, the same key
            ' GridActionsComboBox_SelectedIndexChanged saves under.
            GridSetting.LoadGridSettings("Hosts", Session("ScreenResolution"), RadGrid1)

            ' Both lists must be filled before the grid binds, because RadGrid1_NeedDataSource
            ' looks up saved host-type and operating-system texts among their items.
            QueryHostTypes()

            ' An empty host type ID loads the operating systems for every host type, which matches
            ' the "All Host Types" item that is selected by default.
            QueryOperatingSystems("")

            ' Specify default control focus...
            HostName.Focus()


            ' If user does not have access to any functionality on the page, we disable particular elements...
            If FeaturePermission.QueryFeaturesAccess("Host Permissions", Session("UserID")) = False Then

                ' Clearing OnClientClick as well as disabling stops any client script on the link
                ' from still running.
                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.ToolTip = "You do not have the require permissions to manage Host records"
                AddButton.CssClass = "stLink_Disabled"


                ImportButton.Enabled = False
                ImportButton.OnClientClick = Nothing
                ImportButton.ToolTip = "You do not have the require permissions to manage Host records"
                ImportButton.CssClass = "stLink_Disabled"

                BulkActionsCombobox.Enabled = False
                BulkActionsCombobox.ToolTip = "You do not have the require permissions to manage Host records"

                ' The permission result is cached in the session so that postback handlers
                ' (RadGrid1_ItemDataBound and RadMenu1_ItemClick) can check it without querying
                ' again.
                Session("UserHasHostPermissions") = False
            Else
                Session("UserHasHostPermissions") = True
            End If


            ' A passive node blocks all editing controls whatever the user's permissions are, and
            ' unlike the permission block it also disables the grid layout actions.
            If Session("PassiveNode") = True Then

                GridActionsComboBox.Enabled = False

                BulkActionsCombobox.Enabled = False

                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"


                ImportButton.Enabled = False
                ImportButton.OnClientClick = Nothing
                ImportButton.CssClass = "stLink_Disabled"

            End If

        End If

    End Sub


    ''' <summary>
    ''' Saves the current search before leaving so that RadGrid1_NeedDataSource can restore it when
    ''' the user comes back to this page.
    ''' </summary>
    Protected Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click

        Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sbCheckedOperatingSystems As New StringBuilder
        Dim i As Integer = 1


        ' Joins the checked operating systems with commas and puts no comma after the last one:
        ' with Windows and Linux checked, i is 1 then 2 of Count 2, giving "Windows,Linux".
        If checkedItems.Count <> 0 Then

            For Each item As RadComboBoxItem In checkedItems

                If i <> checkedItems.Count Then
                    sbCheckedOperatingSystems.Append(item.Text & ",")
                Else
                    sbCheckedOperatingSystems.Append(item.Text)
                End If

                i += 1

            Next

        End If


        ' Builds the same seven-field, "¿"-separated filter as SetHostsFilter: name, host type
        ' text, OS list, the three AdditionalFilters flags as "True"/"False", and the ShowAllHosts
        ' value.
        Dim filter As String = HostName.Text & "¿" & HostTypes.SelectedItem.Text.ToString & "¿" & sbCheckedOperatingSystems.ToString & "¿" & AdditionalFilters.Items(0).Selected.ToString & "¿" & AdditionalFilters.Items(1).Selected.ToString & "¿" & AdditionalFilters.Items(2).Selected.ToString & "¿" & ShowAllHosts.SelectedValue.ToString
        Session("HostFilter") = filter


        Session("HostName") = HostName.Text

        Response.Redirect("add.aspx")

    End Sub


    Protected Sub RadGrid1_ItemCommand(source As Object, e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        ' The filter is saved before redirecting so the search survives the trip to edit.aspx; the
        ' HostID travels in the command argument.
        If e.CommandName = "EditHost" Then

            SetHostsFilter()

            Response.Redirect("edit.aspx?HostID=" & e.CommandArgument)

        End If

    End Sub


    ''' <summary>
    ''' Fills HostTypes with one item per row, text HostType and value HostTypeID, and then puts
    ''' "All Host Types" first.
    ''' </summary>
    Public Sub QueryHostTypes()

        Dim defaultItem As RadComboBoxItem
        Dim _counter As Integer = 0
        Dim _datatable As New DataTable
        Dim _sql As String = ""
        Dim arrSearchValues(0) As String
        arrSearchValues(0) = ""


        _datatable = HostType.QueryHostTypes(arrSearchValues)


        ' No host types leads to the error page. Because endResponse is False the method keeps
        ' running, so the default item is still added below.
        If _datatable.Rows.Count = 0 Then

            ' Records the page path and this method's name in the session before the redirect.
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else

            For Each dr As DataRow In _datatable.Rows

                Dim item As New RadComboBoxItem

                item.Text = dr("HostType").ToString()

                item.Value = dr("HostTypeID").ToString()

                ' Inserting at a running counter keeps the items in the order the rows were
                ' returned.
                HostTypes.Items.Insert(_counter, item)

                _counter = _counter + 1

            Next

        End If

        _datatable.Dispose()


        ' Add a default - Select All Option
        defaultItem = New RadComboBoxItem
        defaultItem.Text = "All Host Types"
        defaultItem.Value = ""
        defaultItem.Selected = True


        ' Inserted at index 0 with an empty value, so HostTypes_SelectedIndexChanged passes "" and
        ' the operating systems of all types are loaded.
        HostTypes.Items.Insert(0, defaultItem)

    End Sub


    ''' <summary>
    ''' Reloads OperatingSystems for one host type, or for all of them when HostTypeID is "".
    ''' </summary>
    Public Sub QueryOperatingSystems(ByVal HostTypeID As String)

        Dim strSQL As String = ""
        Dim _counter As Integer = 0
        Dim _datatable As New DataTable
        Dim _sql As String = ""

        ' Clearing first stops items from piling up when the host type changes several times.
        OperatingSystems.Items.Clear()

        _datatable = Passwordstate.OperatingSystem.QueryOperatingSystems(HostTypeID, "")

        If _datatable.Rows.Count = 0 Then

            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            ' As in QueryHostTypes, endResponse is False, so the method still disposes the table
            ' and returns normally.
            Response.Redirect("/error/recordnotfound.aspx", False)

        Else

            For Each dr As DataRow In _datatable.Rows

                Dim item As New RadComboBoxItem

                item.Text = dr("OperatingSystem").ToString()

                ' The value is the name, not an ID, because the filter string and Host.QueryHosts
                ' work on operating system names.
                item.Value = dr("OperatingSystem").ToString()


                OperatingSystems.Items.Insert(_counter, item)

                _counter = _counter + 1

            Next

        End If

        _datatable.Dispose()

    End Sub


    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim _selectedValue As String = GridActionsComboBox.SelectedValue

        ' "0" shows all rows without paging; "Save" keeps paging as it is and saves the current
        ' PageSize; any other value is taken as a new page size.
        If _selectedValue = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf _selectedValue = "Save" Then
            _selectedValue = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = _selectedValue
        End If

        ' The chosen value is saved along with the grid layout, so the page size is restored by
        ' LoadGridSettings on a later visit.
        GridSetting.SaveGridSettings("Hosts", Session("ScreenResolution"), RadGrid1, _selectedValue)

        ' Returning to the first page keeps the current index in range after the page size has
        ' changed or paging has been turned off.
        RadGrid1.CurrentPageIndex = 0

        RadGrid1.Rebind()

        ' Resets the box to its placeholder so the same action can be picked again as a new
        ' change.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim _javaScript As String = "displayPopupMessage('Grid Settings Successfully Saved.');"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", _javaScript.ToString(), True)

    End Sub


    ''' <summary>
    ''' Runs one row action from the grid's per-row menu; the row is identified by the value that
    ''' RadGrid1_ItemDataBound stored on the menu item.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)

        ' The items that RadGrid1_ItemDataBound disables for this user or node do nothing when posted.
        If Session("PassiveNode") = True Or (Session("UserHasHostPermissions") = False And e.Item.Text <> "Send Heartbeat Request for Host") Then Exit Sub

        Dim _data As String = e.Item.Value.ToString

        ' arrData holds HostID (0), HostName (1), Unmanaged (2) and RemoteConnectionPortNumber
        ' (3), in the order RadGrid1_ItemDataBound joins them.
        Dim arrData() As String = _data.Split("¿"c)


        Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sbCheckedOperatingSystems As New StringBuilder
        Dim i As Integer = 1


        If checkedItems.Count <> 0 Then

            For Each item As RadComboBoxItem In checkedItems

                If i <> checkedItems.Count Then
                    sbCheckedOperatingSystems.Append(item.Text & ",")
                Else
                    sbCheckedOperatingSystems.Append(item.Text)
                End If

                i += 1

            Next

        End If


        Select Case e.Item.Text

            Case "Send Heartbeat Request for Host"

                ' The host name and remote connection port are used to test whether the host is
                ' reachable; the result is then recorded against the HostID.
                Dim result As Boolean = Host.HostOnline(arrData(1), arrData(3))

                If result = True Then
                    Host.ReportSuccessfulHeartbeat(arrData(0))
                Else
                    Host.ReportFailedHeartbeat(arrData(0))
                End If

                ' Rebinding with the current search shows the updated heartbeat state without
                ' losing the user's filters.
                UpdateGridSearchData()

                ' Display message, and refresh grid
                Dim _javaScript As String = "HeartbeatFinished();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", _javaScript.ToString(), True)


            Case "Toggle Managed Status"

                ' The current Unmanaged value is passed along with the ID and name; the grid is
                ' then refreshed so the new status shows.
                Host.ToggleManagedStatusForHost(arrData(0), arrData(1), arrData(2))

                UpdateGridSearchData()

            Case "Delete"

                ' A host still linked to password records is not deleted; the user only gets an
                ' alert and the grid is left unchanged.
                If Host.HostInUse(arrData(0)) = True Then

                    RadAjaxManager1.Alert("It appears this Host record is associated with one or more Password records. Please remove these Password records before attempting to delete the Host.")

                Else

                    Host.DeleteHost(arrData(0), arrData(1))

                    UpdateGridSearchData()

                    Dim _javaScript As String = "displayPopupMessage('Host Successfully Deleted');"
                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", _javaScript.ToString(), True)

                End If


        End Select

    End Sub


    ''' <summary>
    ''' For each data row, stores the row's keys on its menu items and disables the items this user
    ''' or node may not use.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles RadGrid1.ItemDataBound

        If TypeOf e.Item Is GridDataItem Then

            Dim item As GridDataItem = CType(e.Item, GridDataItem)

            Dim rm As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)


            ' Configure items MenuItem command argument to contain the HostID and the HostName of the selected record in the grid
            Dim _hostID As String = item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostID").ToString
            Dim _hostName As String = item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("HostName").ToString
            Dim _unmanaged As String = item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Unmanaged").ToString
            Dim _remoteConnectionPortNumber As String = item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("RemoteConnectionPortNumber").ToString

            ' For example, host 12 named web01, Unmanaged False, port 22 gives
            ' "12¿web01¿False¿22", which RadMenu1_ItemClick splits back apart.
            Dim _value As String = _hostID & "¿" & _hostName & "¿" & _unmanaged & "¿" & _remoteConnectionPortNumber


            ' Items are found by their display text, so these strings must match the Case labels
            ' in RadMenu1_ItemClick exactly.
            rm.FindItemByText("Send Heartbeat Request for Host").Value = _value
            rm.FindItemByText("Toggle Managed Status").Value = _value
            rm.FindItemByText("Delete").Value = _value


            ' Users without host permissions keep only the heartbeat item, in line with the check
            ' at the top of RadMenu1_ItemClick.
            If Session("UserHasHostPermissions") = False Then

                CType(rm.FindItemByText("Toggle Managed Status"), RadMenuItem).Enabled = False
                rm.FindItemByText("Toggle Managed Status").ToolTip = "You do not have the require permissions to manage Host records"

                CType(rm.FindItemByText("Delete"), RadMenuItem).Enabled = False
                rm.FindItemByText("Delete").ToolTip = "You do not have the require permissions to manage Host records"

            End If


            ' On a passive node every row action is disabled, heartbeat included.
            If Session("PassiveNode") = True Then

                CType(rm.FindItemByText("Toggle Managed Status"), RadMenuItem).Enabled = False

                CType(rm.FindItemByText("Send Heartbeat Request for Host"), RadMenuItem).Enabled = False

                CType(rm.FindItemByText("Delete"), RadMenuItem).Enabled = False

            End If


        End If

    End Sub


    ''' <summary>
    ''' Stores the current search controls in the session as a "¿"-separated string, and the host
    ''' name separately, so later grid binds and returns from other pages can rebuild the search.
    ''' </summary>
    Public Sub SetHostsFilter()

        Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sbCheckedOperatingSystems As New StringBuilder
        Dim i As Integer = 1


        ' Comma-joins the checked operating system names, leaving no comma after the last one.
        If checkedItems.Count <> 0 Then

            For Each item As RadComboBoxItem In checkedItems

                If i <> checkedItems.Count Then
                    sbCheckedOperatingSystems.Append(item.Text & ",")
                Else
                    sbCheckedOperatingSystems.Append(item.Text)
                End If

                i += 1

            Next

        End If


        Dim filter As String = HostName.Text & "¿" & HostTypes.SelectedItem.Text.ToString & "¿" & sbCheckedOperatingSystems.ToString & "¿" & AdditionalFilters.Items(0).Selected.ToString & "¿" & AdditionalFilters.Items(1).Selected.ToString & "¿" & AdditionalFilters.Items(2).Selected.ToString & "¿" & ShowAllHosts.SelectedValue.ToString
        Session("HostFilter") = filter

        Session("HostName") = HostName.Text

    End Sub

    ''' <summary>
    ''' Supplies grid data whenever the grid asks for it. A saved filter takes priority and is first
    ''' written back into the search controls, so the controls and results agree after returning
    ''' from the add or edit pages.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(source As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource

        ' A missing or empty session value compares equal to "" in Visual Basic, so both cases use
        ' the controls as they stand.
        If Session("HostFilter") <> "" Then

            Dim data As String = Session("HostFilter").ToString
            Dim arrFilters() As String = data.Split("¿"c)

            HostName.Text = arrFilters(0)
            HostTypes.SelectedValue = HostTypes.FindItemByText(arrFilters(1)).Value
            ' The "True"/"False" text saved by SetHostsFilter is converted back to Boolean when
            ' assigned to Selected.
            AdditionalFilters.Items(0).Selected = arrFilters(3)
            AdditionalFilters.Items(1).Selected = arrFilters(4)
            AdditionalFilters.Items(2).Selected = arrFilters(5)

            ShowAllHosts.SelectedValue = arrFilters(6)

            ' Operating Systems
            If arrFilters(2).ToString <> "" Then

                Dim data2 As String = arrFilters(2).ToString
                Dim arrFilters2() As String = data2.Split(","c)

                ' Only names that still exist in the list are checked again; saved names with no
                ' matching item are skipped.
                For Each item As String In arrFilters2
                    If OperatingSystems.FindItemByText(item) IsNot Nothing Then OperatingSystems.FindItemByText(item).Checked = True
                Next

                ' The OS list is rebuilt from the items actually checked, so names that were
                ' skipped above are left out of the query.
                Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
                Dim sbCheckedOperatingSystems As New StringBuilder
                Dim i As Integer = 1


                If checkedItems.Count <> 0 Then

                    For Each item As RadComboBoxItem In checkedItems

                        If i <> checkedItems.Count Then
                            sbCheckedOperatingSystems.Append(item.Text & ",")
                        Else
                            sbCheckedOperatingSystems.Append(item.Text)
                        End If

                        i += 1

                    Next

                End If


                RadGrid1.DataSource = Host.QueryHosts("", HostName.Text, HostTypes.SelectedItem.Text, sbCheckedOperatingSystems.ToString, AdditionalFilters.Items(0).Selected, AdditionalFilters.Items(1).Selected, AdditionalFilters.Items(2).Selected, ShowAllHosts.SelectedValue)

            Else
                RadGrid1.DataSource = Host.QueryHosts("", HostName.Text, HostTypes.SelectedItem.Text, "", AdditionalFilters.Items(0).Selected, AdditionalFilters.Items(1).Selected, AdditionalFilters.Items(2).Selected, ShowAllHosts.SelectedValue)
            End If

        Else

            ' No saved filter: the query uses the control values directly, joining the checked
            ' operating systems with commas.
            Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
            Dim sbCheckedOperatingSystems As New StringBuilder
            Dim i As Integer = 1


            If checkedItems.Count <> 0 Then

                For Each item As RadComboBoxItem In checkedItems

                    If i <> checkedItems.Count Then
                        sbCheckedOperatingSystems.Append(item.Text & ",")
                    Else
                        sbCheckedOperatingSystems.Append(item.Text)
                    End If

                    i += 1

                Next

            End If

            RadGrid1.DataSource = Host.QueryHosts("", HostName.Text, HostTypes.SelectedItem.Text, sbCheckedOperatingSystems.ToString, AdditionalFilters.Items(0).Selected, AdditionalFilters.Items(1).Selected, AdditionalFilters.Items(2).Selected, ShowAllHosts.SelectedValue)

        End If

    End Sub


    Protected Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click

        UpdateGridSearchData()

    End Sub


    ''' <summary>
    ''' Runs the search from the current controls and saves it first, so that paging, other
    ''' NeedDataSource calls and later visits use the same filter.
    ''' </summary>
    Public Sub UpdateGridSearchData()

        Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sbCheckedOperatingSystems As New StringBuilder
        Dim i As Integer = 1


        ' Comma-joins the checked operating systems, leaving no trailing comma.
        If checkedItems.Count <> 0 Then

            For Each item As RadComboBoxItem In checkedItems

                If i <> checkedItems.Count Then
                    sbCheckedOperatingSystems.Append(item.Text & ",")
                Else
                    sbCheckedOperatingSystems.Append(item.Text)
                End If

                i += 1

            Next

        End If

        SetHostsFilter()

        RadGrid1.DataSource = Host.QueryHosts("", HostName.Text, HostTypes.SelectedItem.Text, sbCheckedOperatingSystems.ToString, AdditionalFilters.Items(0).Selected, AdditionalFilters.Items(1).Selected, AdditionalFilters.Items(2).Selected, ShowAllHosts.SelectedValue)

        ' Rebind refreshes the grid with the filter that has just been saved.
        RadGrid1.Rebind()

    End Sub


    Protected Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click

        ' The array starts with one empty slot at index 0 and grows to three, holding "HostID" at
        ' 1 and "DailyPollSchedule" at 2.
        Dim noColumns(0) As String
        ReDim Preserve noColumns(UBound(noColumns) + 1)
        noColumns(UBound(noColumns)) = "HostID"
        ReDim Preserve noColumns(UBound(noColumns) + 1)
        noColumns(UBound(noColumns)) = "DailyPollSchedule"

        Dim checkedItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sbCheckedOperatingSystems As New StringBuilder
        Dim i As Integer = 1


        ' Uses the same comma-joined operating system list as the grid search, so the export
        ' matches the current filter.
        If checkedItems.Count <> 0 Then

            For Each item As RadComboBoxItem In checkedItems

                If i <> checkedItems.Count Then
                    sbCheckedOperatingSystems.Append(item.Text & ",")
                Else
                    sbCheckedOperatingSystems.Append(item.Text)
                End If

                i += 1

            Next

        End If


        ' The CSV is built from a fresh query using the current controls and written to
        ' Response.Output, with noColumns passed in as well.
        Common.CreateCSVfile(False, Host.QueryHosts("", HostName.Text, HostTypes.SelectedItem.Text, sbCheckedOperatingSystems.ToString, AdditionalFilters.Items(0).Selected, AdditionalFilters.Items(1).Selected, AdditionalFilters.Items(2).Selected, ShowAllHosts.SelectedValue), "G", "", "", "", "", "", "", "", "", "", "", "", Response.Output, True, noColumns)


    End Sub


    Protected Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click

        Response.Redirect("import.aspx")

    End Sub


    Protected Sub BulkActionsCombobox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles BulkActionsCombobox.SelectedIndexChanged

        ' Toggles each selected row using that row's own data keys, then refreshes the grid once
        ' after the loop.
        If BulkActionsCombobox.SelectedValue = "Toggle Managed Status" Then

            ' An empty selection only shows an alert; nothing is changed.
            If RadGrid1.SelectedItems.Count = 0 Then

                RadAjaxManager1.Alert("You have not selected any Hosts to set their 'Managed' status.")

            Else

                For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems

                    Host.ToggleManagedStatusForHost(item.GetDataKeyValue("HostID"), item.GetDataKeyValue("HostName"), item.GetDataKeyValue("Unmanaged"))

                Next

                UpdateGridSearchData()

            End If

        End If


        ' Unlike the row menu's Delete, this loop does not call Host.HostInUse before each
        ' Host.DeleteHost.
        If BulkActionsCombobox.SelectedValue = "Delete" Then

            If RadGrid1.SelectedItems.Count = 0 Then

                RadAjaxManager1.Alert("You have not selected any Hosts to delete.")

            Else

                For Each item As Telerik.Web.UI.GridDataItem In RadGrid1.SelectedItems

                    Host.DeleteHost(item.GetDataKeyValue("HostID"), item.GetDataKeyValue("HostName"))

                Next

                UpdateGridSearchData()

            End If

        End If


        ' Reset dropdown
        BulkActionsCombobox.SelectedValue = ""


    End Sub


    Protected Sub HostTypes_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles HostTypes.SelectedIndexChanged

        ' The "All Host Types" item has value "", which reloads the operating systems for all host
        ' types.
        If HostTypes.SelectedValue = "" Then
            QueryOperatingSystems("")
        Else
            QueryOperatingSystems(HostTypes.SelectedValue)
        End If

    End Sub


End Class
