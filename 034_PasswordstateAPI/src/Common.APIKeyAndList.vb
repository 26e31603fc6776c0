' Checks API keys and reads password list records from the SQL database behind the web API. Stored
' keys and secrets are AES-decrypted and split on the "¿" character into a leading record
' identifier and the value itself, and the identifier is compared with the ID the request supplied
' before the value is trusted for the result. ValidateAPIKey hands each comparison to
' ValidateAPIKeyConstruct and sets the shared SystemSettings.SystemWideAPIKeyInUse flag, which
' QueryPasswordList reads to hide private lists, so validation has to run before that query.
' Failures are reported through ShowHttpResponseMessage with an HTTP status code, and each
' database method opens its own connection from the PasswordstateConnectionString setting.
Imports System.Net
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class Common


#Region "Validate/Query API"
  
  ''' <summary>
  ''' Returns 1 when APIKey matches the list-level key or, failing that, the system-wide key, and 0
  ''' otherwise. The result starts at 1 and is lowered by the branches below, so any new branch must
  ''' set it explicitly. A match on the system-wide key sets SystemSettings.SystemWideAPIKeyInUse to
  ''' True, and a match on the list key sets it to False; callers such as QueryPasswordList depend
  ''' on that flag afterwards.
  ''' </summary>
  Public Shared Function ValidateAPIKey(PasswordListID As String, APIKey As String) As Integer
    Dim ValidAPIKey As Integer = 1
    Dim sqlQuery As String = ""
    Dim dt As DataTable = Nothing
    Dim SystemSettingsAPIKey As String = ""
    Dim PasswordListAPIKey As String = ""
    
    Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
      connection.Open()

      ' The blank-key check comes after the connection is opened, but returning from inside the
      ' Using block still disposes the connection.
      If APIKey = "" Then
        ValidAPIKey = 0       ' if the API key is blank, return false
        Return ValidAPIKey
      End If

      ' With a list ID, one row returns both the list key and the system key through a subquery,
      ' so a single read can try the list key first and fall back to the system key.
      If PasswordListID <> "" Then
        
        ' retrieve the API keys from the PasswordList and SystemSettings level
        sqlQuery = "SELECT APIKey AS PasswordListAPIKey, (SELECT APIKey FROM [SystemSettings]) AS SystemSettingsAPIKey "
        sqlQuery = sqlQuery & "FROM [PasswordLists] "
        sqlQuery = sqlQuery & "WHERE (PasswordListID = @PasswordListID) "

        Dim sqlCommand As SqlCommand = New SqlCommand(sqlQuery, connection)
        sqlCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)
        Dim sqlReader As SqlDataReader = sqlCommand.ExecuteReader()

        ' If no list has this ID the result is 0, even when a system-wide key exists, so the
        ' system key alone never grants access to an unknown list.
        If sqlReader.HasRows Then
          ' Each row overwrites the result, so if several rows came back the last row's outcome
          ' would be returned.
          Do While (sqlReader.Read())
      
            ' CheckNullByte wraps each raw column before decryption; an empty decrypted value
            ' means no key is configured at that level.
            PasswordListAPIKey = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("PasswordListAPIKey")))
            SystemSettingsAPIKey = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("SystemSettingsAPIKey")))

            If PasswordListAPIKey <> "" Then

              ' The first segment of the decrypted list key must equal the requested list ID, so a
              ' key stored for list 17 cannot validate a request for list 18.
              ValidAPIKey = ValidateAPIKeyConstruct("PasswordListID", PasswordListID, APIKey, PasswordListAPIKey)

              ' On a list-key mismatch the system-wide key is tried next; the request passes if
              ' either matches.
              If ValidAPIKey = 0 Then
                If SystemSettingsAPIKey <> "" Then
                  ' For the system key, the segment before "¿" is compared with the fixed string
                  ' "GodMode" rather than with any list ID, so the same key can pass for every
                  ' list.
                  ValidAPIKey = ValidateAPIKeyConstruct("APIKey", "GodMode", APIKey, SystemSettingsAPIKey)
                  If ValidAPIKey = 1 Then
                    SystemSettings.SystemWideAPIKeyInUse = True
                  End If
                Else
                  ValidAPIKey = 0
                End If
              Else
                SystemSettings.SystemWideAPIKeyInUse = False
              End If

            Else
              ' A list with no key of its own can only be reached with the system-wide key; with
              ' neither key configured the result is 0.
              If SystemSettingsAPIKey <> "" Then
                ValidAPIKey = ValidateAPIKeyConstruct("APIKey", "GodMode", APIKey, SystemSettingsAPIKey)
                If ValidAPIKey = 1 Then
                  SystemSettings.SystemWideAPIKeyInUse = True
                End If
              Else
                ValidAPIKey = 0
              End If
            End If

          Loop
        Else
          ValidAPIKey = 0      ' PasswordListID not found
        End If

        sqlReader.Dispose()

      Else

        ' Without a list ID, only the system-wide key is checked. If the SystemSettings table has
        ' no rows, no branch lowers the result.
        sqlQuery = "SELECT APIKey " & _
                   "FROM [SystemSettings]"

        Dim sqlCommand As SqlCommand = New SqlCommand(sqlQuery, connection)
        Dim sqlReader As SqlDataReader = sqlCommand.ExecuteReader()

        If sqlReader.HasRows Then
          Do While (sqlReader.Read())
            SystemSettingsAPIKey = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("APIKey")))
            If SystemSettingsAPIKey <> "" Then
              ValidAPIKey = ValidateAPIKeyConstruct("APIKey", "GodMode", APIKey, SystemSettingsAPIKey)
            Else
              ValidAPIKey = 0
            End If

            If ValidAPIKey = 1 Then
              SystemSettings.SystemWideAPIKeyInUse = True
            End If

          Loop
        End If

        sqlReader.Dispose()

      End If

    End Using

    Return ValidAPIKey

  End Function

  ''' <summary>
  ''' Returns the PasswordListID that owns PasswordID, or 0 when no password row matches, after
  ''' reporting NotFound.
  ''' </summary>
  Public Shared Function QueryPasswordListID(PasswordID as Integer) As Integer
    Dim PasswordListID As Integer = 0
    Dim sqlQuery As String = ""
    Dim dt As DataTable = Nothing
      
    Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
      connection.Open()

        ' retrieve the PasswordID within the URL
        sqlQuery = "SELECT PasswordListID "
        sqlQuery = sqlQuery & "FROM [Passwords] "
        sqlQuery = sqlQuery & "WHERE (Passwords.PasswordID = @PasswordID)"   

        Dim sqlCommand As SqlCommand = New SqlCommand(sqlQuery, connection)
        sqlCommand.Parameters.AddWithValue("@PasswordID", PasswordID)
        Dim sqlReader As SqlDataReader = sqlCommand.ExecuteReader()

        If sqlReader.HasRows Then
          Do While (sqlReader.Read())  
            ' The column value is converted implicitly to Integer; if several rows matched, the
            ' last one read would be returned.
            PasswordListID = sqlReader("PasswordListID")
          Loop
        Else
          ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordID '{0}' Not Found in Database.", PasswordID),True)
        End If

        sqlReader.Dispose()       
      End Using

      Return PasswordListID

  End Function

  ''' <summary>
  ''' constructAPIKey is a decrypted stored value of the form "&lt;control value&gt;¿&lt;key&gt;".
  ''' For example "17¿abc" with ControlFieldValue "17" and APIKey "abc" returns 1, while
  ''' ControlFieldValue "18" or APIKey "abd" returns 0. Both parts must match; the ID check stops a
  ''' key copied from another record from validating.
  ''' </summary>
  Public Shared Function ValidateAPIKeyConstruct(ControlFieldName As String, ControlFieldValue As String, APIKey As String, constructAPIKey As String) As Integer
    Dim ValidAPIKey As Integer
    Dim Key As String = ""
    Dim APIKeyFromDB As String = ""
    Dim ValidKey As Integer = 0
      
    ' Split the value returned from the Passwords table and store in an array
    Dim sArray As String()
    sArray = constructAPIKey.Split("¿")  ' Any field which is encrypted has a special char added to it's value.  Pipe does not show up in any string, so use this char for splitting
    APIKeyFromDB = sArray(0)
    ' A value without "¿" splits into a single element, so reading index 1 raises an
    ' IndexOutOfRangeException rather than returning 0.
    Key = sArray(1)

    ' When the IDs match, ValidKey is set to 1 here, and the nested test then replaces it with the
    ' final result.
    If ControlFieldValue.ToString = APIKeyFromDB.ToString Then    ' Compare the passwordListID or SystemsettingsID and PasswordID from the DB with the values passed in via the API request.
      ValidKey = 1
      
      If APIKey = Key Then    ' Test the API key against the decrypted API value from the DB
        ValidKey = 1    ' The API Key is valid
      Else
        ValidKey = 0    ' API Key is not valid
      End If

    Else
      ValidKey = 0    ' API Key is not valid
    End If
      
    ValidAPIKey = ValidKey

    Return ValidAPIKey
  End Function

  ''' <summary>
  ''' PasswordFieldValue must already be decrypted, in the form "&lt;id&gt;¿&lt;secret&gt;"; the
  ''' secret part is returned. An empty value returns "" without splitting. For "5¿pw" with
  ''' ControlFieldValue "5" the result is "pw".
  ''' </summary>
  Public Shared Function ExtractPasswordValue(Table As String, ControlFieldName As String, ControlFieldValue As String, PasswordFieldName As String, PasswordFieldValue As String) As String
    Dim Password As String = ""
    Dim PasswordID As String = ""
      
    If Len(PasswordFieldValue.ToString) = 0 Then
      Password = ""
    Else
      ' Split the value returned from the Passwords table and store in an array
      Dim sArray As String()
      sArray = PasswordFieldValue.Split("¿")  ' Any field which is encrypted has a special char added to it's value.  Pipe does not show up in any string, so use this char for splitting
      PasswordID = sArray(0)
      Password = sArray(1)
         
      ' On an ID mismatch BadRequest is reported, but Password already holds the split value, so
      ' the return value depends on whether ShowHttpResponseMessage ends the request.
      If ControlFieldValue.ToString <> PasswordID.ToString Then    ' Compare the PasswordID from the DB with the PasswordID value passed in via the API request.
        ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("A data integrity issue has occurred when trying decrypt the Password value for PasswordID '{0}'. Please contact CybeNex to investigate.", ControlFieldValue),True)
      End If

    End If

    Return Password
   End Function

  ''' <summary>
  ''' Handles three cases. An empty value returns Nothing rather than an empty string.
  ''' EncryptedField equal to the string "False" returns the raw value as text. Any other
  ''' EncryptedField text treats the value as a hex string, converts it to bytes, decrypts it and
  ''' splits it. For example, a decrypted value of "42¿Server01" with PasswordID "42" returns
  ''' "Server01".
  ''' </summary>
  Public Shared Function ExtractGenericFieldValue(PasswordID As String, GenericFieldValue As Object, GenericFieldName As String, EncryptedField As String) As String
    Dim GenericValue As String = ""
    Dim IDFromDB As String = ""
    Dim GenericFieldValueFromDB As String = ""
      
    If GenericFieldValue.ToString = "" Then
      GenericValue = Nothing
    ElseIf EncryptedField = "False" Then
      GenericValue = GenericFieldValue.ToString
    Else
      ' decrypt the encrypted Generic Field from the DB, then split the value and store in an array
      Dim sArray As String()
      sArray = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(CStr(GenericFieldValue)))).Split("¿")  ' Any field which is encrypted has a special char added to it's value.  Pipe does not show up in any string, so use this char for splitting
      IDFromDB = sArray(0)
      GenericFieldValueFromDB = sArray(1)
         
      ' If the embedded ID does not match, BadRequest is reported and GenericValue keeps its
      ' initial empty string.
      If IDFromDB = PasswordID Then    ' Compare the PasswordID from the DB with the PasswordID value passed in via the API request.
        GenericValue = GenericFieldValueFromDB
      Else
        ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("A data integrity issue has occurred when retrieving the value of '{0}' for PasswordID '{1}'. Please contact CybeNex to investigate.", GenericFieldName, PasswordID),True)
      End If

    End If

    Return GenericValue
   End Function

  ''' <summary>
  ''' The Password column decrypts to three "¿"-separated parts: the password ID, the password text
  ''' and a GUID. Only the third part is returned. A value with fewer than three parts raises an
  ''' IndexOutOfRangeException at the index lookup.
  ''' </summary>
  Public Shared Function ExtractPasswordGUID(id As Integer) As String
    Dim sqlQuery As String = ""
    Dim PasswordGUID As String = ""
    
      Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)        
        connection.Open()

        ' The ID is an Integer, so the concatenated text can only be a number.
        sqlQuery = "SELECT Password FROM [Passwords] WHERE PasswordID = " & id
        Dim sqlCommand As SqlCommand = New SqlCommand(sqlQuery, connection)
        Dim sqlReader As SqlDataReader = sqlCommand.ExecuteReader()

        If sqlReader.HasRows Then          
          Do While (sqlReader.Read())
            Dim sArray As String()
            sArray = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password"))).Split("¿")
            
            Dim PasswordId As String = sArray(0)
            Dim PasswordText As String = sArray(1)
            Dim PasswordGUIDValue As String = sArray(2)

            PasswordGUID = PasswordGUIDValue

          Loop
        Else
          ' When no row matches, NotFound is reported and an empty string is returned.
          ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordID '{0}' Not Found in Database.", id),True)
        End If
      
        sqlReader.Dispose()
      End Using

    Return PasswordGUID
  End Function

  ''' <summary>
  ''' Builds a PasswordList object for each matching list row, excluding folders (Folder &lt;&gt;
  ''' 1), and counts the list's non-deleted passwords through a subquery. The generator and policy
  ''' are left-joined, so a list without them still returns a row with empty names. When
  ''' ValidateAPIKey is True the key is checked inside the row loop, after the query has run. The
  ''' private-list filter reads SystemSettings.SystemWideAPIKeyInUse before that check, so it
  ''' reflects whichever validation ran earlier in the request.
  ''' </summary>
  Public Shared Function QueryPasswordList(id As Integer, APIKey As String, AddAudit As Boolean, ValidateAPIKey As Boolean, AddingPasswordList As Boolean) As IEnumerable(Of PasswordList)
    Dim sqlQuery As String = ""   
    Dim AuthenticationType As String = ""
    Dim AllowGuestAccess As Boolean = True
    Dim APIAllowedIPRanges As String = ""
    Dim PasswordListList As New List(Of PasswordList)     
      
    Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
      connection.Open()

      sqlQuery = "SELECT PasswordLists.*, (SELECT COUNT(PasswordID) FROM [Passwords] PSSWD WHERE (PSSWD.PasswordListID = PasswordLists.PasswordListID) AND (PSSWD.Deleted = 0)) As TotalPasswords, PasswordGenerators.GeneratorName, PasswordStrengthPolicies.PolicyName "
      sqlQuery = sqlQuery & "FROM [PasswordLists] "
      sqlQuery = sqlQuery & "LEFT OUTER JOIN [PasswordGenerators] ON PasswordGenerators.PasswordGeneratorID = PasswordLists.PasswordGeneratorID "
      sqlQuery = sqlQuery & "LEFT OUTER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID "
      sqlQuery = sqlQuery & "WHERE (PasswordLists.PasswordListID = @PasswordListID) AND (PasswordLists.Folder <> 1) "

      ' Are we using the God Mode API key.  If so, we should ignore any Private Password Lists
      If SystemSettings.SystemWideAPIKeyInUse AndAlso AddingPasswordList = False Then
        sqlQuery = sqlQuery & "AND (PasswordLists.PrivatePasswordList = 0) "
      End If
      
      Dim sqlCommand As SqlCommand = New SqlCommand(sqlQuery, connection)
      sqlCommand.Parameters.AddWithValue("@PasswordListID", id)
      Dim sqlReader As SqlDataReader = sqlCommand.ExecuteReader() 

      If sqlReader.HasRows Then 
        Do While (sqlReader.Read()) 
          
          If ValidateAPIKey Then
            ' The Integer id is converted to a String for ValidateAPIKey. A result of 0 is
            ' reported as Unauthorized.
            If Common.ValidateAPIKey(id,APIKey) = 0 Then
               ShowHttpResponseMessage(HttpStatusCode.Unauthorized,String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", id),True)
            End If
          End If

          ' Check allowed IP address feature first
          APIAllowedIPRanges = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("APIAllowedIPRanges")))
          If APIAllowedIPRanges <> "" Then
            If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) Then 
              AllowGuestAccess = True
            Else
              AllowGuestAccess = False
            End If
          Else
            AllowGuestAccess = True
          End If

          ' This check runs for every row after key validation, so a valid key from an IP address
          ' outside the allowed ranges is still refused with Forbidden.
          If AllowGuestAccess = False Then  ' User is possibly a Guest trying to browse to listingID
            ShowHttpResponseMessage(HttpStatusCode.Forbidden,String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."),True)
          End If

          Dim passwordListRecord = New PasswordList()
          passwordListRecord.PasswordListID = sqlReader("PasswordListID")
          passwordListRecord.PasswordList = sqlReader("PasswordList").ToString
          passwordListRecord.Description = sqlReader("Description").ToString
          passwordListRecord.ImageFileName = sqlReader("ImageFileName").ToString
          passwordListRecord.Guide = sqlReader("Guide").ToString
          passwordListRecord.AllowExport = sqlReader("AllowExport").ToString
          passwordListRecord.PrivatePasswordList = sqlReader("PrivatePasswordList").ToString
          passwordListRecord.TimeBasedAccessRequired = sqlReader("TimeBasedAccessRequired").ToString
          passwordListRecord.HandshakeApprovalRequired = sqlReader("HandshakeApprovalRequired").ToString
          passwordListRecord.PasswordStrengthPolicyID = sqlReader("PasswordStrengthPolicyID").ToString
          passwordListRecord.PasswordGeneratorID = sqlReader("PasswordGeneratorID").ToString
          ' The stored code page value is turned into a display name by GetCodePageName rather
          ' than being returned raw.
          passwordListRecord.CodePage = Common.GetCodePageName(sqlReader("CodePage").ToString)
          passwordListRecord.PreventPasswordReuse = sqlReader("PreventPasswordReuse").ToString

          ' Maps the stored numeric authentication type to a display label by comparing it with
          ' each enum value as text. An ID that matches none of them leaves AuthenticationType at
          ' its previous value: "" on the first row, or the prior row's label.
          Dim AuthenticationTypeID As String = sqlReader("AuthenticationType").ToString
          If AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.None) Then
            AuthenticationType = "None Required"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.SeparatePassword) Then
            AuthenticationType = "Use Separate Password"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.ActiveDirectoryDomain) Then
            AuthenticationType = "Use Active Directory Authentication"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.ScramblePad) Then
            AuthenticationType = "Use ScramblePad Authentication"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.FormsBasedLogon) Then
            AuthenticationType = "Use Forms Based Authentication"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.GoogleAuth) Then
            AuthenticationType = "Use Google Authenticator"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.SecurID) Then
            AuthenticationType = "Use RSA SecurID Authentication"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.EmailPinCode) Then
            AuthenticationType = "Use Email Temporary Pin Code"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.AuthAnvil) Then
            AuthenticationType = "Use AuthAnvil Authentication"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.DuoSecurity) Then
            AuthenticationType = "Use Duo Security"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.OneTimePassword) Then
            AuthenticationType = "Use One-Time Password"
          ElseIf AuthenticationTypeID = CStr(PasswordListAuthenticationTypeEnum.RadiusAuth) Then
            AuthenticationType = "Use RADIUS Authentication"
          End If
          passwordListRecord.AuthenticationType = AuthenticationType

          passwordListRecord.AuthenticationPerSession = sqlReader("AuthenticationPerSession").ToString
          passwordListRecord.PreventExpiryDateModification = sqlReader("PreventExpiryDateModification").ToString
          passwordListRecord.SetExpiryDate = sqlReader("SetExpiryDate").ToString
          passwordListRecord.ResetExpiryDate = sqlReader("ResetExpiryDate").ToString
          passwordListRecord.PreventDragDrop = sqlReader("PreventDragDrop").ToString
          passwordListRecord.PasswordResetEnabled = sqlReader("PasswordResetEnabled").ToString
          passwordListRecord.ForcePasswordGenerator = sqlReader("ForcePasswordGenerator").ToString
          passwordListRecord.HidePasswords = sqlReader("HidePasswords").ToString
          passwordListRecord.ShowGuide = sqlReader("ShowGuide").ToString
          passwordListRecord.PreventBadPasswordUse = sqlReader("PreventBadPasswordUse").ToString
          passwordListRecord.ProvideAccessReason = sqlReader("ProvideAccessReason").ToString
          passwordListRecord.TreePath = sqlReader("TreePath").ToString

          ' TotalPasswords comes from the correlated COUNT subquery, so deleted passwords are not
          ' included.
          passwordListRecord.TotalPasswords = sqlReader("TotalPasswords").ToString
                 
          ' A NULL GeneratorName from the left join becomes "" through ToString and is shown as
          ' the user's personal generator options.
          If sqlReader("GeneratorName").ToString = "" Then
            passwordListRecord.GeneratorName = "Using user's personal Password Generator Options"
          Else
            passwordListRecord.GeneratorName = sqlReader("GeneratorName").ToString
          End If

          passwordListRecord.PolicyName = sqlReader("PolicyName").ToString
          ' These two columns are assigned without ToString, relying on implicit conversion to the
          ' property types.
          passwordListRecord.EnablePasswordResetSchedule = sqlReader("EnablePasswordResetSchedule")
          passwordListRecord.PasswordResetSchedule = sqlReader("PasswordResetSchedule").ToString
          passwordListRecord.AddDaysToExpiryDate = sqlReader("AddDaysToExpiryDate")

          PasswordListList.Add(passwordListRecord)
           
          If AddAudit Then  ' Some calls to this method we may or may not want to add audit events
            ' Adds one audit entry per returned row, tagged with the list ID and the WebAPI
            ' source, only when AddAudit is set.
            AddAuditing("Password List Retrieved", "The Password List record '" & sqlReader("PasswordList").ToString & "' was retrieved via the API.", id, 0, 2, "", "WebAPI", "Web API", "Account")
          End If
        
        Loop
      Else
        ' When the query returns no rows (unknown ID, a folder, or a private list hidden from the
        ' system-wide key), NotFound is reported and an empty list is returned.
        ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordListID '{0}' Not Found in the Database.", id),True)
      End If

      sqlReader.Dispose()
    End Using
      
    Return PasswordListList

  End Function

  ''' <summary>
  ''' Returns one list's settings as a typed DataTable, with AuthenticationPassword, APIKey and
  ''' AuthorisedAPICalls decrypted and stripped of their "&lt;id&gt;¿" prefix. Unlike the other
  ''' overload, this one applies no folder or private-list filter and does no key or IP check.
  ''' </summary>
  Public Shared Function QueryPasswordList(PasswordListID As Integer) As DataTable
    Dim sqlQuery As String = ""
    
    ' These calls are to get the correct password values from the database (using the Web.Config file to pull and PKey out to decrypt with)
    Dim sourceSelect As New Web.UI.DataSourceSelectArguments(Nothing)
    Dim dvFiltered As DataView = Nothing

    ' Create the SqlDataSource that will be used to connect to the database to retrieve the data
    Dim ds As New SqlDataSource()
    ' Call the static ConnectionString property, passing in the name of the database to connect to
    ds.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
      
    Dim dt As New DataTable
      
    ' DISTINCT together with a GROUP BY over every selected column collapses identical rows, so
    ' repeated rows are returned only once.
    sqlQuery = "SELECT DISTINCT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Description, PasswordLists.ImageFileName, PasswordLists.Guide, PasswordLists.AllowExport, PasswordLists.TimeBasedAccessRequired, PasswordLists.HandshakeApprovalRequired, PasswordLists.Folder, PasswordLists.PrivatePasswordList, PasswordLists.PasswordStrengthPolicyID, "
    sqlQuery = sqlQuery & "PasswordLists.PasswordGeneratorID, PasswordLists.CodePage, PasswordLists.PreventPasswordReuse, PasswordLists.AuthenticationType, PasswordLists.AuthenticationPassword, PasswordLists.AuthenticationPerSession, PasswordLists.PreventExpiryDateModification, PasswordLists.ResetExpiryDate, PasswordLists.PreventDragDrop, PasswordLists.PreventBadPasswordUse, PasswordLists.ProvideAccessReason, "
    sqlQuery = sqlQuery & "PasswordLists.ManualFolderPermissions, PasswordLists.SetExpiryDate, PasswordLists.ShowActiveDirectoryActions, PasswordLists.EnablePasswordResetSchedule, PasswordLists.PasswordResetSchedule, PasswordLists.AddDaysToExpiryDate, PasswordLists.PasswordResetEnabled, PasswordLists.ForcePasswordGenerator, "
    sqlQuery = sqlQuery & "PasswordLists.HidePasswords, PasswordLists.ShowGuide, PasswordLists.APIKey, PasswordLists.AuthorisedAPICalls "
    sqlQuery = sqlQuery & "FROM [PasswordLists] "
    sqlQuery = sqlQuery & "WHERE (PasswordLists.PasswordListID = @PasswordListID) "
    sqlQuery = sqlQuery & "GROUP BY PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Description, PasswordLists.ImageFileName, PasswordLists.Guide, PasswordLists.AllowExport, PasswordLists.TimeBasedAccessRequired, PasswordLists.HandshakeApprovalRequired, PasswordLists.Folder, PasswordLists.PrivatePasswordList, PasswordLists.PasswordStrengthPolicyID, PasswordLists.PasswordGeneratorID, "
    sqlQuery = sqlQuery & "PasswordLists.CodePage, PasswordLists.PreventPasswordReuse, PasswordLists.AuthenticationType, PasswordLists.AuthenticationPassword, PasswordLists.AuthenticationPerSession, PasswordLists.PreventExpiryDateModification, PasswordLists.ResetExpiryDate, PasswordLists.PreventDragDrop, PasswordLists.PreventBadPasswordUse, PasswordLists.ProvideAccessReason, PasswordLists.ManualFolderPermissions, "
    sqlQuery = sqlQuery & "PasswordLists.SetExpiryDate, PasswordLists.ShowActiveDirectoryActions, PasswordLists.EnablePasswordResetSchedule, PasswordLists.PasswordResetSchedule, PasswordLists.AddDaysToExpiryDate, PasswordLists.PasswordResetEnabled, PasswordLists.ForcePasswordGenerator, PasswordLists.HidePasswords, "
    sqlQuery = sqlQuery & "PasswordLists.ShowGuide, PasswordLists.APIKey, PasswordLists.AuthorisedAPICalls"
      
    ds.SelectCommand = sqlQuery
    ' SqlDataSource select parameters are added as strings, so the ID is converted with CStr and
    ' left to the database to convert.
    ds.SelectParameters.Add("PasswordListID", CStr(PasswordListID))
 
    ' With the default DataSet mode, Select returns a DataView, which is iterated below as
    ' DataRowView rows.
    dvFiltered = ds.Select(sourceSelect)

    ' Add Columns to the DataTable instance
    dt = New DataTable()
    ' Column types are fixed here, so values that don't convert to the declared types (for example
    ' Boolean or Int16) make Rows.Add fail.
    dt.Columns.Add("PasswordListID").DataType = GetType(Int32)
    dt.Columns.Add("PasswordList")
    dt.Columns.Add("Description")
    dt.Columns.Add("ImageFileName")
    dt.Columns.Add("Guide")
    dt.Columns.Add("AllowExport").DataType = GetType(Boolean)
    dt.Columns.Add("TimeBasedAccessRequired").DataType = GetType(Boolean)
    dt.Columns.Add("HandshakeApprovalRequired").DataType = GetType(Boolean)
    dt.Columns.Add("Folder").DataType = GetType(Boolean)
    dt.Columns.Add("PrivatePasswordList").DataType = GetType(Boolean)
    dt.Columns.Add("PasswordStrengthPolicyID").DataType = GetType(Int16)
    dt.Columns.Add("PasswordGeneratorID").DataType = GetType(Int16)
    dt.Columns.Add("CodePage")
    dt.Columns.Add("PreventPasswordReuse").DataType = GetType(Int16)
    dt.Columns.Add("AuthenticationType").DataType = GetType(Int16)
    dt.Columns.Add("AuthenticationPassword")
    dt.Columns.Add("AuthenticationPerSession").DataType = GetType(Boolean)
    dt.Columns.Add("PreventExpiryDateModification").DataType = GetType(Boolean)
    dt.Columns.Add("ResetExpiryDate").DataType = GetType(Int16)
    dt.Columns.Add("PreventDragDrop").DataType = GetType(Boolean)
    dt.Columns.Add("PreventBadPasswordUse").DataType = GetType(Boolean)
    dt.Columns.Add("ProvideAccessReason").DataType = GetType(Boolean)
    dt.Columns.Add("ManualFolderPermissions").DataType = GetType(Boolean)
    dt.Columns.Add("SetExpiryDate")
    dt.Columns.Add("ShowActiveDirectoryActions").DataType = GetType(Boolean)
    dt.Columns.Add("EnablePasswordResetSchedule").DataType = GetType(Boolean)
    dt.Columns.Add("PasswordResetSchedule")
    dt.Columns.Add("AddDaysToExpiryDate")
    dt.Columns.Add("PasswordResetEnabled").DataType = GetType(Boolean)
    dt.Columns.Add("ForcePasswordGenerator").DataType = GetType(Boolean)
    dt.Columns.Add("HidePasswords").DataType = GetType(Boolean)
    dt.Columns.Add("ShowGuide").DataType = GetType(Boolean)
    dt.Columns.Add("APIKey")
    dt.Columns.Add("AuthorisedAPICalls")

    ' loop through the collection, and add to the datatable for export
    For Each row As DataRowView In dvFiltered
      ' Rows.Add fills cells by position, so the argument order must match the column order above
      ' exactly. Each secret is decrypted and then passed through ExtractPasswordValue, which
      ' reports BadRequest if its embedded ID is not this row's PasswordListID.
      dt.Rows.Add(row("PasswordListID"), _
                  row("PasswordList"), _
                  row("Description"), _
                  row("ImageFileName"), _
                  row("Guide"), _
                  row("AllowExport"), _
                  row("TimeBasedAccessRequired"), _
                  row("HandshakeApprovalRequired"), _
                  row("Folder"), _
                  row("PrivatePasswordList"), _
                  row("PasswordStrengthPolicyID"), _
                  row("PasswordGeneratorID"), _
                  row("CodePage"), _
                  row("PreventPasswordReuse"), _
                  row("AuthenticationType"), _
                  ExtractPasswordValue("PasswordLists", "PasswordListID", row("PasswordListID"), "AuthenticationPassword", PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(row("AuthenticationPassword")))), _
                  row("AuthenticationPerSession"), _
                  row("PreventExpiryDateModification"), _
                  row("ResetExpiryDate"), _
                  row("PreventDragDrop"), _
                  row("PreventBadPasswordUse"), _
                  row("ProvideAccessReason"), _
                  row("ManualFolderPermissions"), _
                  row("SetExpiryDate"), _
                  row("ShowActiveDirectoryActions"), _
                  row("EnablePasswordResetSchedule"), _
                  row("PasswordResetSchedule"), _
                  row("AddDaysToExpiryDate"), _
                  row("PasswordResetEnabled"), _
                  row("ForcePasswordGenerator"), _
                  row("HidePasswords"), _
                  row("ShowGuide"), _
                  ExtractPasswordValue("PasswordLists", "PasswordListID", row("PasswordListID"), "APIKey", PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(row("APIKey")))), _
                  ExtractPasswordValue("PasswordLists", "PasswordListID", row("PasswordListID"), "AuthorisedAPICalls", PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(row("AuthorisedAPICalls")))))
    Next

    ' The DataView and SqlDataSource are disposed only when this point is reached; an exception
    ' earlier skips these calls.
    dvFiltered.Dispose()
    ds.Dispose()
    
    Return dt
      
  End Function

  ''' <summary>
  ''' Walks up the folder tree from a list to its top-level ancestor and returns that root's ID,
  ''' parent, name and PropagatePermissions flag. The recursive CTE starts from the given list in
  ''' TreeViewState and repeatedly joins each node to its parent row. The outer query keeps only the
  ''' nodes whose ParentListID is 0. If the list has no TreeViewState row, the table comes back
  ''' empty.
  ''' </summary>
  Public Shared Function QueryTopFolderPropagatingPermissions(PasswordListID As Integer) As DataTable
    Dim sqlQuery As String = ""
    Dim dt As New DataTable()
     
    dt = New DataTable()
    dt.Columns.Add("PasswordListID")
    dt.Columns.Add("ParentListID")
    dt.Columns.Add("PasswordList")
    dt.Columns.Add("PropagatePermissions").DataType = GetType(Boolean)
    
    ' OleDb needs a provider keyword, so "Provider=SQLOLEDB;" is added in front of the SQL Server
    ' connection string.
    Dim connection As New System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
    connection.Open()

    sqlQuery = ";WITH cteTreeViewState(PasswordListID, ParentListID, PasswordList, Folder, PropagatePermissions) AS ( "   
    ' OleDb uses positional "?" placeholders, so the parameter name added below is ignored and
    ' only its order matters.
    sqlQuery = sqlQuery & "SELECT TreeViewState.PasswordListID, TreeViewState.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.PropagatePermissions FROM [TreeViewState] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = TreeViewState.PasswordListID WHERE (PasswordLists.PasswordListID = ?) " 
    sqlQuery = sqlQuery & "UNION ALL SELECT a.PasswordListID, a.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.PropagatePermissions FROM [TreeViewState] AS a INNER JOIN [cteTreeViewState] AS T ON a.PasswordListID = T.ParentListID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = a.PasswordListID ) "
    sqlQuery = sqlQuery & "SELECT DISTINCT PasswordListID, ParentListID, PasswordList, PropagatePermissions FROM [cteTreeViewState]"
    ' MAXRECURSION 0 removes SQL Server's default recursion limit, so deep folder trees are fully
    ' walked. A cycle in TreeViewState would then keep the query running, and with CommandTimeout
    ' 0 the call would not time out.
    sqlQuery = sqlQuery & "WHERE ParentListID = 0 OPTION (MAXRECURSION 0);"
    
    Dim command As New System.Data.OleDb.OleDbCommand(sqlQuery, connection)
    command.CommandTimeout = 0      ' ensures query does not timeout

    ' add the parameters
    command.Parameters.AddWithValue("PasswordListID",PasswordListID)                                          
    
    Dim dataReader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader()
    Dim passwordListsCollection As New List(Of PasswordListPath)
      
    If dataReader.HasRows Then
      While dataReader.Read()
         ' PasswordListID and PropagatePermissions are passed as raw values, while ParentListID
         ' and PasswordList are converted with ToString first.
         dt.Rows.Add( dataReader("PasswordListID"), _
                      dataReader("ParentListID").ToString, _
                      dataReader("PasswordList").ToString, _
                      dataReader("PropagatePermissions") _
                    )
      End While
    End If
      
    ' The reader, command and connection are not in Using blocks, so they are released only when
    ' this point is reached; an exception earlier leaves them to garbage collection.
    dataReader.Dispose()
    command.Dispose()
    connection.Dispose()

    Return dt

  End Function

#End Region

End Class
