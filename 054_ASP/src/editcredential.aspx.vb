' Edit form for a stored remote session credential. On first load it fills the host type and
' operating system pick lists, then copies the credential's saved values into the form. It
' disables saving when the user has no ACL row for the linked password record, or when the session
' marks a passive node. The query button previews matching hosts in the grid, and the save button
' checks access to the chosen password record before writing the credential and returning to the
' credentials list. Both handlers join checked combo items into comma-separated strings, the same
' format the load step splits apart.
Imports System.Web
Imports Telerik.Web.UI

Public Class remotesessionlauncher_editcredential
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents Image1 As System.Web.UI.WebControls.Image
    Protected WithEvents PermissionsAlert As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label2 As System.Web.UI.WebControls.Label
    Protected WithEvents Description As System.Web.UI.WebControls.TextBox
    Protected WithEvents Label5 As System.Web.UI.WebControls.Label
    Protected WithEvents HostName As System.Web.UI.WebControls.TextBox
    Protected WithEvents Label1 As System.Web.UI.WebControls.Label
    Protected WithEvents HostTypes As Telerik.Web.UI.RadComboBox
    Protected WithEvents Label3 As System.Web.UI.WebControls.Label
    Protected WithEvents OperatingSystems As Telerik.Web.UI.RadComboBox
    Protected WithEvents Label6 As System.Web.UI.WebControls.Label
    Protected WithEvents RemoteConnectionType As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Label7 As System.Web.UI.WebControls.Label
    Protected WithEvents RemoteConnectionPortNumber As System.Web.UI.WebControls.TextBox
    Protected WithEvents LinkToPasswordLabel As System.Web.UI.WebControls.Label
    Protected WithEvents PasswordRequired As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadSearchBox1 As Telerik.Web.UI.RadSearchBox
    Protected WithEvents CredentialDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents QueryButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents QueryResultsTab As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadAjaxLoadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RequiredFieldValidator1 As System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents PasswordListID As System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Holds the ID of the password record chosen for authentication. The save handler reads it
    ''' from here, not from the search box text, and treats "0" or an empty value as no choice made.
    ''' </summary>
    Protected WithEvents PasswordID As System.Web.UI.WebControls.TextBox
    Protected WithEvents TreePathUserName As System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

