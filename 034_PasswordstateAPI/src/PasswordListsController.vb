Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Configuration
Imports System.Data.OleDb
Imports System.DirectoryServices


''' <summary>
''' Web API controller for Password Lists. It has four GET overloads, taking the key from either the
''' query string or the header and the list ID optionally, plus one POST that creates a list.
''' </summary>
Public Class PasswordListsController
    Inherits System.Web.Http.ApiController

    ' GET /api/PasswordLists/<passwordlistID>?APIKey=<apikey>

    ' If the API Key has been passed in via the URL (MOST UNSECURE)
    Function GetPasswordList(ByVal id As Integer, APIKey As String) As IEnumerable(Of PasswordList)
      ' Maintenance mode is checked before any key or IP check on every action.
      Common.CheckMaintenanceMode()
    
      ' Plain And evaluates both sides. The query-string ban applies only when a non-empty key was
      ' actually passed in the URL.
      If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
      End If

      ' Let's make sure not only API Key is valid, but PasswordListID exists and if this PasswordListID has the API Key set
      If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
      End If

      'when checking for valid IP ranges...
      If SystemSettings.ValidIPAddress = False Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
      End If

      Return Common.QueryPasswordList(id, APIKey, True, True, False)
    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------

    ' GET /api/PasswordLists/<passwordlistID>
    
    ' If the API Key has been passed in via Request Headers (MUCH MORE SECURE)
    Function GetPasswordList(ByVal id As Integer) As IEnumerable(Of PasswordList)
      Common.CheckMaintenanceMode()
    
      ' Let's make sure not only API Key is valid, but PasswordListID exists and if this PasswordListID has the API Key set
      'when checking for valid IP ranges...
        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

      If Not Request.Headers.Contains("APIKey") Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", id), True) ' Exit App
      End If
                 
      ' GetValues throws when the header is absent, so the Contains check above must stay ahead of
      ' it. If several APIKey headers are sent, only the first is used.
      Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

      Return Common.QueryPasswordList(id, APIKey, True, True, False)
    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------

    ' GET /api/PasswordLists/?APIKey=<apikey>

    ' If the API Key has been passed in via the URL (MOST UNSECURE)
    Function GetPasswordList(ByVal APIKey As String) As IEnumerable(Of PasswordList)
      Common.CheckMaintenanceMode()
    
      If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
      End If

      'when checking for valid IP ranges...
      If SystemSettings.ValidIPAddress = False Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
      End If

      ' Let's make sure not only API Key is valid, but PasswordListID exists and if this PasswordListID has the API Key set
      Return Common.QueryPasswordLists(APIKey)

    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------

    ' GET /api/PasswordLists/
    
    ' If the API Key has been passed in via Request Headers (MUCH MORE SECURE)
    Function GetPasswordList() As IEnumerable(Of PasswordList)
      Common.CheckMaintenanceMode()
    
      ' Let's make sure not only API Key is valid, but PasswordListID exists and if this PasswordListID has the API Key set
        'when checking for valid IP ranges...
        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If
      
      If Not Request.Headers.Contains("APIKey") Then
        Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key. Please ensure a valid API Key is specified in the URL or HTTP Header Request."), True) ' Exit App
      End If
                  
      ' GetValues throws when the header is absent, so this call must stay after the Contains
      ' check. Only the first APIKey header value is used.
      Return Common.QueryPasswordLists(Request.Headers.GetValues("APIKey").FirstOrDefault())

    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------

    ' POST: api/PasswordLists
    Public Function Post(ByVal MyPasswordList As PasswordListPost) As HttpResponseMessage
      Dim response As HttpResponseMessage
      ' intPasswordListID stays 0 unless one of the AddPasswordList calls below runs.
      Dim intPasswordListID As Integer = 0, strSQL As String = ""
            Dim PermissionType As String = "", PermissionDisplayName As String = "", PasswordListMembershipType As String = ""
      Dim GeneratePassword As New List(Of GeneratePassword)

      Common.CheckMaintenanceMode()

      'when checking for valid IP ranges...
        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

      ' All writes happen only on a non-passive node. A passive node answers 403 and returns
      ' Nothing.
      If Common.PassiveNode = False Then

        If IsNothing(MyPasswordList) Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
        End If

        ' A key in the request header takes precedence. The APIKey field in the posted body is
        ' only read when no header is sent.
        If Request.Headers.Contains("APIKey") Then
          Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

          ' Let's make sure not only API Key is valid, but the System Wide Key is correct
          If Common.ValidateAPIKey("", APIKey) = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the System Wide API Key. Please check the API Key has been specified and is correct."), True) ' Exit App
          End If
        Else
          ' Let's make sure not only API Key is valid, but the System Wide Key is correct
          If Common.ValidateAPIKey("", MyPasswordList.APIKey) = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the System Wide API Key. Please check the API Key has been specified and is correct."), True) ' Exit App
          End If
        End If
        
        ' Make sure we have been passed a Password List name
        If IsNothing(MyPasswordList.PasswordList) = True Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Password List name field is mandatory and must have a value specified."), True)
        End If

        ' We cannot link a new Password List to a Template without copying settings from a Template
        If MyPasswordList.LinkToTemplate = True And MyPasswordList.CopySettingsFromTemplateID = "" Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("As you have chosen to Link the new Password List to a Template, you must copy settings from the Template - please use the field CopySettingsFromTemplateID."), True)
        End If

        ' Do some private Password List validation checking
        If MyPasswordList.PrivatePasswordList = True And MyPasswordList.Permission <> "A" Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When creating a Private Password List for a User, you can only explicitly add Administrator Permissions for the User."), True)
        End If

        If MyPasswordList.PrivatePasswordList = True And MyPasswordList.ApplyPermissionsForSecurityGroupID <> "" Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When creating a Private Password List, you cannot add permissions for a Security Group."), True)
        End If

        If MyPasswordList.PrivatePasswordList = True And MyPasswordList.ApplyPermissionsForUserID = "" Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When creating a Private Password List, you must specify a value for the ApplyPermissionsForUserID parameter."), True)
        End If

        If MyPasswordList.PrivatePasswordList = True And (MyPasswordList.CopyPermissionsFromPasswordListID <> "" Or MyPasswordList.CopyPermissionsFromTemplateID <> "") Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When creating a Private Password List for a User, you cannot copy permissions from another Password List or Template - omit or leave the paramaters blank."), True)
        End If

        ' Explicit and copied permissions cannot be combined in one request.
        If MyPasswordList.Permission <> "" And (MyPasswordList.CopyPermissionsFromPasswordListID <> "" Or MyPasswordList.CopyPermissionsFromTemplateID <> "") Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When specifying explicitly specifying permissions to be added for the Password List, you cannot copy permissions from another Password List or Template - omit or leave the paramaters blank."), True)
        End If

        ' Permission is either blank, or exactly one of A, M or V, with case significant.
        If MyPasswordList.Permission <> "" AndAlso Not (MyPasswordList.Permission = "A" Or MyPasswordList.Permission = "M" Or MyPasswordList.Permission = "V") Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When specifying explicitly specifying permissions to be added for the Password List, please use A, M or V - Administrator, Modify or View."), True)
        End If

        ' Explicit permissions go to a single principal: a user or a security group, never both.
        If MyPasswordList.ApplyPermissionsForSecurityGroupID <> "" And MyPasswordList.ApplyPermissionsForUserID <> "" Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("When specifying explicitly specifying permissions to be added for the Password List, please apply permissions for either a UserID or SecurityGroupID - not both."), True)
        End If

        ' First thing is to read back from the database and log if they are a User Account, AD or Local Security Groups, 
        ' so we can log this later when we grant permissions
        If MyPasswordList.Permission <> "" Then

          If MyPasswordList.ApplyPermissionsForUserID <> "" Then
            PasswordListMembershipType = "User Account"

            ' Make sure the UserID specified, actually exists in the database before proceeding
            Dim conn2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn2.Open()
            strSQL = "SELECT UserID "
            strSQL += "FROM [UserAccounts] "
            ' OLE DB parameters are positional "?" markers, so the name given to AddWithValue is
            ' ignored. Only the order of added parameters matters.
            strSQL += "WHERE UserID = ?"
            Dim command2 As New OleDbCommand(strSQL, conn2)
            command2.Parameters.AddWithValue("@UserID", MyPasswordList.ApplyPermissionsForUserID)
            Dim reader2 As OleDbDataReader = command2.ExecuteReader
            If reader2.HasRows = False Then
              reader2.Dispose()
              command2.Dispose()
              conn2.Dispose()
              Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("UserID of '{0}' was not found in the database when trying to add the new Password List called '{1}'.", MyPasswordList.ApplyPermissionsForUserID, MyPasswordList.PasswordList), True)
            End If
            reader2.Dispose()
            command2.Dispose()
            conn2.Dispose()

          Else 
            Dim conn2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn2.Open()
            strSQL = "SELECT SecurityGroupName, ADSecurityGroup "
            strSQL += "FROM [SecurityGroups] "
            strSQL += "WHERE SecurityGroupID = ?"
            Dim command2 As New OleDbCommand(strSQL, conn2)
            ' Positional "?" marker. The parameter name is not used for matching.
            command2.Parameters.AddWithValue("@SecurityGroupID", MyPasswordList.ApplyPermissionsForSecurityGroupID)
            Dim reader2 As OleDbDataReader = command2.ExecuteReader
            If reader2.HasRows = True Then
              ' If the query returns several rows, the last group name and type read are kept.
              While reader2.Read()
                PermissionDisplayName = reader2("SecurityGroupName").ToString()
                ' The column is compared as text, so the stored value must render as "True" for
                ' the Active Directory type to be chosen.
                If reader2("ADSecurityGroup").ToString() = "True" Then
                  PasswordListMembershipType = "Active Directory Security Group"
                Else
                  PasswordListMembershipType = "Local Security Group"
                End If
              End While
            Else
              reader2.Dispose()
              command2.Dispose()
              conn2.Dispose()
              Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("SecurityGroupID of '{0}' was not found in the database when trying to add the new Password List called '{1}'.", MyPasswordList.ApplyPermissionsForSecurityGroupID, MyPasswordList.PasswordList), True)
            End If
            reader2.Dispose()
            command2.Dispose()
            conn2.Dispose()
          End If

        End If

        ' Log if our Parent Folder is propagating down its permissions
        Dim blnPropagatePermissions As Boolean = False
        Dim intParentPasswordListID As Integer = 0
        Dim dt As New DataTable

        If MyPasswordList.NestUnderFolderID <> "0" Then

          ' CInt throws on a non-numeric folder ID. Only the exact string "0" skips this lookup.
          dt = Common.QueryParentFolderPropagatingPermissions(CInt(MyPasswordList.NestUnderFolderID), True)

          ' If more than one row comes back, the last row's values win.
          If dt.Rows.Count <> 0 Then
            For Each dtRow As DataRow In dt.Rows
              blnPropagatePermissions = dtRow("PropagatePermissions")
              intParentPasswordListID = dtRow("PasswordListID")
            Next
          End If

          ' dt is only filled and disposed when a parent folder was given.
          dt.Dispose()
        End If

        ' If the Parent Folder is propagating its permissions onto the new Password List, then the source Password List or Template should match the Parent Folder ID
        If MyPasswordList.NestUnderFolderID <> "0" And blnPropagatePermissions = True And (MyPasswordList.CopyPermissionsFromPasswordListID <> "" Or MyPasswordList.CopyPermissionsFromTemplateID <> "" Or MyPasswordList.Permission <> "") Then
          Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You cannot specify permissions for this Password List if its upper-level Folder is propagating its permissions down."), True)
        End If

        ' This Data Table object will be used to either read from an existing Password List or Template to copy settings from
        Dim dt2 As New DataTable

        ' Settings come from one source only. A Password List ID wins over a Template ID, but
        ' LinkToTemplate still links to CopySettingsFromTemplateID even when settings were copied
        ' from a list.
        If MyPasswordList.CopySettingsFromPasswordListID <> "" Then

          ' If the source query returns no rows, AddPasswordList is never called and
          ' the request is rejected after the loop.
          dt2 = Common.QueryPasswordList(CInt(MyPasswordList.CopySettingsFromPasswordListID))
          For Each dtRow As DataRow In dt2.Rows

            ' This check sits inside the loop and ahead of AddPasswordList, so a private source is
            ' rejected before a copy is attempted. The copied-settings paths take
            ' PrivatePasswordList from the source row, not from the request.
            If dtRow("PrivatePasswordList") = "True" Then
              Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You cannot create Private Password Lists via the API."), True)
            End If
          
            intPasswordListID = Common.AddPasswordList(MyPasswordList.PasswordList, MyPasswordList.Description, dtRow("ImageFileName"), dtRow("Guide"), dtRow("AllowExport"), dtRow("TimeBasedAccessRequired"), dtRow("HandshakeApprovalRequired"), dtRow("PrivatePasswordList"), dtRow("PasswordStrengthPolicyID"), dtRow("PasswordGeneratorID"), dtRow("CodePage"), dtRow("PreventPasswordReuse"), dtRow("AuthenticationType"), dtRow("AuthenticationPerSession"), dtRow("AuthenticationPassword"), dtRow("PreventExpiryDateModification"), dtRow("SetExpiryDate"), dtRow("ResetExpiryDate"), dtRow("PreventDragDrop"), dtRow("PreventBadPasswordUse"), dtRow("ProvideAccessReason"), dtRow("ShowActiveDirectoryActions"), dtRow("EnablePasswordResetSchedule"), dtRow("PasswordResetSchedule"), dtRow("AddDaysToExpiryDate"), dtRow("AuthorisedAPICalls"), dtRow("PasswordResetEnabled"), dtRow("ForcePasswordGenerator"), dtRow("HidePasswords"), dtRow("ShowGuide"))
          Next
          If intPasswordListID = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("PasswordListID of '{0}' to copy settings from was not found in the database.", MyPasswordList.CopySettingsFromPasswordListID), True)
          End If
          ' Need to also copy the column field settings
          dt2 = Common.QueryPasswordListColumnSettingsDataTable(CInt(MyPasswordList.CopySettingsFromPasswordListID))
          For Each dtRow As DataRow In dt2.Rows
            Common.AddPasswordListColumnsSettings(intPasswordListID, dtRow("UserName_Settings"), dtRow("Description_Settings"), dtRow("AccountType_Settings"), dtRow("URL_Settings"), dtRow("Password_Settings"), dtRow("PasswordStrength_Settings"), dtRow("ExpiryDate_Settings"), dtRow("Notes_Settings"), dtRow("GenericField1_Settings"), dtRow("GenericField2_Settings"), dtRow("GenericField3_Settings"), dtRow("GenericField4_Settings"), dtRow("GenericField5_Settings"), dtRow("GenericField6_Settings"), dtRow("GenericField7_Settings"), dtRow("GenericField8_Settings"), dtRow("GenericField9_Settings"), dtRow("GenericField10_Settings"))
          Next

        ElseIf MyPasswordList.CopySettingsFromTemplateID <> "" Then

          dt2 = Common.QueryPasswordListTemplate(CInt(MyPasswordList.CopySettingsFromTemplateID))
          For Each dtRow As DataRow In dt2.Rows
            intPasswordListID = Common.AddPasswordList(MyPasswordList.PasswordList, MyPasswordList.Description, dtRow("ImageFileName"), dtRow("Guide"), dtRow("AllowExport"), dtRow("TimeBasedAccessRequired"), dtRow("HandshakeApprovalRequired"), dtRow("PrivatePasswordList"), dtRow("PasswordStrengthPolicyID"), dtRow("PasswordGeneratorID"), dtRow("CodePage"), dtRow("PreventPasswordReuse"), dtRow("AuthenticationType"), dtRow("AuthenticationPerSession"), dtRow("AuthenticationPassword"), dtRow("PreventExpiryDateModification"), dtRow("SetExpiryDate"), dtRow("ResetExpiryDate"), dtRow("PreventDragDrop"), dtRow("PreventBadPasswordUse"), dtRow("ProvideAccessReason"), dtRow("ShowActiveDirectoryActions"), dtRow("EnablePasswordResetSchedule"), dtRow("PasswordResetSchedule"), dtRow("AddDaysToExpiryDate"), dtRow("AuthorisedAPICalls"), dtRow("PasswordResetEnabled"), dtRow("ForcePasswordGenerator"), dtRow("HidePasswords"), dtRow("ShowGuide"))
          Next
          If intPasswordListID = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("PasswordListTemplateID of '{0}' to copy settings from was not found in the database.", MyPasswordList.CopySettingsFromTemplateID), True)
          End If
          ' Need to also copy the column field settings
          dt2 = Common.QueryPasswordListTemplateColumnSettingsDataTable(CInt(MyPasswordList.CopySettingsFromTemplateID))
          For Each dtRow As DataRow In dt2.Rows
            Common.AddPasswordListColumnsSettings(intPasswordListID, dtRow("UserName_Settings"), dtRow("Description_Settings"), dtRow("AccountType_Settings"), dtRow("URL_Settings"), dtRow("Password_Settings"), dtRow("PasswordStrength_Settings"), dtRow("ExpiryDate_Settings"), dtRow("Notes_Settings"), dtRow("GenericField1_Settings"), dtRow("GenericField2_Settings"), dtRow("GenericField3_Settings"), dtRow("GenericField4_Settings"), dtRow("GenericField5_Settings"), dtRow("GenericField6_Settings"), dtRow("GenericField7_Settings"), dtRow("GenericField8_Settings"), dtRow("GenericField9_Settings"), dtRow("GenericField10_Settings"))
          Next

        Else
          ' No need to copy settings, so add a new Password List and create new security settings (Actions)
          Dim strSecuritySettings As String = True & ":" & True & ":" & True & ":" & True & ":" & False & ":" & False

              ' Positionally these defaults line up with the copied columns above, so
              ' strSecuritySettings ("True:True:True:True:False:False") lands in the
              ' AuthorisedAPICalls slot, 90 in AddDaysToExpiryDate and "00:00" in
              ' PasswordResetSchedule. Keep the order if AddPasswordList gains parameters.
              intPasswordListID = Common.AddPasswordList(MyPasswordList.PasswordList, MyPasswordList.Description, "", "", True, False, False, MyPasswordList.PrivatePasswordList, 1, "0", "", 5, 0, False, "", False, 0, 0, True, True, False, False, False, "00:00", 90, strSecuritySettings, False, False, False, False)
        End If

        dt2.Dispose()

        ' If our Parent Folder is propagating its permissions down, then make the new Password List that permissions from the Parent.
        ' If not, then either copy permissions from an existing Password List, or Template, or use the specified permissions from the API call
        If blnPropagatePermissions = True Then
          ' The inherit flag is set on the new list before the parent's permissions are cloned
          ' onto it.
          Common.SetPasswordListInheritPermissions(intPasswordListID)
          ' Permissions are cloned from the parent folder's PasswordListID read earlier, not from
          ' NestUnderFolderID itself.
          Common.CloneFolderPermissions(intParentPasswordListID, MyPasswordList.PasswordList, CStr(intPasswordListID))
        ElseIf MyPasswordList.CopyPermissionsFromPasswordListID <> "" Then
          Common.CopyPermissions(MyPasswordList.CopyPermissionsFromPasswordListID, intPasswordListID, MyPasswordList.PasswordList, False, False)
        ElseIf MyPasswordList.CopyPermissionsFromTemplateID <> "" Then
          Common.CopyPermissions(MyPasswordList.CopyPermissionsFromTemplateID, intPasswordListID, MyPasswordList.PasswordList, False, True)
        Else   
          ' PasswordListMembershipType was set during the lookup above, and only when Permission
          ' was given. The private flag is passed through for user accounts only, since private
          ' lists reject security groups earlier.
          If PasswordListMembershipType = "User Account" Then 
            Common.GrantListAccess("User Account", MyPasswordList.ApplyPermissionsForUserID, intPasswordListID, MyPasswordList.PasswordList, "", MyPasswordList.Permission, "", "", CBool(SystemSettings.MobileAccessPermissionsDefault), False, MyPasswordList.PrivatePasswordList)
          ElseIf PasswordListMembershipType = "Active Directory Security Group" Then
            Common.GrantListAccess("Active Directory Security Group", MyPasswordList.ApplyPermissionsForSecurityGroupID, intPasswordListID, MyPasswordList.PasswordList, PermissionDisplayName, MyPasswordList.Permission, "", "", CBool(SystemSettings.MobileAccessPermissionsDefault), False, False)
          Else
            Common.GrantListAccess("Local Security Group", MyPasswordList.ApplyPermissionsForSecurityGroupID, intPasswordListID, MyPasswordList.PasswordList, PermissionDisplayName, MyPasswordList.Permission, "", "", CBool(SystemSettings.MobileAccessPermissionsDefault), False, False)
          End If
        End If

        ' The tree record is written with the folder ID exactly as posted, including "0".
        Common.AddTreeViewStateRecord(intPasswordListID, MyPasswordList.NestUnderFolderID)

        ' Link to Template if selected
        If MyPasswordList.LinkToTemplate = True Then
          ' Linking happens only after the list, its permissions and its tree record exist,
          ' because it needs the new ID.
          Common.LinkPasswordListToTemplate(MyPasswordList.CopySettingsFromTemplateID, CStr(intPasswordListID))
        End If

        Common.SynchronizeFolderAccess(intPasswordListID)
        Common.UpdateTreePath(intPasswordListID)

        Dim responseData As New List(Of PasswordList)()

        ' The new list is read back with an empty key and flags that differ from the GET
        ' endpoints. If the read-back returns no rows, indexing (0) throws.
        responseData = Common.QueryPasswordList(intPasswordListID, "", False, False, True)

        ' Returns 201 Created with only the first list from the read-back.
        response = Request.CreateResponse(Of PasswordList)(HttpStatusCode.Created, responseData(0))

      Else
        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        response = Nothing
      End If

      Return response
    End Function


  End Class
