' Returns one password record through the web API, checking access in a fixed order before
' building the result. The record's password list ID is looked up first, because the API key
' check, the list's API key settings and the generic field column settings are all stored per
' list. After the optional key check and the retrieval permission check, the list's generic field
' settings are read on one connection. The joined password row is then read on a second
' connection, which also enforces the list's allowed IP ranges and the rule that a system wide key
' cannot be used on a private list. The row is copied into a Password object, with generic fields
' and the expiry date formatted in the configured culture, and an audit entry is added if
' requested.
Imports PasswordstateAPI.Passwordstate
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.DirectoryServices.AccountManagement
Imports System.DirectoryServices
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Globalization
Imports System.Security.Cryptography

Partial Public Class Common


#Region "Password Functions"
  ''' <summary>
  ''' APIKey is only read when ValidateAPIKey is True. ValidateAPIKey also gates the system wide key
  ''' check against private lists further down, so passing False skips both checks. AddAudit adds
  ''' one audit entry for each row returned.
  ''' </summary>
  Public Shared Function QueryPassword(PasswordID As Integer, APIKey As String, AddAudit As Boolean, ValidateAPIKey As Boolean) As IEnumerable(Of Password)
    Dim SQL As String = ""
    ' Starts as True so an unrestricted list passes. It is set again for every row read, based on
    ' that row's list settings.
    Dim IsIPAllowed As Boolean = True
    Dim APIAllowedIPRanges As String = ""
    ' Resolved before any validation because the key check and both settings lookups need the
    ' list, not the password.
    Dim PasswordListID As Integer = QueryPasswordListID(PasswordID)
    Dim _Passwords As New List(Of Password)

    'Validate API Key permissions for retrieving Passwords
    If ValidateAPIKey = True Then
      ' Only a missing key is rejected here. Any supplied value, including an empty string, goes
      ' on to the per-list key check.
      If IsNothing(APIKey) = True Then
        ShowHttpResponseMessage(HttpStatusCode.Unauthorized, "An error has occurred trying to validate the API Key for PasswordID '" & PasswordID & "'. Please check the PasswordID and API Key values have been specified, and are correct.", True)
      Else
        ' Only the NoAccess result is rejected, so any other APIKeyAuthenticationResult value lets
        ' the request continue.
        If Common.ValidateAPIKey(PasswordListID, APIKey) = APIKeyAuthenticationResult.NoAccess Then
          ShowHttpResponseMessage(HttpStatusCode.Unauthorized, "An error has occurred trying to validate the API Key for PasswordID '" & PasswordID & "'. Please check the PasswordID and API Key values have been specified, and are correct.", True)
        End If
      End If
    End If


    'Check the API Key Settings to see if they have permissions to retrieve Passwords. 
    Dim APIKeySettings() As String = QueryAPIKeySettings(PasswordListID).Split(":")
    Dim AllowRetrieval As Boolean = CType(APIKeySettings(0), Boolean)
    Dim AllowModification As Boolean = CType(APIKeySettings(1), Boolean)
    Dim AllowList As Boolean = CType(APIKeySettings(2), Boolean)
    Dim AllowTree As Boolean = CType(APIKeySettings(3), Boolean)
    Dim ShowPassword As Boolean = CType(APIKeySettings(4), Boolean)
    Dim ShowHistoricalPassword As Boolean = CType(APIKeySettings(5), Boolean)

    ' Only this flag is enforced before the database is read for the record itself.
    If AllowRetrieval = False Then
      ShowHttpResponseMessage(HttpStatusCode.Forbidden, "The API Key Settings for the Password List with ID '" & PasswordListID & "' prevents Retrieval of Passwords.", True)
    End If

    ' Each array starts with eight empty strings, so indexes 3 and 7 can still be read when the
    ' list has no column settings row. In that case index 3 is empty, matches neither "6" nor "3",
    ' and every generic field is handled as plain text.
    Dim GF1SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF2SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF3SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF4SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF5SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF6SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF7SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF8SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF9SettingsArray() As String = {"", "", "", "", "", "", "", ""}
    Dim GF10SettingsArray() As String = {"", "", "", "", "", "", "", ""}

    ' Column settings are read on their own connection, which is closed before the password row is
    ' queried.
    Using cn As New SQLConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
      cn.Open()

      SQL = "SELECT * "
      SQL += "FROM [PasswordListColumnSettings] "
      SQL += "WHERE (PasswordListID = @PasswordListID)"

      Dim cmd As SQLCommand = New SQLCommand(SQL, cn)
      cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

      Dim dr As SQLDataReader = cmd.ExecuteReader()

      ' If several settings rows exist for the list, each Read overwrites the arrays, so the last
      ' row wins. Each column holds semicolon-separated values read by position: index 3 is
      ' compared with type codes, and index 7 is passed on to ExtractGenericFieldValue.
      If dr.HasRows Then
        While dr.Read()
          GF1SettingsArray = dr("GenericField1_Settings").Split(New Char() {";"c})
          GF2SettingsArray = dr("GenericField2_Settings").Split(New Char() {";"c})
          GF3SettingsArray = dr("GenericField3_Settings").Split(New Char() {";"c})
          GF4SettingsArray = dr("GenericField4_Settings").Split(New Char() {";"c})
          GF5SettingsArray = dr("GenericField5_Settings").Split(New Char() {";"c})
          GF6SettingsArray = dr("GenericField6_Settings").Split(New Char() {";"c})
          GF7SettingsArray = dr("GenericField7_Settings").Split(New Char() {";"c})
          GF8SettingsArray = dr("GenericField8_Settings").Split(New Char() {";"c})
          GF9SettingsArray = dr("GenericField9_Settings").Split(New Char() {";"c})
          GF10SettingsArray = dr("GenericField10_Settings").Split(New Char() {";"c})
        End While
      End If

      dr.Dispose()
    End Using


    Using cn As New SQLConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
      cn.Open()

      ' Besides the password columns, the query pulls the list name, its private flag and its
      ' allowed IP ranges for the checks below, plus display names for the account type, domain
      ' and host.
      SQL = "SELECT Passwords.*, AccountTypes.AccountType, PasswordLists.PasswordList, PasswordLists.PrivatePasswordList, PasswordLists.APIAllowedIPRanges, ADDomains.ADDomainNetBIOS, Hosts.HostName "
      SQL += "FROM [Passwords] "
      SQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
      ' The outer joins keep passwords that have no account type, domain or host. Those columns
      ' come back as DBNull, and ToString turns them into empty strings below.
      SQL += "LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
      SQL += "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
      SQL += "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
      ' Records flagged as deleted are excluded, so a password in the recycle bin ends up in the
      ' not-found branch.
      SQL += "WHERE (Passwords.PasswordID = @PasswordID) AND (Passwords.Deleted = 0)"

      Dim cmd As SQLCommand = New SQLCommand(SQL, cn)
      cmd.Parameters.AddWithValue("@PasswordID", PasswordID)

      Dim dr As SQLDataReader = cmd.ExecuteReader()

      If dr.HasRows Then
        While dr.Read()
          ' The allowed IP ranges are stored encrypted on the list. The raw value passes through
          ' CheckNullByte before it is decrypted.
          APIAllowedIPRanges = Crypto.AES_Decrypt(CheckNullByte(dr("APIAllowedIPRanges")))
          ' An empty range setting means no IP restriction. Any other value is checked against the
          ' caller by AuthorizeIPAddressAttribute.
          If APIAllowedIPRanges <> "" Then
            If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) = True Then
              IsIPAllowed = True
            Else
              IsIPAllowed = False
            End If
          Else
            IsIPAllowed = True
          End If

          If IsIPAllowed = False Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
          End If

          'Check password list type vs api key type
          If ValidateAPIKey = True AndAlso SystemSettings.SystemWideAPIKeyInUse = True Then
            If dr("PrivatePasswordList").ToString = "True" Then
              ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The System Wide API Key cannot be used with Private Password Lists."), True)
            End If
          End If

          ' The system's configured culture controls the "d" short date pattern used for date-type
          ' generic fields and the expiry date. For example, en-US puts the month first, while
          ' many other cultures put the day first.
          Dim ci As New CultureInfo(SystemSettings.CultureInfo)
          Dim _Password As New Password()
          _Password.PasswordID = dr("PasswordID")
          _Password.Title = dr("Title").ToString()
          _Password.Domain = dr("ADDomainNetBIOS").ToString()
          _Password.HostName = dr("HostName").ToString()
          _Password.UserName = dr("UserName").ToString()
          _Password.Description = dr("Description").ToString()

          ' A null or empty column skips extraction and returns an empty string.
          If dr("GenericField1").ToString() <> "" Then
            ' Type code "6" marks a date field. The extracted value is converted to Date and
            ' reformatted as a short date in the configured culture.
            If GF1SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField1").ToString(), "Generic Field 1", GF1SettingsArray(7))
              _Password.GenericField1 = DateValue.ToString("d", ci)
            Else
              ' All non-date types keep the string returned by ExtractGenericFieldValue. It
              ' receives the record ID, the stored text, a display label and settings index 7.
              _Password.GenericField1 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField1").ToString(), "Generic Field 1", GF1SettingsArray(7))
              If ShowHistoricalPassword = True And GF1SettingsArray(3) = "3" Then
                _Password.GenericField1 = ""
              End If
            End If
          Else
            _Password.GenericField1 = ""
          End If

          ' Fields 2 to 10 repeat the same three-way handling as field 1, each using its own
          ' settings array and label.
          If dr("GenericField2").ToString() <> "" Then
            If GF2SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField2").ToString(), "Generic Field 2", GF2SettingsArray(7))
              _Password.GenericField2 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField2 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField2").ToString(), "Generic Field 2", GF2SettingsArray(7))
              If ShowHistoricalPassword = True And GF2SettingsArray(3) = "3" Then
                _Password.GenericField2 = ""
              End If
            End If
          Else
            _Password.GenericField2 = ""
          End If

          If dr("GenericField3").ToString() <> "" Then
            If GF3SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField3").ToString(), "Generic Field 3", GF3SettingsArray(7))
              _Password.GenericField3 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField3 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField3").ToString(), "Generic Field 3", GF3SettingsArray(7))
              If ShowHistoricalPassword = True And GF3SettingsArray(3) = "3" Then
                _Password.GenericField3 = ""
              End If
            End If
          Else
            _Password.GenericField3 = ""
          End If

          If dr("GenericField4").ToString() <> "" Then
            If GF4SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField4").ToString(), "Generic Field 4", GF4SettingsArray(7))
              _Password.GenericField4 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField4 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField4").ToString(), "Generic Field 4", GF4SettingsArray(7))
              If ShowHistoricalPassword = True And GF4SettingsArray(3) = "3" Then
                _Password.GenericField4 = ""
              End If
            End If
          Else
            _Password.GenericField4 = ""
          End If

          If dr("GenericField5").ToString() <> "" Then
            If GF5SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField5").ToString(), "Generic Field 5", GF5SettingsArray(7))
              _Password.GenericField5 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField5 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField5").ToString(), "Generic Field 5", GF5SettingsArray(7))
              If ShowHistoricalPassword = True And GF5SettingsArray(3) = "3" Then
                _Password.GenericField5 = ""
              End If
            End If
          Else
            _Password.GenericField5 = ""
          End If

          If dr("GenericField6").ToString() <> "" Then
            If GF6SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField6").ToString(), "Generic Field 6", GF6SettingsArray(7))
              _Password.GenericField6 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField6 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField6").ToString(), "Generic Field 6", GF6SettingsArray(7))
              If ShowHistoricalPassword = True And GF6SettingsArray(3) = "3" Then
                _Password.GenericField6 = ""
              End If
            End If
          Else
            _Password.GenericField6 = ""
          End If

          If dr("GenericField7").ToString() <> "" Then
            If GF7SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField7").ToString(), "Generic Field 7", GF7SettingsArray(7))
              _Password.GenericField7 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField7 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField7").ToString(), "Generic Field 7", GF7SettingsArray(7))
              If ShowHistoricalPassword = True And GF7SettingsArray(3) = "3" Then
                _Password.GenericField7 = ""
              End If
            End If
          Else
            _Password.GenericField7 = ""
          End If

          If dr("GenericField8").ToString() <> "" Then
            If GF8SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField8").ToString(), "Generic Field 8", GF8SettingsArray(7))
              _Password.GenericField8 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField8 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField8").ToString(), "Generic Field 8", GF8SettingsArray(7))
              If ShowHistoricalPassword = True And GF8SettingsArray(3) = "3" Then
                _Password.GenericField8 = ""
              End If
            End If
          Else
            _Password.GenericField8 = ""
          End If

          If dr("GenericField9").ToString() <> "" Then
            If GF9SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField9").ToString(), "Generic Field 9", GF9SettingsArray(7))
              _Password.GenericField9 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField9 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField9").ToString(), "Generic Field 9", GF9SettingsArray(7))
              If ShowHistoricalPassword = True And GF9SettingsArray(3) = "3" Then
                _Password.GenericField9 = ""
              End If
            End If
          Else
            _Password.GenericField9 = ""
          End If

          If dr("GenericField10").ToString() <> "" Then
            If GF10SettingsArray(3) = "6" Then
              Dim DateValue As Date = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField10").ToString(), "Generic Field 10", GF10SettingsArray(7))
              _Password.GenericField10 = DateValue.ToString("d", ci)
            Else
              _Password.GenericField10 = ExtractGenericFieldValue(dr("PasswordID"), dr("GenericField10").ToString(), "Generic Field 10", GF10SettingsArray(7))
              If ShowHistoricalPassword = True And GF10SettingsArray(3) = "3" Then
                _Password.GenericField10 = ""
              End If
            End If
          Else
            _Password.GenericField10 = ""
          End If

          ' A null account type is returned as 0 rather than an empty string. Otherwise the text
          ' of the ID is converted implicitly to the property's type.
          If dr("AccountTypeID").ToString() = "" Then
            _Password.AccountTypeID = 0
          Else
            _Password.AccountTypeID = dr("AccountTypeID").ToString()
          End If

          _Password.Notes = dr("Notes").ToString()
          _Password.URL = dr("URL").ToString()
          If ShowPassword = False Then
            _Password.Password = ExtractPasswordValue("Passwords", "PasswordID", dr("PasswordID"), "Password", Crypto.AES_Decrypt(CheckNullByte(dr("Password"))))
          Else
            _Password.Password = ""
          End If
          ' A null expiry date becomes an empty string. Otherwise the stored value goes through
          ' CDate and is formatted with the same culture as the date fields.
          If dr("ExpiryDate").ToString <> "" Then
            Dim ExpiryDate As Date = CDate(dr("ExpiryDate"))
            _Password.ExpiryDate = ExpiryDate.ToString("d", ci)
          Else
            _Password.ExpiryDate = ""
          End If
          ' AllowExport is copied as the column's ToString text.
          _Password.AllowExport = dr("AllowExport").ToString
          _Password.AccountType = dr("AccountType").ToString()
          ' The record is added before auditing, so the audit entry is written only after the
          ' object has been fully built.
          _Passwords.Add(_Password)

          If AddAudit = True Then
            ' The audit text uses the row's title and list name from the joined query. Both IDs
            ' are passed so the entry can be tied to the list and the record.
            AddAuditing("Password Retrieved", "The Password record '" & dr("Title").ToString & "' from the Password List '" & dr("PasswordList").ToString & "' was retrieved via the API.", PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")
          End If
        End While
      Else
        ' No matching row, because the ID does not exist or the record is flagged deleted,
        ' produces a NotFound response naming the requested ID.
        ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordID '{0}' either not found in database, or could possibly be stored in Recycle Bin.", PasswordID), True)
      End If

      dr.Dispose()

    End Using

    ' The list contains the Password objects built from each row read by the loop above.
    Return _Passwords
  End Function
#End Region

End Class
