' Serves password records over ASP.NET Web API: reading one entry or every entry of a list,
' adding, updating and deleting them. Each action first runs the same gate of maintenance mode,
' allowed IP ranges and API key checks. Most actions come in pairs that differ only in where the
' key arrives, a query-string parameter or an APIKey request header, and Web API picks the
' overload from the parameter names present in the request. Post and Put refuse to run when
' Common.PassiveNode is set, and both read the owning list's column settings, defaults and
' generators before touching the Passwords table. Deletes go through PreparePasswordDelete, which
' either flags rows as deleted or removes them and their dependent rows, optionally across every
' password that shares a LinkID.
Imports System.Web.Http
Imports System.Net
Imports System.Net.Http
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Configuration
Imports PasswordstateAPI.Passwordstate

''' <summary>
''' ApiController whose Get, Post, Put and Delete functions are the HTTP actions.
''' PreparePasswordDelete, MovePasswordToRecycleBin and DeletePassword hold the removal work, and
''' CheckIfUnlinkingPasswordRequired is Shared because it uses no controller state. Querying,
''' encryption, auditing and notification are delegated to Common and Crypto, and system-wide
''' switches are read from SystemSettings.
''' </summary>
Public Class PasswordsController
    Inherits System.Web.Http.ApiController

#Region "GET Methods"

    ' GET api/Passwords/5
    ' Retrieve individual PasswordID
    Public Function GetPassword(id As Integer, APIKey As String) As IEnumerable(Of Password)

        ' Runs first in every action, so maintenance mode is checked before any system setting, IP
        ' range or key is looked at.
        Common.CheckMaintenanceMode()

        ' Refuses a non-empty query-string key when the system requires keys to be sent in a
        ' header. VB string comparison treats Nothing as equal to "", so a request that sends no
        ' APIKey parameter passes this test and only a supplied value is refused.
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        ' System-wide allowed-IP test. Put and PreparePasswordDelete also check the per-list
        ' ranges stored in each list's APIAllowedIPRanges column, after they have found the
        ' password's list.
        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' The two True flags are handed unchanged to Common.QueryPassword, which does the key
        ' validation and lookup for this overload; Post's read-back of a new row passes False for
        ' both.
        Dim MyPassword = Common.QueryPassword(id, APIKey, True, True)

        Return MyPassword

    End Function

    ' GET api/Passwords/5
    ' Retrieve individual PasswordID
    Public Function GetPassword(id As Integer) As IEnumerable(Of Password)

        ' Header overload of the single-password GET; apart from reading the key from the APIKey
        ' header it follows the same path as the query-string overload above, without the
        ' query-string key test.
        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' The header overload cannot run without the APIKey header, so its absence is answered 401
        ' with the PasswordID in the message. This test must stay ahead of GetValues below,
        ' because HttpHeaders.GetValues throws InvalidOperationException when the named header is
        ' absent.
        If Not (Request.Headers.Contains("APIKey")) Then

            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", id), True)

        End If
        ' When the header is sent more than once, only its first value is used as the key.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
        Dim MyPassword = Common.QueryPassword(id, APIKey, True, True)

        Return MyPassword

    End Function

#End Region

#Region "DELETE Methods"

    ''' <summary>
    ''' DELETE action taking the key from the query string. MoveToRecycleBin selects between
    ''' flagging the row as deleted and removing it with its dependent rows. Key validation is not
    ''' done here: PreparePasswordDelete validates the key against the list it finds for the
    ''' password.
    ''' </summary>
    Public Function Delete(ByVal id As Integer, ByVal APIKey As String, ByVal MoveToRecycleBin As Boolean) As System.Net.Http.HttpResponseMessage

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' The list-level IP ranges and the key are checked inside PreparePasswordDelete, after the
        ' password row has been found.
        Return PreparePasswordDelete(id, APIKey, MoveToRecycleBin)

    End Function

    ''' <summary>
    ''' Header variant of the DELETE action; it differs from the overload above only in reading
    ''' APIKey from the request header after the same presence test the GET header overload uses.
    ''' </summary>
    Public Function Delete(ByVal id As Integer, ByVal MoveToRecycleBin As Boolean) As System.Net.Http.HttpResponseMessage

        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' Without the header the delete is answered 401 before GetValues is reached.
        If Not (Request.Headers.Contains("APIKey")) Then

            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", id), True)

        End If
        ' The header value goes to PreparePasswordDelete, which rejects a key that does not
        ' validate for the password's list.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
        Return PreparePasswordDelete(id, APIKey, MoveToRecycleBin)

    End Function


#End Region

#Region "POST Methods"

    ''' <summary>
    ''' Adds one password in two database round trips: an INSERT of the plain columns that returns
    ''' the new identity, then an UPDATE that writes the password and generic fields encrypted with
    ''' that identity as a prefix. The identity must exist first because every ciphertext begins
    ''' with PasswordID followed by the ¿ separator. After both statements the row is read back,
    ''' subscribers are notified, history and audit are written, and 201 Created is returned with a
    ''' Location header.
    ''' </summary>
    Public Function Post(MyPassword As PasswordPost) As HttpResponseMessage

        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' CheckSQL is first the INSERT column list and is later reused for the UPDATE text;
        ' ValuesSQL is the matching placeholder list, built in step with it.
        Dim ValuesSQL As String = ""
        Dim CheckSQL As String = ""
        Dim SQL As String = ""
        ' Filled from the INSERT's identity result; encryption prefixes, the UPDATE's WHERE,
        ' history, audit and the Location URL all depend on it.
        Dim PasswordID As Integer = Nothing
        ' Nothing assigned to a Boolean is False in VB, so both flags start False until the
        ' request values are read.
        Dim PasswordResetEnabled As Boolean = Nothing
        Dim SyncToAD As Boolean = Nothing
        ' These reference IDs start as "0", the value bound to the INSERT when the request leaves
        ' the matching reference unset.
        Dim ScriptID As String = "0"
        Dim ValidationScriptID As String = "0"
        Dim PrivilegedAccountID As String = "0"
        Dim HostID As String = "0"
        Dim ADDomainID As String = "0"
        Dim AccountTypeID As String = "0"
        Dim OperatingSystem As String = ""
        Dim ADDomainNetBIOS As String = ""
        Dim AccountType As String = ""
        ' Holds generator output. Later GetRandomPassword calls reassign it, so its first element
        ' is the main generated password only until the generic-field blocks run.
        Dim NewGeneratedPasswords As New List(Of GeneratePassword)

        ' Writes are refused on a passive node; the Else branch at the end answers 403 and nothing
        ' is changed.
        If Common.PassiveNode = False Then

            ' A body that could not be bound arrives as Nothing and is answered 400 before any of
            ' its members are read.
            If IsNothing(MyPassword) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
            End If

            ' PasswordListID drives every later step: key validation, permission flags, list
            ' defaults and column settings.
            If IsNothing(MyPassword.PasswordListID) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PasswordListID value is missing and must be specified."), True)
            End If

            ' A header key takes precedence; the body's APIKey is consulted only when no APIKey
            ' header is sent. A ValidateAPIKey result of 0 is treated as a failed validation for
            ' this list.
            If Request.Headers.Contains("APIKey") Then

                Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
                ' The message names the PasswordListID so the caller can tell which list the key
                ' failed for.
                If Common.ValidateAPIKey(MyPassword.PasswordListID, APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", MyPassword.PasswordListID), True)
                End If
            Else

                If Common.ValidateAPIKey(MyPassword.PasswordListID, MyPassword.APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", MyPassword.PasswordListID), True)
                End If
            End If

            ' QueryAPIKeySettings returns colon-separated flags read by position: query, update,
            ' add, delete, reset, users. For "True:False:True:False:False:False" the add flag at
            ' index 2 is True and the request continues. The string needs at least six segments or
            ' the indexing fails, and each segment is converted to Boolean by implicit conversion.
            Dim APIKeySettings() As String = Common.QueryAPIKeySettings(MyPassword.PasswordListID).Split(":")
            Dim QueryAPIKey As Boolean = APIKeySettings(0)
            Dim UpdateAPIKey As Boolean = APIKeySettings(1)
            Dim AddAPIKey As Boolean = APIKeySettings(2)
            Dim DeleteAPIKey As Boolean = APIKeySettings(3)
            Dim ResetPasswordAPIKey As Boolean = APIKeySettings(4)
            Dim UsersAPIKey As Boolean = APIKeySettings(5)

            ' Only the add flag is consulted by Post; the other five are read but do not affect
            ' this action.
            If AddAPIKey = False Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The API Key Settings for the Password List with ID '{0}' prevents adding of new Passwords to this Password List.", MyPassword.PasswordListID), True)
            End If

            ' Title is mandatory whatever the list's column settings say, and it is always the
            ' first column of the INSERT.
            If IsNothing(MyPassword.Title) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Title field is mandatory field and must have a value specified."), True)
            End If

            Dim PasswordList As New List(Of PasswordList)
            ' The first element of this result supplies the list-level defaults used below: reset
            ' and expiry defaults, the password generator, the strength policy and the
            ' bad-password switch.
            PasswordList = Common.QueryPasswordList(MyPassword.PasswordListID, MyPassword.APIKey, False, False, False)

            ' Any value other than Nothing, "False" or "false" enables resets, so "TRUE", "1" or
            ' "yes" all count as True. A request that enables resets is rejected unless the list
            ' itself has resets enabled.
            If IsNothing(MyPassword.PasswordResetEnabled) Or MyPassword.PasswordResetEnabled = "False" Or MyPassword.PasswordResetEnabled = "false" Then
                PasswordResetEnabled = False
            Else
                PasswordResetEnabled = True

                ' Indexing element 0 means QueryPasswordList is relied on to return at least one
                ' entry for a list whose key just validated.
                If PasswordList(0).PasswordResetEnabled = "False" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Password List for this password does not have the Enabled Password Resets options set."), True)
                End If
            End If

            ' An explicit AccountTypeID wins. Otherwise an AccountType name is resolved to an ID,
            ' and a lookup result of "0" means the name is unknown and is answered 400. With
            ' neither given, AccountTypeID stays "0". Example: AccountType "Router" with no ID
            ' binds whatever ID the lookup returns, or fails if it returns "0".
            If IsNothing(MyPassword.AccountTypeID) Or MyPassword.AccountTypeID = "" Then
                If IsNothing(MyPassword.AccountType) Or MyPassword.AccountType = "" Then
                    AccountTypeID = "0"
                Else
                    ' The name is matched by Common.QueryAccountTypeID; the error message reminds
                    ' the caller to check spelling.
                    AccountTypeID = Common.QueryAccountTypeID(MyPassword.AccountType)
                    If AccountTypeID = "0" Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The AccountType of '" & MyPassword.AccountType & "' specified does not exist in the database. Please confirm it is spelt correctly."), True)
                    End If
                End If
            Else
                ' A supplied ID is used as given here; it is not checked against the account types
                ' at this point.
                AccountTypeID = MyPassword.AccountTypeID
            End If

            ' Reset-enabled records need an account type, a reset script for any account type
            ' other than the directory type named on the next check, a validation script when
            ' heartbeat is on, and a host or domain to act on.
            If PasswordResetEnabled = True Then

                If AccountTypeID = "0" Or AccountTypeID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify the AccountTypeID for the specific account type this record relates to."), True)
                Else
                    ' The type name fetched here decides whether a reset script is required. When
                    ' the ID test above fails, AccountType stays "" and so counts as not the
                    ' directory type.
                    AccountType = Common.QueryManagedAccountType(AccountTypeID)
                End If

                ' Records of the directory account type may omit ScriptID; every other type must
                ' name one.
                If AccountType <> "Active Directory" Then
                    If IsNothing(MyPassword.ScriptID) Or MyPassword.ScriptID = "" Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify the ScriptID for the Password Reset Script."), True)
                    End If
                End If

                ' This test matches only "True"; the heartbeat block below repeats it for both
                ' "True" and "true" and also rejects an empty ValidationScriptID.
                If MyPassword.HeartbeatEnabled = "True" And IsNothing(MyPassword.ValidationScriptID) Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify the ValidationScriptID for the Password Validation Script."), True)
                End If

                ' At least one target is needed: a host name, an AD domain NetBIOS name, or both.
                If IsNothing(MyPassword.HostName) And IsNothing(MyPassword.ADDomainNetBIOS) Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify either the Host Name, or AD Domain NetBIOS value this record relates to."), True)
                End If

            End If

            ' Resolves the host name to an ID, with an empty result meaning not found. The host's
            ' operating system is kept for GenerateRandomHeartbeatTime, used later when no
            ' heartbeat schedule is supplied.
            If IsNothing(MyPassword.HostName) = False Then
                HostID = Common.QueryHostID(MyPassword.HostName)

                ' An unknown host is answered 400; HostID keeps its "0" default only when no host
                ' name is sent.
                If HostID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Host Name was not found in the database."), True)
                Else
                    OperatingSystem = Common.QueryHostOperatingSystem(HostID)
                End If
            End If

            ' Same lookup pattern for the domain NetBIOS name; "" from QueryADDomainID means the
            ' domain is unknown.
            If IsNothing(MyPassword.ADDomainNetBIOS) = False Then
                ADDomainID = Common.QueryADDomainID(MyPassword.ADDomainNetBIOS)

                If ADDomainID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ADDomainNetBIOS value was not found in the database."), True)
                End If
            End If

            ' Heartbeat records need a validation script, an account type and a host or domain.
            ' The host and domain lookups in this block are guarded by an empty ID, so values
            ' already resolved above are not fetched again.
            If MyPassword.HeartbeatEnabled = "True" Or MyPassword.HeartbeatEnabled = "true" Then

                If IsNothing(MyPassword.ValidationScriptID) Or MyPassword.ValidationScriptID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify the ValidationScriptID for the Password Validation Script."), True)
                End If

                If AccountTypeID = "0" Or AccountTypeID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify the AccountTypeID for the specific account type this record relates to."), True)
                End If

                If IsNothing(MyPassword.HostName) And IsNothing(MyPassword.ADDomainNetBIOS) Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You must specify either the Host Name, or AD Domain NetBIOS value this record relates to."), True)
                End If

                ' HostID is "" only if an earlier lookup found nothing, so this branch re-queries
                ' just that case.
                If IsNothing(MyPassword.HostName) = False Then
                    If HostID = "" Then
                        HostID = Common.QueryHostID(MyPassword.HostName)

                        If HostID = "" Then
                            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Host Name was not found in the database."), True)
                        End If
                    End If
                End If

                If IsNothing(MyPassword.ADDomainNetBIOS) = False Then
                    If ADDomainID = "" Then
                        ADDomainID = Common.QueryADDomainID(MyPassword.ADDomainNetBIOS)

                        If ADDomainID = "" Then
                            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ADDomainNetBIOS value was not found in the database."), True)
                        End If
                    End If
                End If

            End If

            ' This flag is bound to @HeartbeatEnabled below: Nothing, "False" or "false" give
            ' False, and any other text gives True.
            If IsNothing(MyPassword.HeartbeatEnabled) Or MyPassword.HeartbeatEnabled = "False" Or MyPassword.HeartbeatEnabled = "false" Then
                SyncToAD = False
            Else
                SyncToAD = True
            End If

            ' Each optional script reference is checked for existence when given and defaults to
            ' "0" when omitted, so the INSERT always has a value for these columns.
            If IsNothing(MyPassword.ScriptID) = False Then
                Common.CheckResetScriptExists(MyPassword.ScriptID)
                ScriptID = MyPassword.ScriptID
            Else
                ScriptID = "0"
            End If

            ' Validation scripts follow the same rule: checked when supplied, "0" otherwise.
            If IsNothing(MyPassword.ValidationScriptID) = False Then
                Common.CheckValidationScriptExists(MyPassword.ValidationScriptID)
                ValidationScriptID = MyPassword.ValidationScriptID
            Else
                ValidationScriptID = "0"
            End If

            ' A supplied privileged account is checked by Common.CheckPrivilegedAccountExists
            ' before being stored; an omitted one is stored as "0".
            If IsNothing(MyPassword.PrivilegedAccountID) = False Then
                Common.CheckPrivilegedAccountExists(MyPassword.PrivilegedAccountID)
                PrivilegedAccountID = MyPassword.PrivilegedAccountID
            Else
                PrivilegedAccountID = "0"
            End If

            If HostID = "0" Then
                HostID = "0"
            End If

            ' An empty domain ID becomes "0" so the ADDomainID parameter never carries an empty
            ' string.
            If ADDomainID = "" Then
                ADDomainID = "0"
            End If

            ' SET NOCOUNT ON stops the INSERT from producing a row-count message, and the trailing
            ' SELECT @@IDENTITY makes the new PasswordID the value ExecuteScalar reads back.
            SQL = "SET NOCOUNT ON "
            SQL = SQL & "INSERT INTO [Passwords] "
            ' Both lists open with Title and must stay aligned: every column appended to CheckSQL
            ' has its placeholder appended to ValuesSQL in the same step, and each placeholder
            ' later needs a parameter on MyCommand2, or the command fails at execution.
            CheckSQL = CheckSQL & "(Title, "
            ValuesSQL = ValuesSQL & "VALUES (@Title, "

            Dim PasswordListColumnSettings As New List(Of PasswordListColumnSettings)
            ' The first element of the list's column settings supplies the Required,
            ' EncryptedField, FieldType and PasswordGeneratorID values used by every field check
            ' here and by the UPDATE later.
            PasswordListColumnSettings = Common.QueryPasswordListColumnSettings(MyPassword.PasswordListID)

            Dim MyConn2 As SqlConnection
            ' The connection is created here but only opened in the Using block around
            ' ExecuteScalar, after all validation, so a rejected request never opens it.
            MyConn2 = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            ' Optional columns join the INSERT only when supplied; a missing value is rejected
            ' only if the list marks that column required.
            If IsNothing(MyPassword.UserName) = False Then
                CheckSQL = CheckSQL & "UserName, "
                ValuesSQL = ValuesSQL & "@UserName, "
            Else
                ' Example: the list requires UserName and the request omits it, giving 400. A
                ' UserName of "" is not Nothing, so it passes this test and "" is stored.
                If PasswordListColumnSettings(0).UserName_Required = True Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The UserName field is mandatory field and must have a value specified."), True)
                End If
            End If

            ' Description follows the same rule as UserName: inserted when present, required only
            ' if the list says so.
            If IsNothing(MyPassword.Description) = False Then
                CheckSQL = CheckSQL & "Description, "
                ValuesSQL = ValuesSQL & "@Description, "
            Else
                If PasswordListColumnSettings(0).Description_Required = True Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Description field is mandatory field and must have a value specified."), True)
                End If
            End If

            ' For an encrypted required generic field of type "3", GenerateGenFieldPassword
            ' satisfies the requirement in place of a value. That single flag covers all ten fields.
            If PasswordListColumnSettings(0).GenericField1_Required = True Then
                ' Example: field 1 required, encrypted, FieldType "3", no value and
                ' GenerateGenFieldPassword True: the parenthesis is False because the flag is True
                ' and the type is "3", so the request passes. With FieldType "1" the type test is
                ' True and the request is rejected.
                If PasswordListColumnSettings(0).GenericField1_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField1) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField1_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField1 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    ' Unencrypted required fields accept only a supplied value; the generation
                    ' flag does not satisfy them.
                    If IsNothing(MyPassword.GenericField1) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField1 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            ' Generic fields are only validated at this stage and are never INSERT columns; all
            ' ten are written by the UPDATE after the new PasswordID exists, because encrypted
            ' ones embed it.
            If PasswordListColumnSettings(0).GenericField2_Required = True Then
                If PasswordListColumnSettings(0).GenericField2_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField2) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField2_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField2 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField2) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField2 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            ' Field 3 uses its own Required, EncryptedField and FieldType settings with the same
            ' rule as field 1.
            If PasswordListColumnSettings(0).GenericField3_Required = True Then
                If PasswordListColumnSettings(0).GenericField3_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField3) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField3_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField3 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField3) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField3 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField4_Required = True Then
                If PasswordListColumnSettings(0).GenericField4_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField4) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField4_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField4 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField4) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField4 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField5_Required = True Then
                If PasswordListColumnSettings(0).GenericField5_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField5) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField5_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField5 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField5) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField5 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField6_Required = True Then
                If PasswordListColumnSettings(0).GenericField6_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField6) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField6_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField6 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField6) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField6 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField7_Required = True Then
                If PasswordListColumnSettings(0).GenericField7_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField7) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField7_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField7 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField7) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField7 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField8_Required = True Then
                If PasswordListColumnSettings(0).GenericField8_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField8) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField8_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField8 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField8) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField8 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField9_Required = True Then
                If PasswordListColumnSettings(0).GenericField9_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField9) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField9_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField9 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField9) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField9 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            ' Field 10 is the last generic field checked; together the ten blocks run before any
            ' database write, so a missing required field never leaves a partial row.
            If PasswordListColumnSettings(0).GenericField10_Required = True Then
                If PasswordListColumnSettings(0).GenericField10_EncryptedField = True Then
                    If IsNothing(MyPassword.GenericField10) And (MyPassword.GenerateGenFieldPassword = False Or PasswordListColumnSettings(0).GenericField10_FieldType <> "3") Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField10 field is mandatory field and must have a value specified."), True)
                    End If
                Else
                    If IsNothing(MyPassword.GenericField10) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The GenericField10 field is mandatory field and must have a value specified."), True)
                    End If
                End If
            End If

            ' AccountTypeID is always an INSERT column, so the resolved ID, or "0", is stored even
            ' when the request omits it.
            CheckSQL = CheckSQL & "AccountTypeID, "
            ValuesSQL = ValuesSQL & "@AccountTypeID, "
            ' The required test looks at the supplied AccountTypeID, not at an ID resolved from
            ' the AccountType name.
            If IsNothing(MyPassword.AccountTypeID) And PasswordListColumnSettings(0).AccountType_Required = True Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The AccountTypeID field is mandatory field and must have a value specified."), True)
            End If

            ' Notes and URL follow the same optional-column rule as UserName and Description.
            If IsNothing(MyPassword.Notes) = False Then
                CheckSQL = CheckSQL & "Notes, "
                ValuesSQL = ValuesSQL & "@Notes, "
            Else
                If PasswordListColumnSettings(0).Notes_Required = True Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Notes field is mandatory field and must have a value specified."), True)
                End If
            End If

            If IsNothing(MyPassword.URL) = False Then
                CheckSQL = CheckSQL & "URL, "
                ValuesSQL = ValuesSQL & "@URL, "
            Else
                If PasswordListColumnSettings(0).URL_Required = True Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The URL field is mandatory field and must have a value specified."), True)
                End If
            End If

            ' Password is not an INSERT column; the UPDATE writes it once PasswordID exists. A
            ' required password is satisfied either by a value or by GeneratePassword.
            If PasswordListColumnSettings(0).Password_Required = True Then
                If IsNothing(MyPassword.Password) And MyPassword.GeneratePassword = False Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Password field is mandatory field and must have a value specified."), True)
                End If
            End If

            ' Expiry rules: a supplied date is inserted; otherwise a non-zero list default in
            ' SetExpiryDate adds the column with a computed date; only when neither exists does a
            ' required expiry give 400. The same branches decide below whether @ExpiryDate is
            ' bound, so the two places must stay identical.
            If IsNothing(MyPassword.ExpiryDate) = False Then
                CheckSQL = CheckSQL & "ExpiryDate, "
                ValuesSQL = ValuesSQL & "@ExpiryDate, "
            Else
                ' With a list default present, a required expiry is satisfied even when the
                ' request omits it.
                If PasswordListColumnSettings(0).ExpiryDate_Required = True And PasswordList(0).SetExpiryDate = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ExpiryDate field is mandatory field and must have a value specified."), True)
                ElseIf PasswordList(0).SetExpiryDate <> 0 Then
                    CheckSQL = CheckSQL & "ExpiryDate, "
                    ValuesSQL = ValuesSQL & "@ExpiryDate, "
                End If
            End If

            CheckSQL = CheckSQL & "EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, PasswordResetEnabled, ScriptID, PrivilegedAccountID, HeartbeatEnabled, HeartbeatSchedule, ValidationScriptID, HostID, ADDomainID, "
            ValuesSQL = ValuesSQL & "@EnablePasswordResetSchedule, @PasswordResetSchedule, @AddDaysToExpiryDate, @PasswordResetEnabled, @ScriptID, @PrivilegedAccountID, @HeartbeatEnabled, @HeartbeatSchedule, @ValidationScriptID, @HostID, @ADDomainID, "

            CheckSQL = CheckSQL & "AllowExport, "
            ValuesSQL = ValuesSQL & "@AllowExport, "

            ' GUID is last and closes the column list; the text reads INSERT INTO [Passwords]
            ' (Title, ..., PasswordListID, GUID) VALUES (@Title, ..., @PasswordListID, @GUID).
            CheckSQL = CheckSQL & "PasswordListID, GUID) "
            ValuesSQL = ValuesSQL & "@PasswordListID, @GUID) "

            ' Example with only Title and Notes supplied and no expiry default: SET NOCOUNT ON
            ' INSERT INTO [Passwords] (Title, AccountTypeID, Notes, EnablePasswordResetSchedule,
            ' ..., AllowExport, PasswordListID, GUID) VALUES (@Title, @AccountTypeID, @Notes, ...,
            ' @AllowExport, @PasswordListID, @GUID) SELECT @@IDENTITY SET NOCOUNT OFF.
            SQL = SQL & CheckSQL & ValuesSQL
            SQL = SQL & "SELECT @@IDENTITY "
            SQL = SQL & "SET NOCOUNT OFF"

            ' The command is built on MyConn2 before the connection is opened; parameters are
            ' attached below and it runs only inside the Using block.
            Dim MyCommand2 As New SqlCommand(SQL, MyConn2)

            ' Each optional parameter is added under the same IsNothing test that added its
            ' placeholder, so the placeholder and parameter sets match one to one.
            If IsNothing(MyPassword.Title) = False Then
                MyCommand2.Parameters.AddWithValue("@Title", MyPassword.Title)
            End If
            If IsNothing(MyPassword.UserName) = False Then
                MyCommand2.Parameters.AddWithValue("@UserName", MyPassword.UserName)
            End If
            If IsNothing(MyPassword.Description) = False Then
                MyCommand2.Parameters.AddWithValue("@Description", MyPassword.Description)
            End If
            ' AccountTypeID is bound unconditionally, matching its unconditional column above.
            MyCommand2.Parameters.AddWithValue("@AccountTypeID", AccountTypeID)
            If IsNothing(MyPassword.Notes) = False Then
                MyCommand2.Parameters.AddWithValue("@Notes", MyPassword.Notes)
            End If
            If IsNothing(MyPassword.URL) = False Then
                MyCommand2.Parameters.AddWithValue("@URL", MyPassword.URL)
            End If
            ' A supplied password is screened before anything is written: the bad-password lookup
            ' first, then the list's strength policy. A generated password is not screened here.
            If IsNothing(MyPassword.Password) = False Then

                ' Both flags start True so that a check which is skipped never blocks the add.
                Dim PoliciesOK As Boolean = True
                Dim BadPasswordOK As Boolean = True

                ' The bad-password lookup runs only when the list enables it and the system's
                ' BadPasswordStrengthIndicator setting is not 5; otherwise BadPasswordOK stays
                ' True.
                If PasswordList(0).PreventBadPasswordUse = True And SystemSettings.BadPasswordStrengthIndicator <> 5 Then
                    BadPasswordOK = Common.QueryBadPassword(MyPassword.Password)
                End If

                ' Check Password Strength against policy specified on Password List
                Dim PasswordStrengthPolicy As New List(Of PasswordStrengthPolicy)
                ' The list's PasswordStrengthPolicyID selects the policy, and only element 0 of
                ' the result is used.
                PasswordStrengthPolicy = Common.QueryPasswordStrengthPolicy(PasswordList(0).PasswordStrengthPolicyID)

                ' When compliance is mandatory, the score from GetPasswordStrength, computed with
                ' the policy's weightings, preferred length and minimum character counts, must
                ' reach PasswordStrengthCompliance. With a threshold of 60, a score of 59 sets
                ' PoliciesOK False and the add is refused; 60 passes. When compliance is not
                ' mandatory, PoliciesOK keeps its initial True.
                If PasswordStrengthPolicy(0).ComplianceMandatory = True Then
                    If Common.GetPasswordStrength(MyPassword.Password, PasswordStrengthPolicy(0).CalculationWeightings, PasswordStrengthPolicy(0).PreferredPasswordLength, PasswordStrengthPolicy(0).MinimumLowerCaseCharacters, PasswordStrengthPolicy(0).MinimumNumericCharacters, PasswordStrengthPolicy(0).MinimumSymbolCharacters, PasswordStrengthPolicy(0).MinimumUpperCaseCharacters, PasswordStrengthPolicy(0).RequiresUpperAndLowerCase) < PasswordStrengthPolicy(0).PasswordStrengthCompliance Then
                        PoliciesOK = False
                    Else
                        PoliciesOK = True
                    End If
                End If

                ' The bad-password test is reported before the strength test, so a password
                ' failing both gets the bad-password message.
                If BadPasswordOK = False Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The Password '" & MyPassword.Password & "' is deemed to be a 'Bad Password' and cannot be added."), True)
                End If

                If PoliciesOK = False Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The Password '" & MyPassword.Password & "' does not meet the minimum Password Strength Policy settings and cannot be added."), True)
                End If

            ElseIf MyPassword.GeneratePassword = True Then
                ' One password is generated from the list's generator. It is encrypted later in
                ' the UPDATE, and NewGeneratedPasswords(0) must still hold it when @Password is
                ' bound.
                NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
            End If

            If IsNothing(MyPassword.ExpiryDate) = False Then
                ' CDate parses the supplied text under the server's current culture, so the same
                ' string can mean different dates on differently configured servers, and text it
                ' cannot parse throws.
                MyCommand2.Parameters.AddWithValue("@ExpiryDate", CDate(MyPassword.ExpiryDate))
            Else
                If PasswordList(0).SetExpiryDate <> 0 Then
                    ' The default expiry is today's date plus the list's SetExpiryDate days: with
                    ' 90 set, a password added on day D expires on D + 90, with the time part
                    ' dropped by Now.Date.
                    MyCommand2.Parameters.AddWithValue("@ExpiryDate", Now.Date.AddDays(PasswordList(0).SetExpiryDate))
                End If
            End If
            ' Reset schedule, reset time and expiry day offset fall back to the list's values when
            ' the request omits them.
            If IsNothing(MyPassword.EnablePasswordResetSchedule) = False Then
                MyCommand2.Parameters.AddWithValue("@EnablePasswordResetSchedule", MyPassword.EnablePasswordResetSchedule)
            Else
                MyCommand2.Parameters.AddWithValue("@EnablePasswordResetSchedule", PasswordList(0).EnablePasswordResetSchedule)
            End If
            If IsNothing(MyPassword.PasswordResetSchedule) = False Then

                Dim ScheduleHour As String = ""
                Dim ScheduleMinute As String = ""
                ' Times are normalised to two-digit HH:MM. For example, "9:5" becomes "09:05".
                ' A value without a ":" is rejected as a bad request.
                Dim Schedule() As String = MyPassword.PasswordResetSchedule.Split(":")
                If Schedule.Length < 2 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PasswordResetSchedule value must be in the format HH:MM."), True)
                End If
                ' PadLeft only adds leading zeros; a part already two or more characters long,
                ' such as "123", is kept as it is.
                ScheduleHour = Schedule(0).ToString().PadLeft(2, "0")
                ScheduleMinute = Schedule(1).ToString().PadLeft(2, "0")
                MyCommand2.Parameters.AddWithValue("@PasswordResetSchedule", ScheduleHour & ":" & ScheduleMinute)
            Else
                ' Without a request value, the list's schedule string is bound unchanged, with no
                ' padding applied.
                MyCommand2.Parameters.AddWithValue("@PasswordResetSchedule", PasswordList(0).PasswordResetSchedule)
            End If
            If IsNothing(MyPassword.AddDaysToExpiryDate) = False Then
                MyCommand2.Parameters.AddWithValue("@AddDaysToExpiryDate", MyPassword.AddDaysToExpiryDate)
            Else
                MyCommand2.Parameters.AddWithValue("@AddDaysToExpiryDate", PasswordList(0).AddDaysToExpiryDate)
            End If
            ' PasswordResetEnabled, ScriptID, PrivilegedAccountID and HeartbeatEnabled always have
            ' a value because validation above set defaults for each of them.
            MyCommand2.Parameters.AddWithValue("@PasswordResetEnabled", PasswordResetEnabled)
            MyCommand2.Parameters.AddWithValue("@ScriptID", ScriptID)
            MyCommand2.Parameters.AddWithValue("@PrivilegedAccountID", PrivilegedAccountID)
            MyCommand2.Parameters.AddWithValue("@HeartbeatEnabled", SyncToAD)
            ' A supplied heartbeat time gets the same HH:MM padding as the reset schedule; for
            ' example "7:30" becomes "07:30".
            If IsNothing(MyPassword.HeartbeatSchedule) = False Then

                Dim ScheduleHour As String = ""
                Dim ScheduleMinute As String = ""
                Dim Schedule() As String = MyPassword.HeartbeatSchedule.Split(":")
                ScheduleHour = Schedule(0).ToString().PadLeft(2, "0")
                ScheduleMinute = Schedule(1).ToString().PadLeft(2, "0")
                MyCommand2.Parameters.AddWithValue("@HeartbeatSchedule", ScheduleHour & ":" & ScheduleMinute)

            Else

                ' With no heartbeat time given, one is generated from the host's operating system,
                ' which is "" when no host name was supplied, and then padded the same way.
                Dim RandomHeartbeatTime As String = Common.GenerateRandomHeartbeatTime(OperatingSystem)
                Dim ScheduleHour As String = ""
                Dim ScheduleMinute As String = ""
                Dim Schedule() As String = RandomHeartbeatTime.Split(":")
                ScheduleHour = Schedule(0).ToString().PadLeft(2, "0")
                ScheduleMinute = Schedule(1).ToString().PadLeft(2, "0")
                MyCommand2.Parameters.AddWithValue("@HeartbeatSchedule", ScheduleHour & ":" & ScheduleMinute)

            End If
            MyCommand2.Parameters.AddWithValue("@ValidationScriptID", ValidationScriptID)
            MyCommand2.Parameters.AddWithValue("@HostID", HostID)
            MyCommand2.Parameters.AddWithValue("@ADDomainID", ADDomainID)
            ' Export is allowed by default when the request does not say otherwise.
            If IsNothing(MyPassword.AllowExport) = False Then
                MyCommand2.Parameters.AddWithValue("@AllowExport", MyPassword.AllowExport)
            Else
                MyCommand2.Parameters.AddWithValue("@AllowExport", True)
            End If
            MyCommand2.Parameters.AddWithValue("@PasswordListID", MyPassword.PasswordListID)
            ' GUID is Crypto.GenerateHMACHash of the list ID, computed when the row is inserted.
            MyCommand2.Parameters.AddWithValue("@GUID", Crypto.GenerateHMACHash(MyPassword.PasswordListID))

            ' The Using block closes and disposes MyConn2 straight after the INSERT, which is why
            ' the UPDATE below needs a new connection.
            Using MyConn2
                MyConn2.Open()
                ' ExecuteScalar returns the SELECT @@IDENTITY value, the ID every later step is
                ' keyed on.
                PasswordID = CLng(MyCommand2.ExecuteScalar())
            End Using

            Dim MyConn As SqlConnection
            ' Fresh connection for the UPDATE; the INSERT's connection was disposed by its Using
            ' block.
            MyConn = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            ' The UPDATE needs a first assignment for the generic-field clauses to follow, because
            ' each clause begins with a comma. With no password to write, Deleted = 0 fills that
            ' role. Example: no password and only GenericField2 supplied gives UPDATE [Passwords]
            ' SET Deleted = 0 ,GenericField2 = @GenericField2 WHERE (PasswordID = @PasswordID) AND
            ' (PasswordListID = @PasswordListID).
            If IsNothing(MyPassword.Password) = False Or MyPassword.GeneratePassword = True Then
                CheckSQL = "UPDATE [Passwords] SET Password = @Password"
            Else
                CheckSQL = "UPDATE [Passwords] SET Deleted = 0"
            End If

            ' A type "3" field joins the UPDATE when a value is supplied or when
            ' GenerateGenFieldPassword asks for one; other types join only when a value is
            ' supplied. The same decision is repeated when parameters are bound further down, and
            ' the two must agree clause for clause.
            If PasswordListColumnSettings(0).GenericField1_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    ' The generation flag covers every type "3" field at once, so such a field is
                    ' written even when the request sent no value for it.
                    CheckSQL = CheckSQL & " ,GenericField1 = @GenericField1"
                Else
                    If IsNothing(MyPassword.GenericField1) = False Then
                        CheckSQL = CheckSQL & " ,GenericField1 = @GenericField1"
                    End If
                End If
            Else
                ' Non type "3" fields are written only when supplied; an omitted field keeps the
                ' column's default from the INSERT.
                If IsNothing(MyPassword.GenericField1) = False Then
                    CheckSQL = CheckSQL & " ,GenericField1 = @GenericField1"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField2_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField2 = @GenericField2"
                Else
                    If IsNothing(MyPassword.GenericField2) = False Then
                        CheckSQL = CheckSQL & " ,GenericField2 = @GenericField2"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField2) = False Then
                    CheckSQL = CheckSQL & " ,GenericField2 = @GenericField2"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField3_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField3 = @GenericField3"
                Else
                    If IsNothing(MyPassword.GenericField3) = False Then
                        CheckSQL = CheckSQL & " ,GenericField3 = @GenericField3"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField3) = False Then
                    CheckSQL = CheckSQL & " ,GenericField3 = @GenericField3"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField4_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField4 = @GenericField4"
                Else
                    If IsNothing(MyPassword.GenericField4) = False Then
                        CheckSQL = CheckSQL & " ,GenericField4 = @GenericField4"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField4) = False Then
                    CheckSQL = CheckSQL & " ,GenericField4 = @GenericField4"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField5_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField5 = @GenericField5"
                Else
                    If IsNothing(MyPassword.GenericField5) = False Then
                        CheckSQL = CheckSQL & " ,GenericField5 = @GenericField5"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField5) = False Then
                    CheckSQL = CheckSQL & " ,GenericField5 = @GenericField5"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField6_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField6 = @GenericField6"
                Else
                    If IsNothing(MyPassword.GenericField6) = False Then
                        CheckSQL = CheckSQL & " ,GenericField6 = @GenericField6"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField6) = False Then
                    CheckSQL = CheckSQL & " ,GenericField6 = @GenericField6"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField7_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField7 = @GenericField7"
                Else
                    If IsNothing(MyPassword.GenericField7) = False Then
                        CheckSQL = CheckSQL & " ,GenericField7 = @GenericField7"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField7) = False Then
                    CheckSQL = CheckSQL & " ,GenericField7 = @GenericField7"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField8_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField8 = @GenericField8"
                Else
                    If IsNothing(MyPassword.GenericField8) = False Then
                        CheckSQL = CheckSQL & " ,GenericField8 = @GenericField8"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField8) = False Then
                    CheckSQL = CheckSQL & " ,GenericField8 = @GenericField8"
                End If
            End If

            If PasswordListColumnSettings(0).GenericField9_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField9 = @GenericField9"
                Else
                    If IsNothing(MyPassword.GenericField9) = False Then
                        CheckSQL = CheckSQL & " ,GenericField9 = @GenericField9"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField9) = False Then
                    CheckSQL = CheckSQL & " ,GenericField9 = @GenericField9"
                End If
            End If

            ' Field 10 ends the SET list; the WHERE clause is appended directly after it.
            If PasswordListColumnSettings(0).GenericField10_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then
                    CheckSQL = CheckSQL & " ,GenericField10 = @GenericField10"
                Else
                    If IsNothing(MyPassword.GenericField10) = False Then
                        CheckSQL = CheckSQL & " ,GenericField10 = @GenericField10"
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField10) = False Then
                    CheckSQL = CheckSQL & " ,GenericField10 = @GenericField10"
                End If
            End If

            ' Both IDs are matched, so the UPDATE only touches the row just inserted into this
            ' list.
            CheckSQL = CheckSQL & " WHERE (PasswordID = @PasswordID) AND (PasswordListID = @PasswordListID)"

            ' The command text is final at this point; the parameter blocks below must bind
            ' exactly the placeholders it contains.
            Dim MyCommand As New SqlCommand(CheckSQL, MyConn)

            ' The password is bound here, before the generic-field blocks below reassign
            ' NewGeneratedPasswords, so index 0 still holds the main generated password. The
            ' plaintext is prefixed with the new PasswordID and the ¿ separator before
            ' AES_Encrypt, and the resulting bytes are bound directly, whereas generic fields are
            ' stored as hex strings.
            If IsNothing(MyPassword.Password) = False Then
                MyCommand.Parameters.AddWithValue("@Password", Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.Password))
            ElseIf IsNothing(MyPassword.Password) = True And MyPassword.GeneratePassword = True Then
                MyCommand.Parameters.AddWithValue("@Password", Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password))
            End If

            ' Generated type "3" values use the field's own generator and fall back to the list's
            ' generator when the field's generator ID is "". Each field makes its own
            ' GetRandomPassword call, so each generated field gets a separate result.
            If PasswordListColumnSettings(0).GenericField1_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    ' Example: field 1 has generator ID "" and the list's generator is used; if
                    ' field 2 names its own generator, that one is used for field 2 alone.
                    If PasswordListColumnSettings(0).GenericField1_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField1_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    ' Generic-field ciphertext is hex-encoded with Crypto.ToHexString before
                    ' binding, using the same PasswordID-and-separator prefix as the password.
                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField1", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField1) = False Then
                        ' Without generation, a supplied type "3" value is always encrypted,
                        ' whatever that field's EncryptedField setting says.
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField1)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField1", NewHexString)
                    End If
                End If
            Else
                ' Other field types are encrypted only when the list flags the field as encrypted.
                If IsNothing(MyPassword.GenericField1) = False Then
                    If PasswordListColumnSettings(0).GenericField1_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField1)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField1", NewHexString)
                    Else
                        ' Unencrypted fields are stored as the plain text the request supplied.
                        MyCommand.Parameters.AddWithValue("@GenericField1", MyPassword.GenericField1)
                    End If
                End If
            End If

            ' Field 2 follows the same three cases as field 1, keyed on its own FieldType,
            ' generator ID and EncryptedField settings; fields 3 to 10 repeat the pattern.
            If PasswordListColumnSettings(0).GenericField2_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField2_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField2_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField2", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField2) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField2)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField2", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField2) = False Then
                    If PasswordListColumnSettings(0).GenericField2_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField2)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField2", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField2", MyPassword.GenericField2)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField3_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField3_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField3_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField3", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField3) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField3)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField3", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField3) = False Then
                    If PasswordListColumnSettings(0).GenericField3_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField3)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField3", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField3", MyPassword.GenericField3)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField4_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField4_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField4_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField4", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField4) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField4)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField4", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField4) = False Then
                    If PasswordListColumnSettings(0).GenericField4_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField4)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField4", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField4", MyPassword.GenericField4)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField5_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField5_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField5_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField5", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField5) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField5)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField5", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField5) = False Then
                    If PasswordListColumnSettings(0).GenericField5_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField5)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField5", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField5", MyPassword.GenericField5)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField6_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField6_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField6_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField6", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField6) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField6)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField6", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField6) = False Then
                    If PasswordListColumnSettings(0).GenericField6_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField6)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField6", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField6", MyPassword.GenericField6)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField7_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField7_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField7_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField7", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField7) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField7)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField7", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField7) = False Then
                    If PasswordListColumnSettings(0).GenericField7_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField7)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField7", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField7", MyPassword.GenericField7)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField8_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField8_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField8_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField8", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField8) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField8)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField8", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField8) = False Then
                    If PasswordListColumnSettings(0).GenericField8_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField8)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField8", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField8", MyPassword.GenericField8)
                    End If
                End If
            End If

            If PasswordListColumnSettings(0).GenericField9_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField9_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField9_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField9", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField9) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField9)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField9", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField9) = False Then
                    If PasswordListColumnSettings(0).GenericField9_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField9)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField9", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField9", MyPassword.GenericField9)
                    End If
                End If
            End If

            ' Field 10's binding mirrors its clause in the UPDATE text; a binding without its
            ' clause, or a clause without its binding, makes the command fail.
            If PasswordListColumnSettings(0).GenericField10_FieldType = "3" Then
                If MyPassword.GenerateGenFieldPassword = True Then

                    If PasswordListColumnSettings(0).GenericField10_PasswordGeneratorID = "" Then
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    Else
                        NewGeneratedPasswords = Common.GetRandomPassword(PasswordListColumnSettings(0).GenericField10_PasswordGeneratorID, 1, MyPassword.PasswordListID)
                    End If

                    Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & NewGeneratedPasswords(0).Password)
                    Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                    MyCommand.Parameters.AddWithValue("@GenericField10", NewHexString)

                Else
                    If IsNothing(MyPassword.GenericField10) = False Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField10)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField10", NewHexString)
                    End If
                End If
            Else
                If IsNothing(MyPassword.GenericField10) = False Then
                    If PasswordListColumnSettings(0).GenericField10_EncryptedField = True Then
                        Dim GrabBytes As Byte() = Crypto.AES_Encrypt(PasswordID & "¿" & MyPassword.GenericField10)
                        Dim NewHexString As String = Crypto.ToHexString(GrabBytes)
                        MyCommand.Parameters.AddWithValue("@GenericField10", NewHexString)
                    Else
                        MyCommand.Parameters.AddWithValue("@GenericField10", MyPassword.GenericField10)
                    End If
                End If
            End If

            ' Both keys are bound for every shape of the UPDATE, since both appear in its WHERE
            ' clause.
            MyCommand.Parameters.AddWithValue("@PasswordID", PasswordID)
            MyCommand.Parameters.AddWithValue("@PasswordListID", MyPassword.PasswordListID)

            ' Only here does the encrypted data reach the row; a failure at this point leaves the
            ' row from the INSERT in place without its password and generic fields.
            Using MyConn
                MyConn.Open()
                MyCommand.ExecuteNonQuery()
            End Using

            Dim Password As New List(Of Password)
            ' The row is read back to supply the response body and the values for notification,
            ' history and audit; the False, False flags differ from those GetPassword passes.
            Password = Common.QueryPassword(PasswordID, MyPassword.APIKey, False, False)

            ' Subscribers are notified before history and audit are written.
            Common.NotifySubscribers("Password Added", MyPassword.PasswordListID, PasswordList(0).PasswordList, Password(0).PasswordID, Password(0).Title, "Passwordstate", "Web API")
            ' History receives the password prefixed with PasswordID and the ¿ separator, the same
            ' shape as the plaintext that was encrypted, together with the read-back field values.
            Common.AddPasswordHistory(MyPassword.PasswordListID, Password(0).Title, Password(0).UserName, Password(0).Description, Password(0).GenericField1, Password(0).GenericField2, Password(0).GenericField3, Password(0).GenericField4, Password(0).GenericField5, Password(0).GenericField6, Password(0).GenericField7, Password(0).GenericField8, Password(0).GenericField9, Password(0).GenericField10, Password(0).AccountTypeID, Password(0).Notes, Password(0).URL, Password(0).PasswordID & "¿" & Password(0).Password, Password(0).ExpiryDate, PasswordList(0).PasswordList, Password(0).PasswordID, "WebAPI", "Passwordstate", "Web API")

            Dim AuditDetails As String = ""
            Dim AuditTitle As String = Password(0).Title
            Dim AuditDescription As String = Password(0).Description
            Dim AuditUsername As String = Password(0).UserName
            Dim AuditTitleSummary As String = ""

            ' Example: Title "Web", UserName "admin", Description "" in list "Servers" gives "The
            ' Web API (WebAPI) added the new Password 'Web' (Servers). (Title = Web, UserName =
            ' admin)."; empty UserName or Description parts are left out.
            AuditDetails = "The Web API (WebAPI) added the new Password '" & AuditTitle & "' (" & PasswordList(0).PasswordList & "). "
            AuditTitleSummary = "(Title = " + AuditTitle
            If AuditUsername <> "" Then
                AuditTitleSummary = AuditTitleSummary & ", UserName = " & AuditUsername
            End If
            If AuditDescription <> "" Then
                AuditTitleSummary = AuditTitleSummary & ", Description = " & AuditDescription
            End If
            AuditDetails = AuditDetails & AuditTitleSummary & ")."
            ' The audit is tied to both the list and the new PasswordID.
            Common.AddAuditing("Password Added", AuditDetails, MyPassword.PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

            ' Create a response message to send back to the client, and to set the location
            Dim response As HttpResponseMessage = Request.CreateResponse(HttpStatusCode.Created, Password(0))
            response.Headers.Location = New Uri(Request.RequestUri, "/api/passwords/" & PasswordID & "?apikey=" & MyPassword.APIKey)
            Return response
        Else
            ' Passive-node branch: the request is answered 403 and no data is changed.
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        End If
        ' Reached only on the passive-node path, after the 403 response has been raised.
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates a password or queues a reset for it, depending on the stored row. When the row has
    ''' resets enabled and the request carries a new or generated password, the change goes to
    ''' Common.QueueNewResetTask and the response lists the queued entries. Otherwise
    ''' Common.UpdatePassword applies it, to the row alone or to every row sharing its LinkID, and
    ''' the response lists what UpdatePassword returned.
    ''' </summary>
    Public Function Put(MyPassword As PasswordPut) As HttpResponseMessage

        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim AllowedToAccess As Boolean = True
        Dim CheckADPassword As String = ""
        Dim CheckSQL As String = ""
        Dim SQL As String = ""
        Dim AllowedIPAddresses As String = ""
        Dim Allow1 As String = ""
        Dim Allow2 As String = ""
        Dim Allow3 As String = ""
        Dim Allow4 As String = ""
        Dim Allow5 As String = ""
        Dim Allow6 As String = ""
        Dim PasswordResetEnabled As Boolean = Nothing
        Dim SyncToAD As Boolean = Nothing
        ' ResetPassword records whether the request asks for a new password; ResetQueued records
        ' whether any row took the reset-queue branch and so picks the response shape.
        Dim ResetPassword As Boolean = False
        Dim ResetQueued As Boolean = False
        Dim PasswordListID As Integer = 0
        Dim PasswordList As String = ""
        Dim PasswordID As Integer = 0
        Dim AccountType As String = ""
        Dim TreePath As String = ""
        Dim LinkID As String = ""
        Dim CurrentPassword As String = ""
        Dim NewPassword As String = ""
        Dim APIKeyValid As Boolean = False
        Dim DeleteAPIKey As Boolean = Nothing
        Dim UpdateAPIKey As Boolean = Nothing
        Dim AddAPIKey As Boolean = Nothing
        Dim QueryAPIKey As Boolean = Nothing
        Dim ResetPasswordAPIKey As Boolean = Nothing
        Dim UsersAPIKey As Boolean = Nothing
        Dim IsActiveDirectory As Boolean = False
        Dim ADDomainNetBIOS As String = ""
        Dim FullyQualifiedDomainName As String = ""
        Dim TitleNew As String = ""
        Dim UserNameNew As String = ""
        Dim DescriptionNew As String = ""
        Dim GenericField1New As Object
        Dim GenericField2New As Object
        Dim GenericField3New As Object
        Dim GenericField4New As Object
        Dim GenericField5New As Object
        Dim GenericField6New As Object
        Dim GenericField7New As Object
        Dim GenericField8New As Object
        Dim GenericField9New As Object
        Dim GenericField10New As Object
        Dim NotesNew As String = ""
        Dim URLNew As String = ""
        Dim ExpiryDateNew As Object

        ' Like Post, Put refuses to change data on a passive node.
        If Common.PassiveNode = False Then

            ' First query PasswordListID from PasswordID

            If IsNothing(MyPassword) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
            End If

            If IsNothing(MyPassword.PasswordID) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PasswordID value is missing and must be specified."), True)
            End If

            ' The key is validated against the list that owns the password, so the list ID is
            ' looked up from PasswordID before any key check.
            PasswordListID = Common.QueryPasswordListID(MyPassword.PasswordID)

            ' Header key first, body key only when no header is sent, as in Post.
            If Request.Headers.Contains("APIKey") Then

                Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
                If Common.ValidateAPIKey(PasswordListID, APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", MyPassword.PasswordID), True)
                End If
            Else

                If Common.ValidateAPIKey(PasswordListID, MyPassword.APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", MyPassword.PasswordID), True)
                End If
            End If

            ' Same positional flag string as in Post; here index 1, the update permission, is the
            ' one enforced.
            Dim APIKeySettings() As String = Common.QueryAPIKeySettings(PasswordListID).Split(":")
            QueryAPIKey = APIKeySettings(0)
            UpdateAPIKey = APIKeySettings(1)
            AddAPIKey = APIKeySettings(2)
            DeleteAPIKey = APIKeySettings(3)
            ResetPasswordAPIKey = APIKeySettings(4)
            UsersAPIKey = APIKeySettings(5)

            ' A key whose list forbids updates is answered 403 before the row is read.
            If UpdateAPIKey = False Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The API Key Settings for the Password List with ID '{0}' prevents Updating of Passwords for this Password List.", PasswordListID), True)
            End If

            ' A password change is requested either by supplying Password or by setting
            ' GeneratePassword.
            If IsNothing(MyPassword.Password) = False Then
                ResetPassword = True
            Else
                If MyPassword.GeneratePassword = True Then
                    ResetPassword = True
                End If
            End If

            Dim PasswordListDetails As New List(Of PasswordList)
            PasswordListDetails = Common.QueryPasswordList(PasswordListID, MyPassword.APIKey, False, False, False)

            Common.UpdatePasswordResetAndValidationFields(MyPassword)

            ' Both lists start empty, so whichever is returned can be an empty list when no row is
            ' processed.
            Dim NewPasswords As New List(Of Password)
            Dim PasswordsQueued As New List(Of PasswordQueued)

            Dim MyConn As SqlConnection
            MyConn = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' MyConn stays open for the whole read loop; the linked-row query inside the loop uses
            ' its own connection.
            Using MyConn
                MyConn.Open()

                Dim MyCommand As New SqlCommand(SQL, MyConn)

                ' One row joins the password with its list, column settings, account type, domain
                ' and host, so the reset branch has every value QueueNewResetTask needs from a
                ' single read.
                SQL = "SELECT Passwords.*, AccountTypes.AccountType, PasswordListColumnSettings.*, PasswordLists.PasswordList, PasswordLists.PasswordGeneratorID, PasswordLists.TreePath, PasswordLists.APIAllowedIPRanges, PasswordLists.AddDaysToExpiryDate AS PasswordListAddDaysToExpiryDate, ADDomains.ADDomainNetBIOS, ADDomains.ADDomainLDAP, ADDomains.FQDN, "
                SQL = SQL & "Hosts.HostName, Hosts.HostType, Hosts.OperatingSystem, Hosts.SQLInstanceName, Hosts.DatabasePortNumber, Hosts.RemoteConnectionPortNumber "
                SQL = SQL & "FROM [Passwords] "
                SQL = SQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                ' Outer joins keep the password row when column settings, account type, domain or
                ' host are absent; their columns then read as DBNull, which ToString turns into
                ' "".
                SQL = SQL & "FULL OUTER JOIN [PasswordListColumnSettings] ON Passwords.PasswordListID = PasswordListColumnSettings.PasswordListID "
                SQL = SQL & "FULL OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
                SQL = SQL & "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                SQL = SQL & "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                SQL = SQL & "WHERE (Passwords.PasswordID = @PasswordID)"

                Dim MyCommand2 As New SqlCommand(SQL, MyConn)
                MyCommand2.Parameters.AddWithValue("@PasswordID", MyPassword.PasswordID)
                ' The reader is disposed after the loop; MyConn is closed by the Using block.
                Dim MyDR As SqlDataReader = MyCommand2.ExecuteReader
                If MyDR.HasRows Then
                    Do While MyDR.Read

                        ' Per-list allowed ranges are stored encrypted. An empty decrypted value
                        ' means the list sets no ranges and access is allowed; non-empty ranges
                        ' are tested with
                        ' AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList.
                        AllowedIPAddresses = Crypto.AES_Decrypt(Common.CheckNullByte(MyDR("APIAllowedIPRanges")))
                        If AllowedIPAddresses <> "" Then
                            If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(AllowedIPAddresses) Then
                                AllowedToAccess = True
                            Else
                                AllowedToAccess = False
                            End If
                        Else
                            AllowedToAccess = True
                        End If

                        If AllowedToAccess = False Then
                            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
                        End If

                        ' The reset branch needs both the stored PasswordResetEnabled flag and a
                        ' requested password change; a request that only edits other fields on a
                        ' reset-enabled row takes the plain update branch.
                        If MyDR("PasswordResetEnabled") = "True" And ResetPassword = True Then

                            ' ResetQueued is never set back to False, so once any row is queued
                            ' the response is the queued list.
                            ResetQueued = True
                            Dim ResetPasswordTo As String = ""
                            Dim TaskID As String = ""

                            Dim Allow() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow11() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow12() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow13() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow14() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow15() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow16() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow17() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow18() As String = New String() {"", "", "", "", "", "", "", ""}
                            Dim Allow19() As String = New String() {"", "", "", "", "", "", "", ""}

                            ' Each field's settings string is split on ";" and element 7 is handed
                            ' to ExtractGenericFieldValue, so every settings string needs at least
                            ' eight segments. The Split results replace the eight-element arrays
                            ' declared above.
                            Allow = MyDR("GenericField1_Settings").ToString().Split(";")
                            Allow11 = MyDR("GenericField2_Settings").ToString().Split(";")
                            Allow12 = MyDR("GenericField3_Settings").ToString().Split(";")
                            Allow13 = MyDR("GenericField4_Settings").ToString().Split(";")
                            Allow14 = MyDR("GenericField5_Settings").ToString().Split(";")
                            Allow15 = MyDR("GenericField6_Settings").ToString().Split(";")
                            Allow16 = MyDR("GenericField7_Settings").ToString().Split(";")
                            Allow17 = MyDR("GenericField8_Settings").ToString().Split(";")
                            Allow18 = MyDR("GenericField9_Settings").ToString().Split(";")
                            Allow19 = MyDR("GenericField10_Settings").ToString().Split(";")

                            ' The stored password is decrypted and passed through
                            ' ExtractPasswordValue; the result is reported to the reset task and
                            ' in the response as the current password.
                            CurrentPassword = Common.ExtractPasswordValue("Passwords", "PasswordID", MyDR("PasswordID"), "Password", Crypto.AES_Decrypt(Common.CheckNullByte(MyDR("Password"))))

                            If IsNothing(MyPassword.Password) = False Then
                                ' Reset the new Password to what was passed in
                                NewPassword = MyPassword.Password
                            Else
                                ' Was a request to generate a new Password on Password List level
                                Dim NewPasswords1 As New List(Of GeneratePassword)
                                ' Generation uses the list's generator read from the joined row
                                ' and produces a single password.
                                NewPassword = Common.GetRandomPassword(MyDR("PasswordGeneratorID"), 1, MyDR("PasswordListID"))(0).Password
                            End If

                            ' Lower-casing makes this comparison case-insensitive, so any
                            ' capitalisation of the directory type name sets IsActiveDirectory.
                            If MyDR("AccountType").ToString().ToLower() = "active directory" Then
                                IsActiveDirectory = True
                            End If

                            ' Each value passed to the reset task is the request's value when
                            ' supplied and the stored value otherwise. Example: a request carrying
                            ' only Title "New" queues Title "New" with the stored UserName,
                            ' Description, fields, notes, URL and expiry.
                            If IsNothing(MyPassword.Title) = False Then
                                TitleNew = MyPassword.Title
                            Else
                                TitleNew = MyDR("Title").ToString()
                            End If

                            If IsNothing(MyPassword.UserName) = False Then
                                UserNameNew = MyPassword.UserName
                            Else
                                UserNameNew = MyDR("UserName").ToString()
                            End If

                            If IsNothing(MyPassword.Description) = False Then
                                DescriptionNew = MyPassword.Description
                            Else
                                DescriptionNew = MyDR("Description").ToString()
                            End If

                            ' Stored generic values go through ExtractGenericFieldValue with the
                            ' row's PasswordID, a field label and that field's settings element 7.
                            If IsNothing(MyPassword.GenericField1) = False Then
                                GenericField1New = MyPassword.GenericField1
                            Else
                                GenericField1New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField1").ToString(), "Generic Field 1", Allow(7))
                            End If
                            If IsNothing(MyPassword.GenericField2) = False Then
                                GenericField2New = MyPassword.GenericField2
                            Else
                                GenericField2New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField2").ToString(), "Generic Field 2", Allow11(7))
                            End If
                            If IsNothing(MyPassword.GenericField3) = False Then
                                GenericField3New = MyPassword.GenericField3
                            Else
                                GenericField3New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField3").ToString(), "Generic Field 3", Allow12(7))
                            End If
                            If IsNothing(MyPassword.GenericField4) = False Then
                                GenericField4New = MyPassword.GenericField4
                            Else
                                GenericField4New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField4").ToString(), "Generic Field 4", Allow13(7))
                            End If
                            If IsNothing(MyPassword.GenericField5) = False Then
                                GenericField5New = MyPassword.GenericField5
                            Else
                                GenericField5New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField5").ToString(), "Generic Field 5", Allow14(7))
                            End If
                            If IsNothing(MyPassword.GenericField6) = False Then
                                GenericField6New = MyPassword.GenericField6
                            Else
                                GenericField6New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField6").ToString(), "Generic Field 6", Allow15(7))
                            End If
                            If IsNothing(MyPassword.GenericField7) = False Then
                                GenericField7New = MyPassword.GenericField7
                            Else
                                GenericField7New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField7").ToString(), "Generic Field 7", Allow16(7))
                            End If
                            If IsNothing(MyPassword.GenericField8) = False Then
                                GenericField8New = MyPassword.GenericField8
                            Else
                                GenericField8New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField8").ToString(), "Generic Field 8", Allow17(7))
                            End If
                            If IsNothing(MyPassword.GenericField9) = False Then
                                GenericField9New = MyPassword.GenericField9
                            Else
                                GenericField9New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField9").ToString(), "Generic Field 9", Allow18(7))
                            End If
                            If IsNothing(MyPassword.GenericField10) = False Then
                                GenericField10New = MyPassword.GenericField10
                            Else
                                GenericField10New = Common.ExtractGenericFieldValue(MyDR("PasswordID"), MyDR("GenericField10").ToString(), "Generic Field 10", Allow19(7))
                            End If
                            If IsNothing(MyPassword.Notes) = False Then
                                NotesNew = MyPassword.Notes
                            Else
                                NotesNew = MyDR("Notes").ToString()
                            End If
                            If IsNothing(MyPassword.URL) = False Then
                                URLNew = MyPassword.URL
                            Else
                                URLNew = MyDR("URL").ToString()
                            End If
                            If IsNothing(MyPassword.ExpiryDate) = False Then
                                ExpiryDateNew = MyPassword.ExpiryDate
                            Else
                                ' ExpiryDateNew is an Object, so a DBNull expiry from the column
                                ' is passed on as it is.
                                ExpiryDateNew = MyDR("ExpiryDate")
                            End If

                            ' The task receives the merged values plus the row's account, host and
                            ' domain details; this method itself does not write the merged values
                            ' to the Passwords row.
                            Common.QueueNewResetTask(MyDR("PasswordID"), TitleNew, UserNameNew, DescriptionNew, ExpiryDateNew, URLNew, NewPassword, CurrentPassword, GenericField1New, GenericField2New, GenericField3New, GenericField4New, GenericField5New, GenericField6New, GenericField7New, GenericField8New, GenericField9New, GenericField10New, MyDR("AccountTypeID").ToString(), MyDR("AccountType").ToString(), NotesNew, MyDR("PasswordListID"), MyDR("PasswordList").ToString(), MyDR("TreePath").ToString(), IsActiveDirectory, MyDR("ADDomainNetBIOS").ToString(), MyDR("FQDN").ToString(), MyDR("ADDomainLDAP").ToString(), False, MyDR("ScriptID").ToString(), MyDR("PrivilegedAccountID").ToString(), MyDR("HostID").ToString(), MyDR("HostName").ToString(), MyDR("HostType").ToString(), MyDR("OperatingSystem").ToString(), MyDR("SQLInstanceName").ToString(), MyDR("DatabasePortNumber").ToString(), MyDR("RemoteConnectionPortNumber").ToString(), SystemSettings.DelayPasswordResetTasks)

                            ' Each queued row adds an entry reporting its current and new
                            ' password; this list becomes the response when ResetQueued is True.
                            Dim MyPasswordQueued As New PasswordQueued()
                            MyPasswordQueued.PasswordID = MyDR("PasswordID")
                            MyPasswordQueued.Status = "Password Queued for Reset(s). Check auditing data, or UI for results."
                            MyPasswordQueued.CurrentPassword = CurrentPassword
                            MyPasswordQueued.NewPassword = NewPassword
                            PasswordsQueued.Add(MyPasswordQueued)

                        Else
                            ' The update branch copies identifying values from the row; they are
                            ' overwritten if the reader returns further rows.
                            PasswordListID = MyDR("PasswordListID")
                            PasswordList = MyDR("PasswordList").ToString()
                            PasswordID = MyDR("PasswordID")
                            TitleNew = MyDR("Title").ToString()
                            UserNameNew = MyDR("UserName").ToString()
                            TreePath = MyDR("TreePath").ToString()
                            ' LinkID decides below between updating this row alone and updating
                            ' every row linked to it.
                            LinkID = MyDR("LinkID").ToString()
                            UserNameNew = MyDR("UserName").ToString()
                            AccountType = MyDR("AccountType").ToString()

                            ' The current password is decrypted the same way as in the reset
                            ' branch.
                            CurrentPassword = Common.ExtractPasswordValue("Passwords", "PasswordID", MyDR("PasswordID"), "Password", Crypto.AES_Decrypt(Common.CheckNullByte(MyDR("Password"))))

                            Dim PathToLocation As String = ""
                            ' Example: TreePath "\" and list "Windows" give "\Windows"; TreePath
                            ' "\Root\Servers" gives "\Root\Servers\Windows". The test avoids a
                            ' doubled backslash at the root.
                            If MyDR("TreePath").ToString() = "\" Then
                                PathToLocation = MyDR("TreePath").ToString() & MyDR("PasswordList").ToString()
                            Else
                                PathToLocation = MyDR("TreePath").ToString() & "\" & MyDR("PasswordList").ToString()
                            End If

                            ' A linked password updates every row sharing its LinkID, this one
                            ' included. MyDR is still reading on MyConn, so the linked query gets
                            ' its own connection.
                            If LinkID <> "" Then
                                Using MyConn2 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                                    MyConn2.Open()

                                    Dim MyCommand3 As New SqlCommand(SQL, MyConn2)

                                    SQL = "SELECT Passwords.PasswordID, Passwords.Title, Passwords.UserName, Passwords.Password, PasswordLists.PasswordList, Passwords.PasswordListID "
                                    SQL = SQL & "FROM [Passwords] "
                                    SQL = SQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                                    SQL = SQL & "WHERE (Passwords.LinkID = @LinkID)"

                                    Dim MyCommand4 As New SqlCommand(SQL, MyConn2)
                                    MyCommand4.Parameters.AddWithValue("@LinkID", LinkID)
                                    Dim MyDR2 As SqlDataReader = MyCommand4.ExecuteReader
                                    If MyDR2.HasRows Then
                                        Do While MyDR2.Read
                                            ' MyPassword.PasswordID is overwritten with each
                                            ' linked row's ID before UpdatePassword, so the
                                            ' request object ends pointing at the last linked row
                                            ' and NewPasswords keeps only the last call's result.
                                            MyPassword.PasswordID = MyDR2("PasswordID")
                                            NewPasswords = Common.UpdatePassword(MyPassword)
                                        Loop
                                    End If
                                    MyDR2.Dispose()
                                End Using

                            Else
                                ' Unlinked rows go to UpdatePassword with the request as received.
                                NewPasswords = Common.UpdatePassword(MyPassword)
                            End If

                        End If

                    Loop
                End If
                ' The reader is disposed before the Using block closes MyConn.
                MyDR.Dispose()
            End Using

            ' ResetQueued picks the body: the queued list when any row was queued, the update
            ' results otherwise. If PasswordID matched no row, neither branch ran and an empty
            ' NewPasswords list is returned with 200.
            If ResetQueued = False Then
                Dim response As HttpResponseMessage = Request.CreateResponse(HttpStatusCode.OK, NewPasswords)
                Return response
            Else
                Dim response As HttpResponseMessage = Request.CreateResponse(HttpStatusCode.OK, PasswordsQueued)
                Return response
            End If

        Else
            ' Passive-node branch, answered 403 with nothing changed.
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        End If

        Return Nothing
    End Function

#End Region

#Region "Get All Entries for a specific Password List"

    ''' <summary>
    ''' Returns every entry of password list id, with the key taken from the query string. QueryAll
    ''' is not used in the body; its presence in the request is what lets Web API pick this overload
    ''' over the single-password GetPassword. ExcludePassword and PreventAuditing are passed on to
    ''' Common.QueryPasswords.
    ''' </summary>
    Public Function GetPasswords(ByVal id As Integer, ByVal APIKey As String, ByVal QueryAll As String, Optional ByVal ExcludePassword As Boolean = False, Optional ByVal PreventAuditing As Boolean = False) As IEnumerable(Of Password)

        Common.CheckMaintenanceMode()

        ' Same query-string key rule as the single-password GET.
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' A caller may suppress audit records only when the system setting allows it; otherwise
        ' the request is answered 403.
        If SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' The True flag is passed to Common.QueryPasswords unchanged, the same position
        ' GetPassword fills with True.
        Dim MyPasswords = Common.QueryPasswords(id, APIKey, PreventAuditing, True, ExcludePassword)

        Return MyPasswords

    End Function

    ''' <summary>
    ''' Header variant of the list query; identical apart from reading APIKey from the header after
    ''' a presence test.
    ''' </summary>
    Public Function GetPasswords(ByVal id As Integer, ByVal QueryAll As String, Optional ByVal ExcludePassword As Boolean = False, Optional ByVal PreventAuditing As Boolean = False) As IEnumerable(Of Password)

        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' The message here names the PasswordListID, since id is a list ID in this overload.
        If Not (Request.Headers.Contains("APIKey")) Then

            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", id), True)

        End If

        If SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' Read only after the presence test above, so GetValues never meets a missing header.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
        Dim MyPasswords = Common.QueryPasswords(id, APIKey, PreventAuditing, True, ExcludePassword)

        Return MyPasswords

    End Function

    ''' <summary>
    ''' Key-only overload: with no id parameter, Web API routes requests carrying just APIKey and
    ''' QueryAll here, and the result is the PasswordsAll list from Common.QueryAllPasswords.
    ''' </summary>
    Public Function GetPasswords(ByVal APIKey As String, ByVal QueryAll As String, Optional ByVal PreventAuditing As Boolean = False) As IEnumerable(Of PasswordsAll)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        If SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If
        ' The key goes to Common.QueryAllPasswords without a list ID, so validation is left to
        ' that call.
        Dim MyPasswords = Common.QueryAllPasswords(APIKey, PreventAuditing)
        Return MyPasswords

    End Function

    ''' <summary>
    ''' Header variant of the key-only query; its missing-key message names no ID because none is
    ''' involved.
    ''' </summary>
    Public Function GetPasswords(ByVal QueryAll As String, Optional ByVal PreventAuditing As Boolean = False) As IEnumerable(Of PasswordsAll)

        Common.CheckMaintenanceMode()

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        If Not (Request.Headers.Contains("APIKey")) Then

            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key. Please ensure a valid API Key is specified in the URL or HTTP Header Request."), True)

        End If

        If SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' The header value is read inline after the presence test and passed straight to
        ' QueryAllPasswords.
        Dim MyPasswords = Common.QueryAllPasswords(Request.Headers.GetValues("APIKey").FirstOrDefault(), PreventAuditing)
        Return MyPasswords

    End Function

#End Region

#Region "Shared Functions"

    ''' <summary>
    ''' Finds the password with its list, then applies the list's IP ranges and the key check before
    ''' any removal. With linked-delete sync on and a LinkID present, every password sharing that
    ''' LinkID, the requested one included, goes through the same removal; otherwise only the
    ''' requested ID. An ID with no matching row gives 404, and success returns 204 No Content with
    ''' no body.
    ''' </summary>
    Public Function PreparePasswordDelete(ByVal id As Integer, ByVal APIKey As String, ByVal MoveToRecycleBin As Boolean) As HttpResponseMessage

        Dim SQL As String = ""
        Dim AllowedToAccess As Boolean = True
        Dim AllowedIPAddresses As String = ""

        ' The Using block keeps MyConn open while the loop below removes rows on other
        ' connections.
        Using MyConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            MyConn.Open()

            SQL = "SELECT Passwords.Title, Passwords.UserName, Passwords.Description, Passwords.LinkID, PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.APIAllowedIPRanges "
            SQL = SQL & "FROM [Passwords] "
            SQL = SQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL = SQL & "WHERE (Passwords.PasswordID = @PasswordID)"

            Dim MyCommand As New SqlCommand(SQL, MyConn)
            MyCommand.Parameters.AddWithValue("@PasswordID", id)
            ' The INNER JOIN means a password is found only together with its list, whose ID the
            ' key is validated against.
            Dim MyDR As SqlDataReader = MyCommand.ExecuteReader
            If MyDR.HasRows Then
                Do While MyDR.Read

                    ' Same per-list IP-range test as in Put: encrypted ranges, empty meaning no
                    ' restriction.
                    AllowedIPAddresses = Crypto.AES_Decrypt(Common.CheckNullByte(MyDR("APIAllowedIPRanges")))
                    If AllowedIPAddresses <> "" Then
                        If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(AllowedIPAddresses) Then
                            AllowedToAccess = True
                        Else
                            AllowedToAccess = False
                        End If
                    Else
                        AllowedToAccess = True
                    End If

                    If AllowedToAccess = False Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
                    End If

                    ' A missing key is rejected before ValidateAPIKey is called. The key is
                    ' checked against the list found for this password, so a valid key for a
                    ' different list still fails.
                    If IsNothing(APIKey) Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", id), True)
                    ElseIf Common.ValidateAPIKey(MyDR("PasswordListID").ToString(), APIKey) = 0 Then
                        Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", id), True)
                    End If

                    ' Linked deletion applies only when the system setting is on and the row
                    ' actually has a LinkID.
                    If SystemSettings.SyncLinkedPasswordDeleteStatus = True And MyDR("LinkID").ToString() <> "" Then

                        Using MyConn2 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            MyConn2.Open()

                            SQL = "SELECT Passwords.PasswordID, Passwords.Title, Passwords.UserName, Passwords.Description, Passwords.LinkID, PasswordLists.PasswordListID, PasswordLists.PasswordList "
                            SQL = SQL & "FROM [Passwords] "
                            SQL = SQL & "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                            SQL = SQL & "WHERE (Passwords.LinkID = @LinkID)"

                            Dim MyCommand2 As New SqlCommand(SQL, MyConn2)
                            ' The LinkID is read from MyDR while it is still open, and the linked
                            ' rows are read on MyConn2.
                            MyCommand2.Parameters.AddWithValue("@LinkID", MyDR("LinkID").ToString())
                            Dim MyDR2 As SqlDataReader = MyCommand2.ExecuteReader
                            If MyDR2.HasRows Then
                                Do While MyDR2.Read
                                    ' MoveToRecycleBin applies to every linked row alike; each
                                    ' row's own ID, list and names are passed.
                                    If MoveToRecycleBin = True Then
                                        MovePasswordToRecycleBin(MyDR2("PasswordID").ToString(), MyDR2("Title").ToString(), MyDR2("PasswordList").ToString(), CInt(MyDR2("PasswordListID").ToString()), MyDR2("UserName").ToString(), MyDR2("Description").ToString())
                                    Else
                                        DeletePassword(MyDR2("PasswordID").ToString(), MyDR2("Title").ToString(), MyDR2("PasswordList").ToString(), CInt(MyDR2("PasswordListID").ToString()), MyDR2("LinkID").ToString(), MyDR2("UserName").ToString(), MyDR2("Description").ToString())
                                    End If
                                Loop
                            End If
                            MyDR2.Dispose()
                        End Using

                    Else

                        ' The requested ID is used directly here, with list details from the row
                        ' just read.
                        If MoveToRecycleBin = True Then
                            MovePasswordToRecycleBin(CStr(id), MyDR("Title").ToString(), MyDR("PasswordList").ToString(), CInt(MyDR("PasswordListID").ToString()), MyDR("UserName").ToString(), MyDR("Description").ToString())
                        Else
                            DeletePassword(CStr(id), MyDR("Title").ToString(), MyDR("PasswordList").ToString(), CInt(MyDR("PasswordListID").ToString()), MyDR("LinkID").ToString(), MyDR("UserName").ToString(), MyDR("Description").ToString())
                        End If

                    End If

                Loop
            Else
                ' Reached when the query returns no row for the ID.
                Common.ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordID '{0}' either not found in database, or could possibly be stored in Recycle Bin.", id), True)
            End If
            MyDR.Dispose()
        End Using

        ' Returned only when every check above passed and the removals ran.
        Return New HttpResponseMessage(HttpStatusCode.NoContent)

    End Function

    ''' <summary>
    ''' Soft delete: dependent rows in nine tables are removed, privileged accounts referencing the
    ''' password are detached by setting their PasswordID to 0, and the password row is kept with
    ''' Deleted = 1. Subscribers are notified first and the audit is written last. Each statement
    ''' opens and closes the same OleDb connection and commits on its own, so a failure part way
    ''' through leaves the earlier statements applied.
    ''' </summary>
    Public Sub MovePasswordToRecycleBin(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)

        Common.NotifySubscribers("Password Deleted", PasswordListID, PasswordList, PasswordID, Title, "Passwordstate", "Web API")

        ' OleDb uses positional ? markers; the name given to AddWithValue plays no part in
        ' matching, so the order in which parameters are added is what counts.
        Dim SQL As String = "DELETE FROM [AccessRequests] WHERE PasswordID = ?"
        ' The Provider=SQLOLEDB prefix turns the configured connection string into one the OleDb
        ' provider accepts.
        Dim MyConn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim MyCommand As New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [FavoritePasswords] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [HandshakeRequests] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordDocuments] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordHistory] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordsACL] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        ' Privileged accounts pointing at this password are detached by setting PasswordID to 0
        ' rather than deleted.
        SQL = "UPDATE [PrivilegedAccounts] SET PasswordID = 0 WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [QueuedEmail] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [ResetTasks] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [ResetTasksQueue] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        ' The password row is flagged rather than removed, so it stays in [Passwords] with Deleted
        ' = 1.
        SQL = "UPDATE [Passwords] SET Deleted = 1 WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        ' Disposed only after the last statement, since every step above reuses the same
        ' connection object.
        MyCommand.Dispose()
        MyConn.Dispose()

        Dim AuditDetails As String = ""
        Dim AuditDescription As String = Description
        Dim AuditUsername As String = UserName
        Dim AuditTitleSummary As String = ""

        ' Example: Title "Mail", UserName "", Description "Relay" in list "Servers" gives "The Web
        ' API (WebAPI) deleted the Password 'Mail' (Servers). (Title = Mail, Description =
        ' Relay)."
        AuditDetails = "The Web API (WebAPI) deleted the Password '" & Title & "' (" & PasswordList & "). "
        AuditTitleSummary = "(Title = " + Title
        If AuditUsername <> "" Then
            AuditTitleSummary = AuditTitleSummary & ", UserName = " & AuditUsername
        End If
        If AuditDescription <> "" Then
            AuditTitleSummary = AuditTitleSummary & ", Description = " & AuditDescription
        End If
        AuditDetails = AuditDetails & AuditTitleSummary & ")."
        Common.AddAuditing("Password Deleted", AuditDetails, PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

    End Sub

    ''' <summary>
    ''' Hard delete: the same nine dependent tables are cleared and privileged accounts detached,
    ''' then the Passwords row is deleted last, after every table keyed by its PasswordID.
    ''' Afterwards guest access is cleaned up, a lone remaining link partner is unlinked, the
    ''' deletion is audited, and Common.DeleteAuditRecordsForPassword is called with the PasswordID.
    ''' </summary>
    Public Sub DeletePassword(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal LinkID As String, ByVal UserName As String, ByVal Description As String)

        Common.NotifySubscribers("Password Deleted", PasswordListID, PasswordList, PasswordID, Title, "Passwordstate", "Web API")

        Dim SQL As String = "DELETE FROM [AccessRequests] WHERE PasswordID = ?"
        Dim MyConn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim MyCommand As New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [FavoritePasswords] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [HandshakeRequests] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordDocuments] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordHistory] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [PasswordsACL] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        ' As in the recycle-bin path, privileged accounts keep their rows and only lose the
        ' reference.
        SQL = "UPDATE [PrivilegedAccounts] SET PasswordID = 0 WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [QueuedEmail] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [ResetTasks] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        SQL = "DELETE FROM [ResetTasksQueue] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        ' This step is the only database difference from MovePasswordToRecycleBin: the row is
        ' removed instead of flagged.
        SQL = "DELETE FROM [Passwords] WHERE PasswordID = ?"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        MyConn.Open()
        MyCommand.ExecuteNonQuery()
        MyConn.Close()

        MyCommand.Dispose()
        MyConn.Dispose()

        ' Guest access cleanup and the unlink check run after the row is gone, so
        ' CheckIfUnlinkingPasswordRequired counts only the passwords that remain.
        Common.CleanupGuestAccess(PasswordID)
        If LinkID <> "" Then
            ' An empty LinkID means the password was not linked and no partner needs checking.
            CheckIfUnlinkingPasswordRequired(LinkID)
        End If

        Dim AuditDetails As String = ""
        Dim AuditDescription As String = Description
        Dim AuditUsername As String = UserName
        Dim AuditTitleSummary As String = ""

        ' The text says "permanently deleted", which tells it apart from the recycle-bin audit.
        AuditDetails = "The Web API (WebAPI) permanently deleted the Password '" & Title & "' (" & PasswordList & "). "
        AuditTitleSummary = "(Title = " + Title
        If AuditUsername <> "" Then
            AuditTitleSummary = AuditTitleSummary & ", UserName = " & AuditUsername
        End If
        If AuditDescription <> "" Then
            AuditTitleSummary = AuditTitleSummary & ", Description = " & AuditDescription
        End If
        AuditDetails = AuditDetails & AuditTitleSummary & ")."
        ' This audit call passes PasswordListID and 0, where the recycle bin path passes
        ' PasswordListID and PasswordID.
        Common.AddAuditing("Password Deleted", AuditDetails, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

        ' The deletion audit above was written with PasswordID 0, so it is not tied to the ID
        ' passed here.
        Common.DeleteAuditRecordsForPassword(PasswordID)

    End Sub

    ''' <summary>
    ''' Clears the LinkID of a password left alone in its link group. The count is taken after the
    ''' deleted row is gone: of two linked passwords, deleting one leaves a count of 1 and the
    ''' survivor is unlinked; of three, deleting one leaves 2 and nothing changes; a count of 0 also
    ''' changes nothing.
    ''' </summary>
    Shared Sub CheckIfUnlinkingPasswordRequired(ByVal LinkID As String)

        Dim SQL As String = ""
        Dim LinkCount As Integer = 0
        Dim TheOtherGuyID As Integer = 0
        Dim MyConn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim MyCommand As OleDb.OleDbCommand

        ' This connection stays open while MyDR is read and is disposed at the end of the method.
        MyConn.Open()
        SQL = "SELECT PasswordID "
        SQL = SQL & "FROM [Passwords]  "
        SQL = SQL & "WHERE (Passwords.LinkID = ?)"
        MyCommand = New OleDb.OleDbCommand(SQL, MyConn)
        MyCommand.Parameters.AddWithValue("LinkID", LinkID)
        Dim MyDR As OleDb.OleDbDataReader = MyCommand.ExecuteReader
        If MyDR.HasRows Then
            While MyDR.Read
                ' TheOtherGuyID ends as the last ID read, which, when the count is 1, is the only
                ' remaining row.
                LinkCount = LinkCount + 1
                TheOtherGuyID = MyDR("PasswordID")
            End While
        End If

        ' Only a count of exactly one triggers the update; larger groups still have partners to
        ' stay linked to.
        If LinkCount = 1 Then
            ' Unlink the other account
            Dim MyUpdateConn As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' The update runs on its own connection while MyDR is still open on MyConn.
            SQL = "UPDATE [Passwords] SET LinkID = Null WHERE (PasswordID = ?)"
            Dim MyCommmand As New OleDb.OleDbCommand(SQL, MyUpdateConn)
            MyCommmand.Parameters.AddWithValue("PasswordID", TheOtherGuyID)
            MyUpdateConn.Open()
            MyCommmand.ExecuteNonQuery()
            MyUpdateConn.Close()
            MyCommmand.Dispose()
            MyUpdateConn.Dispose()
        End If

        ' The reader, command and first connection are disposed only after the optional update has
        ' run.
        MyDR.Dispose()
        MyCommand.Dispose()
        MyConn.Dispose()

    End Sub

#End Region

End Class