#Region " Page Events "

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Set before the IsPostBack test, so the search box gets its list of the session user's
        ' selectable password records on every request, postbacks included.
        RadSearchBox1.DataSource = Passwordstate.Password.QueryPasswordsforRemoteSessionCredentials(Session("UserID"), "")
        RadSearchBox1.Filter = SearchBoxFilter.Contains 'assign the filter to SearchBox
        RadSearchBox1.DataTextField = "TreePathTitleUserNameDescription" 'text field to display
        RadSearchBox1.DataValueField = "PasswordID" 'value ID field for where you store in the Database

        If Not Page.IsPostBack Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = System.Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            Description.Focus()

            ' Order matters: both combo lists must be filled before PopulateFields, because
            ' PopulateFields checks saved values by selecting them among the items these calls
            ' insert.
            QueryHostTypes()
            QueryOperatingSystems()
            PopulateFields()

            ' Access is tested against the password ID kept in session under CredentialPasswordID.
            ' With no access, the record picker is hidden and Save is disabled; clearing
            ' OnClientClick also stops its client-side script from running.
            If QueryIfUserHasPermissions(Session("CredentialPasswordID")) = False Then
                PermissionsAlert.Visible = True
                LinkToPasswordLabel.Visible = False
                PasswordRequired.Visible = False
                RadSearchBox1.Visible = False

                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

            ' Only Save is locked here; the form and record picker stay usable for a passive node.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub


    ''' <summary>
    ''' The ACL query takes an array, so the single ID is wrapped in a one-element array. Any
    ''' returned row counts as access: zero rows gives False, one or more gives True.
    ''' </summary>
    Private Function QueryIfUserHasPermissions(ByVal PasswordID As String) As Boolean

        Dim dt As New DataTable
        Dim HasPermission As Boolean = False
        Dim myPasswordID(0) As String

        myPasswordID(0) = PasswordID

        dt = Passwordstate.Password.QueryPasswordsACLForUser(myPasswordID)

        If Not dt.Rows.Count = 0 Then
            HasPermission = True
        End If
        dt.Dispose()

        Return HasPermission

    End Function


    ''' <summary>
    ''' Loads the credential named by Session("CredentialID"), with every other filter left blank.
    ''' If no row comes back, the page path and method name are saved in session under FunctionCall
    ''' and the user is redirected to the record-not-found page. Passing False keeps the current
    ''' response running rather than ending it there.
    ''' </summary>
    Public Sub PopulateFields()

        Dim MyClassName As String = ""
        Dim I As Integer = 0
        Dim dt As New DataTable
        Dim MyFunctionCall As String = ""

        dt = Passwordstate.RemoteSessionCredential.QueryRemoteSessionCredentials(Session("CredentialID"), "", "", "", "", "", "")

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows

                Description.Text = dr.Item("Description")
                HostName.Text = dr.Item("HostName")
                ' The stored connection type must match one of the radio list's item values for
                ' the selection to take.
                RemoteConnectionType.SelectedValue = dr.Item("RemoteConnectionType")
                RemoteConnectionPortNumber.Text = dr.Item("RemoteConnectionPortNumber")

                ' host types
                If Not CStr(dr.Item("HostType").ToString) = "" Then
                    ' A stored value such as "A,B" splits into two entries. Each is made the
                    ' selected value and then checked, so several items end up checked, and the
                    ' last one stays as SelectedValue.
                    Dim HostTypeArray() As String = dr.Item("HostType").Split(New Char() {","c})

                    ' Both branches do the same per-entry work; the loop simply handles more than
                    ' one entry.
                    If HostTypeArray.Count = 1 Then

                        HostTypes.SelectedValue = HostTypeArray(0)
                        HostTypes.SelectedItem.Checked = True
                    Else
                        For I = 0 To HostTypeArray.Count - 1
                            HostTypes.SelectedValue = HostTypeArray(I)
                            HostTypes.SelectedItem.Checked = True
                        Next
                    End If
                End If

                ' operating systems
                If Not CStr(dr.Item("OperatingSystem").ToString) = "" Then

                    ' Same comma-split and check pattern as the host types above, applied to the
                    ' operating system list.
                    Dim myArray() As String = dr.Item("OperatingSystem").Split(New Char() {","c})

                    If myArray.Count = 1 Then

                        OperatingSystems.SelectedValue = myArray(0)
                        OperatingSystems.SelectedItem.Checked = True
                    Else
                        For I = 0 To myArray.Count - 1
                            OperatingSystems.SelectedValue = myArray(I)
                            OperatingSystems.SelectedItem.Checked = True
                        Next
                    End If
                End If

                ' credential stuff
                RadSearchBox1.Text = dr.Item("TreePath").ToString & " -> " & dr.Item("UserName").ToString
                ' The hidden fields keep the linked record's list ID, password ID and a "TreePath
                ' -> UserName" label, matching the text shown in the search box.
                PasswordListID.Text = dr.Item("PasswordListID").ToString
                PasswordID.Text = dr.Item("PasswordID").ToString
                TreePathUserName.Text = dr.Item("TreePath").ToString & " -> " & dr.Item("UserName").ToString

            Next
        End If
        dt.Dispose()

    End Sub


    Public Sub QueryHostTypes()

        Dim MyClassName As String = ""
        Dim I As Integer = 0
        Dim dt As New DataTable
        Dim MyFunctionCall As String = ""

        Dim Parameter(0) As String
        Parameter(0) = ""
        ' The host type query takes a one-element array holding an empty string.
        dt = Passwordstate.HostType.QueryHostTypes(Parameter)

        ' An empty host type list is treated like a missing record: the method name is logged to
        ' session and the page redirects.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows
                Dim MyItem As New RadComboBoxItem()
                MyItem.Text = dr.Item("HostType").ToString
                MyItem.Value = dr.Item("HostType").ToString
                HostTypes.Items.Insert(I, MyItem)
                I = I + 1
            Next
        End If
        dt.Dispose()

    End Sub


    Public Sub QueryOperatingSystems()

        Dim MyClassName As String = ""
        Dim I As Integer = 0
        Dim dt As New DataTable
        Dim MyFunctionCall As String = ""

        ' Both filter arguments are blank. The same empty-result redirect and insertion order
        ' apply as for host types.
        dt = Passwordstate.OperatingSystem.QueryOperatingSystems("", "")

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each dr As DataRow In dt.Rows
                Dim MyItem As New RadComboBoxItem()
                MyItem.Text = dr.Item("OperatingSystem").ToString
                MyItem.Value = dr.Item("OperatingSystem").ToString
                OperatingSystems.Items.Insert(I, MyItem)
                I = I + 1
            Next
        End If
        dt.Dispose()

    End Sub


    ''' <summary>
    ''' Before any query runs, the grid has no source, so an empty string array is bound and it
    ''' shows no rows. After QueryButton assigns a result, this handler leaves that source alone.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        If RadGrid1.DataSource Is Nothing Then
            Dim myArray(-1) As String
            RadGrid1.DataSource = myArray
        End If
    End Sub


    ''' <summary>
    ''' Variable c is the 1-based position of each item, so only the last item goes without a
    ''' trailing comma. For example, checked items A, B and C give "A,B,C", and nothing checked
    ''' gives "".
    ''' </summary>
    Protected Sub QueryButton_Click(sender As Object, e As EventArgs) Handles QueryButton.Click

        Dim allOSItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sb As New System.Text.StringBuilder()
        Dim c As Integer = 1
        If (allOSItems.Count <> 0) Then
            For Each item As RadComboBoxItem In allOSItems
                If (c <> allOSItems.Count) Then
                    sb.Append(item.Text & ",")
                Else
                    sb.Append(item.Text)
                End If
                c = c + 1
            Next
        End If

        Dim allHostTypes As IList(Of RadComboBoxItem) = HostTypes.CheckedItems
        Dim sb2 As New System.Text.StringBuilder()
        c = 1
        If (allHostTypes.Count <> 0) Then
            For Each item2 As RadComboBoxItem In allHostTypes
                If (c <> allHostTypes.Count) Then
                    sb2.Append(item2.Text & ",")
                Else
                    sb2.Append(item2.Text)
                End If
                c = c + 1
            Next
        End If

        ' Host types go in before operating systems in the call, reversed from the order the
        ' strings were built. Rebind raises NeedDataSource, which keeps this result because the
        ' source is no longer Nothing.
        RadGrid1.DataSource = Passwordstate.Host.QueryRemoteSessionHosts(HostName.Text, sb2.ToString, sb.ToString, RemoteConnectionType.SelectedValue, RemoteConnectionPortNumber.Text)
        RadGrid1.Rebind()

    End Sub


    ''' <summary>
    ''' Each known protocol overwrites the port box with its default, for example SSH sets 22. Any
    ''' other value leaves the typed port as it was.
    ''' </summary>
    Protected Sub RemoteConnectionType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RemoteConnectionType.SelectedIndexChanged
        If RemoteConnectionType.SelectedValue = "RDP" Then RemoteConnectionPortNumber.Text = "3389"
        If RemoteConnectionType.SelectedValue = "SSH" Then RemoteConnectionPortNumber.Text = "22"
        If RemoteConnectionType.SelectedValue = "Telnet" Then RemoteConnectionPortNumber.Text = "23"
        If RemoteConnectionType.SelectedValue = "VNC" Then RemoteConnectionPortNumber.Text = "5901"
    End Sub


    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' The single-argument Redirect ends the current response, so nothing runs after it.
        Response.Redirect("credentials.aspx")
    End Sub


    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        Dim SelectedPasswordID As String = PasswordID.Text.ToString

        ' start off with the basic validation
        If SelectedPasswordID = "0" Or SelectedPasswordID = "" Then
            RadAjaxManager1.Alert("You must first select the password record which will be used for authentication.")
            Return
        End If

        ' Access is checked again against the record now selected, not the one checked on load.
        ' This refuses a switch to a record the user cannot reach.
        If QueryIfUserHasPermissions(SelectedPasswordID) = False Then
            RadAjaxManager1.Alert("You do not have access to the selected password record.")
            Return
        End If

        ' Same comma joining as in QueryButton_Click, so the saved strings match the split format
        ' PopulateFields reads back.
        Dim allOSItems As IList(Of RadComboBoxItem) = OperatingSystems.CheckedItems
        Dim sb As New System.Text.StringBuilder()
        Dim c As Integer = 1
        If (allOSItems.Count <> 0) Then
            For Each item As RadComboBoxItem In allOSItems
                If (c <> allOSItems.Count) Then
                    sb.Append(item.Text & ",")
                Else
                    sb.Append(item.Text)
                End If
                c = c + 1
            Next
        End If

        Dim allHostTypes As IList(Of RadComboBoxItem) = HostTypes.CheckedItems
        Dim sb2 As New System.Text.StringBuilder()
        c = 1
        If (allHostTypes.Count <> 0) Then
            For Each item2 As RadComboBoxItem In allHostTypes
                If (c <> allHostTypes.Count) Then
                    sb2.Append(item2.Text & ",")
                Else
                    sb2.Append(item2.Text)
                End If
                c = c + 1
            Next
        End If

        ' The arguments run in this order: session credential ID, description, host name, host
        ' types string, operating systems string, connection type, port text, and the validated
        ' password ID.
        Passwordstate.RemoteSessionCredential.UpdateRemoteSessionCredential(Session("CredentialID"), Description.Text, HostName.Text, sb2.ToString, sb.ToString, RemoteConnectionType.SelectedValue, RemoteConnectionPortNumber.Text, SelectedPasswordID)

        Response.Redirect("credentials.aspx")

    End Sub

#End Region

End Class
