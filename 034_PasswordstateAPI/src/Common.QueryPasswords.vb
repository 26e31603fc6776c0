' Returns the password records of one password list to the Web API and deletes rows from any table
' by a single key column. QueryPasswords runs its checks in order: the API key (when asked to),
' then the list's colon-separated API key settings, then per-row IP ranges and private-list rules.
' Its first query loads the list's ten generic-field settings. Its second query reads every
' non-deleted password, shapes each into a Password and writes audit entries. Both queries open
' their own SqlConnection from the "PasswordstateConnectionString" setting, while
' CommonDeleteRoutine reaches the same database through OLE DB.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Globalization
Imports System.Data.OleDb
Imports System.Net
Imports PasswordstateAPI.Passwordstate.Crypto

Partial Public Class Common

  ''' <summary>
  ''' Returns the list's passwords ordered by Title. Refusals are reported through
  ''' ShowHttpResponseMessage with HTTP 401, 403 or 404. ExludePassword blanks every Password field
  ''' and turns off the per-row audit entries. PreventAuditing turns off all audit entries.
  ''' </summary>
  Public Shared Function QueryPasswords(ByVal PasswordListID As Integer, _
                                        ByVal APIKey As String, _
                                        ByVal PreventAuditing As Boolean, _
                                        ByVal ValidateAPIKey As Boolean, _
                                        ByVal ExludePassword As Boolean _
                                       ) As IEnumerable(Of Password)

    Dim strSQL As String = ""
    ' Starts True and is recomputed for every row from that row's decrypted IP ranges.
    Dim blnAuthorised As Boolean = True
    Dim strAllowedIPRanges As String = ""
    ' Holds the list name from the last row read, for use in the summary audit entry written after
    ' the loop.
    Dim strPasswordList As String = ""

    Dim pList As New List(Of Password)

    ' A missing key and a key that ValidateAPIKey rates as PasswordListAccess.None get the same
    ' 401 message, so the caller cannot tell which check failed.
    If ValidateAPIKey Then
      If IsNothing(APIKey) Then
        ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
      ElseIf Common.ValidateAPIKey(CStr(PasswordListID), APIKey) = PasswordListAccess.None Then
        ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
      End If
    End If


    Dim strAPIKeySettings As String = QueryAPIKeySettings(PasswordListID)
    ' The settings string must split into at least six colon-separated parts, each accepted by
    ' CBool. For example "True:False:False:False:False:True" enables retrieval and turns on hiding
    ' for generic fields whose settings element 3 is "3".
    Dim strAPIKeySettingsArray = strAPIKeySettings.Split(":"c)

    Dim blnRetrieveAPIEnabled As Boolean = CBool(strAPIKeySettingsArray(0))
    Dim blnAddAPIEnabled As Boolean = CBool(strAPIKeySettingsArray(1))
    Dim blnModifyAPIEnabled As Boolean = CBool(strAPIKeySettingsArray(2))
    Dim blnDeleteAPIEnabled As Boolean = CBool(strAPIKeySettingsArray(3))
    ' When this fifth flag is False, the stored password is decrypted and returned. When it is
    ' True, the Password field is left blank.
    Dim blnPasswordRetrievalEnabled As Boolean = CBool(strAPIKeySettingsArray(4))
    Dim blnHideEmergencyAccessPasswords As Boolean = CBool(strAPIKeySettingsArray(5))

    If blnRetrieveAPIEnabled = False Then
      ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The API Key Settings for the Password List with ID '{0}' prevents Retrieval of Passwords.", PasswordListID), True)
    End If

    ' Each array starts with eight empty strings so that indexes 3 and 7 exist even when the list
    ' has no settings row. With those defaults, element 3 matches neither "6" nor "3", so values
    ' pass through ExtractGenericFieldValue with an empty element 7.
    Dim strGenericField1Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField2Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField3Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField4Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField5Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField6Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField7Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField8Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField9Settings As String() = {"", "", "", "", "", "", "", ""}
    Dim strGenericField10Settings As String() = {"", "", "", "", "", "", "", ""}

    ' The first connection only reads the column settings, and it is closed before the password
    ' query opens a second connection.
    Using openConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

      openConnection.Open()
      strSQL = "SELECT * "
      strSQL &= "FROM [PasswordListColumnSettings] "
      strSQL &= "WHERE (PasswordListID = @PasswordListID)"

      Dim command As New SqlCommand(strSQL, openConnection)
      command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

      Dim reader As SqlDataReader = command.ExecuteReader()

      If reader.HasRows Then
        ' Each field's settings string is split on ";". A stored string must yield at least eight
        ' parts, because the row loop indexes elements 3 and 7. If several settings rows exist for
        ' the list, the last one read wins.
        While reader.Read()
          strGenericField1Settings = reader("GenericField1_Settings").Split(New Char() {";"c})
          strGenericField2Settings = reader("GenericField2_Settings").Split(New Char() {";"c})
          strGenericField3Settings = reader("GenericField3_Settings").Split(New Char() {";"c})
          strGenericField4Settings = reader("GenericField4_Settings").Split(New Char() {";"c})
          strGenericField5Settings = reader("GenericField5_Settings").Split(New Char() {";"c})
          strGenericField6Settings = reader("GenericField6_Settings").Split(New Char() {";"c})
          strGenericField7Settings = reader("GenericField7_Settings").Split(New Char() {";"c})
          strGenericField8Settings = reader("GenericField8_Settings").Split(New Char() {";"c})
          strGenericField9Settings = reader("GenericField9_Settings").Split(New Char() {";"c})
          strGenericField10Settings = reader("GenericField10_Settings").Split(New Char() {";"c})

        End While
      End If

      reader.Dispose()

    End Using


    Using openConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

      openConnection.Open()

      ' The joins to AccountTypes, ADDomains and Hosts are LEFT OUTER, so missing lookups come
      ' back as DBNull. ToString then turns these into empty strings rather than dropping the
      ' password. The INNER JOIN means a password needs an existing PasswordLists row.
      strSQL = "SELECT Passwords.*, AccountTypes.AccountType, PasswordLists.PasswordList, PasswordLists.PrivatePasswordList, PasswordLists.APIAllowedIPRanges, ADDomains.ADDomainNetBIOS, Hosts.HostName "
      strSQL &= "FROM [Passwords] "
      strSQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
      strSQL &= "LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
      strSQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
      strSQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
      strSQL &= "WHERE (Passwords.PasswordListID = @PasswordListID) AND (Passwords.Deleted = 0) "
      strSQL &= "ORDER BY Passwords.Title"

      Dim command As New SqlCommand(strSQL, openConnection)
      command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

      Dim reader As SqlDataReader = command.ExecuteReader()

      ' Every row carries the same list-level columns, such as APIAllowedIPRanges and
      ' PrivatePasswordList, so the IP and private-list checks are repeated for each row.
      If reader.HasRows Then
        While reader.Read()

          ' A DBNull or empty stored range decrypts to "", which allows every caller. Otherwise
          ' the caller's address must fall within the decrypted ranges.
          strAllowedIPRanges = AES_Decrypt(CheckNullByte(reader("APIAllowedIPRanges")))

          If strAllowedIPRanges = "" Then
            blnAuthorised = True
          Else
            If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(strAllowedIPRanges) Then
              blnAuthorised = True
            Else
              blnAuthorised = False
            End If
          End If

          If blnAuthorised = False Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
          End If


          ' A bit column's ToString gives "True", so this check matches private lists. It only
          ' applies when the key was validated and the system-wide key is the one in use.
          If ValidateAPIKey AndAlso SystemSettings.SystemWideAPIKeyInUse AndAlso reader("PrivatePasswordList").ToString = "True" Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("The System Wide API Key cannot be used with Private Password Lists."), True)
          End If


          ' Short-date output for generic date fields and ExpiryDate uses this configured culture,
          ' so the same date can read differently on differently configured servers.
          Dim culture As New CultureInfo(SystemSettings.CultureInfo)

          Dim _pwd As New Password
          _pwd.PasswordID = CInt(reader("PasswordID"))
          _pwd.Title = reader("Title").ToString
          _pwd.Domain = reader("ADDomainNetBIOS").ToString
          _pwd.HostName = reader("HostName").ToString
          _pwd.UserName = reader("UserName").ToString
          _pwd.Description = reader("Description").ToString

          ' All ten generic fields follow the same pattern. An empty value stays empty. When
          ' settings element 3 is "6", the extracted value is parsed with CDate and output as a
          ' short date "d". Otherwise the extracted value is returned, but it is cleared when
          ' hiding is on and element 3 is "3". Element 7 of the settings is passed to
          ' ExtractGenericFieldValue with the row's PasswordID.
          If reader("GenericField1").ToString <> "" Then
            If strGenericField1Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField1").ToString, "Generic Field 1", strGenericField1Settings(7)))
              _pwd.GenericField1 = dt.ToString("d", culture)
            Else
              _pwd.GenericField1 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField1").ToString, "Generic Field 1", strGenericField1Settings(7))
              ' This uses the non-short-circuit And, so both sides are always evaluated. Both
              ' sides are plain comparisons, so the result is the same as with AndAlso.
              If blnHideEmergencyAccessPasswords = True And strGenericField1Settings(3) = "3" Then
                _pwd.GenericField1 = ""
              End If
            End If
          Else
            _pwd.GenericField1 = ""
          End If

          If reader("GenericField2").ToString <> "" Then
            If strGenericField2Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField2").ToString, "Generic Field 2", strGenericField2Settings(7)))
              _pwd.GenericField2 = dt.ToString("d", culture)
            Else
              _pwd.GenericField2 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField2").ToString, "Generic Field 2", strGenericField2Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField2Settings(3) = "3" Then
                _pwd.GenericField2 = ""
              End If
            End If
          Else
            _pwd.GenericField2 = ""
          End If

          If reader("GenericField3").ToString <> "" Then
            If strGenericField3Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField3").ToString, "Generic Field 3", strGenericField3Settings(7)))
              _pwd.GenericField3 = dt.ToString("d", culture)
            Else
              _pwd.GenericField3 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField3").ToString, "Generic Field 3", strGenericField3Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField3Settings(3) = "3" Then
                _pwd.GenericField3 = ""
              End If
            End If
          Else
            _pwd.GenericField3 = ""
          End If

          If reader("GenericField4").ToString <> "" Then
            If strGenericField4Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField4").ToString, "Generic Field 4", strGenericField4Settings(7)))
              _pwd.GenericField4 = dt.ToString("d", culture)
            Else
              _pwd.GenericField4 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField4").ToString, "Generic Field 4", strGenericField4Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField4Settings(3) = "3" Then
                _pwd.GenericField4 = ""
              End If
            End If
          Else
            _pwd.GenericField4 = ""
          End If

          If reader("GenericField5").ToString <> "" Then
            If strGenericField5Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField5").ToString, "Generic Field 5", strGenericField5Settings(7)))
              _pwd.GenericField5 = dt.ToString("d", culture)
            Else
              _pwd.GenericField5 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField5").ToString, "Generic Field 5", strGenericField5Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField5Settings(3) = "3" Then
                _pwd.GenericField5 = ""
              End If
            End If
          Else
            _pwd.GenericField5 = ""
          End If

          If reader("GenericField6").ToString <> "" Then
            If strGenericField6Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField6").ToString, "Generic Field 6", strGenericField6Settings(7)))
              _pwd.GenericField6 = dt.ToString("d", culture)
            Else
              _pwd.GenericField6 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField6").ToString, "Generic Field 6", strGenericField6Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField6Settings(3) = "3" Then
                _pwd.GenericField6 = ""
              End If
            End If
          Else
            _pwd.GenericField6 = ""
          End If

          If reader("GenericField7").ToString <> "" Then
            If strGenericField7Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField7").ToString, "Generic Field 7", strGenericField7Settings(7)))
              _pwd.GenericField7 = dt.ToString("d", culture)
            Else
              _pwd.GenericField7 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField7").ToString, "Generic Field 7", strGenericField7Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField7Settings(3) = "3" Then
                _pwd.GenericField7 = ""
              End If
            End If
          Else
            _pwd.GenericField7 = ""
          End If

          If reader("GenericField8").ToString <> "" Then
            If strGenericField8Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField8").ToString, "Generic Field 8", strGenericField8Settings(7)))
              _pwd.GenericField8 = dt.ToString("d", culture)
            Else
              _pwd.GenericField8 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField8").ToString, "Generic Field 8", strGenericField8Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField8Settings(3) = "3" Then
                _pwd.GenericField8 = ""
              End If
            End If
          Else
            _pwd.GenericField8 = ""
          End If

          If reader("GenericField9").ToString <> "" Then
            If strGenericField9Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField9").ToString, "Generic Field 9", strGenericField9Settings(7)))
              _pwd.GenericField9 = dt.ToString("d", culture)
            Else
              _pwd.GenericField9 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField9").ToString, "Generic Field 9", strGenericField9Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField9Settings(3) = "3" Then
                _pwd.GenericField9 = ""
              End If
            End If
          Else
            _pwd.GenericField9 = ""
          End If

          If reader("GenericField10").ToString <> "" Then
            If strGenericField10Settings(3) = "6" Then
              Dim dt As Date = CDate(ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField10").ToString, "Generic Field 10", strGenericField10Settings(7)))
              _pwd.GenericField10 = dt.ToString("d", culture)
            Else
              _pwd.GenericField10 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField10").ToString, "Generic Field 10", strGenericField10Settings(7))
              If blnHideEmergencyAccessPasswords = True And strGenericField10Settings(3) = "3" Then
                _pwd.GenericField10 = ""
              End If
            End If
          Else
            _pwd.GenericField10 = ""
          End If

          ' AccountTypeID can be DBNull, whose ToString is "", so a missing account type is
          ' reported as 0.
          If reader("AccountTypeID").ToString = "" Then
            _pwd.AccountTypeID = 0
          Else
            _pwd.AccountTypeID = CInt(reader("AccountTypeID").ToString)
          End If

          _pwd.Notes = reader("Notes").ToString
          _pwd.URL = reader("URL").ToString

          If blnPasswordRetrievalEnabled = False Then
            ' The stored password is DBNull-checked, AES-decrypted and then passed to
            ' ExtractPasswordValue along with the table, key column and PasswordID.
            _pwd.Password = ExtractPasswordValue("Passwords", "PasswordID", reader("PasswordID"), "Password", AES_Decrypt(CheckNullByte(reader("Password"))))
          Else
            _pwd.Password = ""
          End If

          ' This runs after the retrieval-flag branch, so ExludePassword blanks the password
          ' whatever the settings say.
          If ExludePassword = True Then
            _pwd.Password = ""
          End If

          ' A DBNull ExpiryDate becomes "". Otherwise the date is shown as a short date in the
          ' configured culture. For example, in en-US a stored 2024-03-05 would show as
          ' "3/5/2024".
          If reader("ExpiryDate").ToString <> "" Then
            Dim dt As Date = CDate(reader("ExpiryDate"))
            _pwd.ExpiryDate = dt.ToString("d", culture)
          Else
            _pwd.ExpiryDate = ""
          End If

          ' AllowExport must read as a value CBool accepts. A DBNull here would give "" and make
          ' the conversion fail.
          _pwd.AllowExport = CBool(reader("AllowExport").ToString)
          _pwd.AccountType = reader("AccountType").ToString

          strPasswordList = reader("PasswordList").ToString

          pList.Add(_pwd)

          ' The audit text names the title and list, then adds UserName and Description only when
          ' they are non-empty. For example: (Title = Web, UserName = admin).
          Dim strDescription As String = "The 'Retrieving all Passwords in a Password List' API call was made, resulting in the viewing of the password for '" & reader("Title").ToString & "' (" & reader("PasswordList").ToString & "). "

          Dim strPropertyChangeSummary As String = "(Title = " & reader("Title").ToString

          If reader("UserName").ToString <> "" Then
            strPropertyChangeSummary = strPropertyChangeSummary & ", UserName = " & reader("UserName").ToString
          End If

          If reader("Description").ToString <> "" Then
            strPropertyChangeSummary = strPropertyChangeSummary & ", Description = " & reader("Description").ToString
          End If

          strDescription = strDescription & strPropertyChangeSummary & ")."

          ' Per-row "Password Retrieved" entries record the real PasswordID, but only when
          ' auditing is allowed and the password was actually included.
          If PreventAuditing = False AndAlso ExludePassword = False Then
            AddAuditing("Password Retrieved", strDescription, CInt(reader("PasswordListID")), CInt(reader("PasswordID")), AuditType.PasswordViewed, "", "WebAPI", "Web API", "Account")
          End If

        End While

      Else

        ' No non-deleted passwords in the list (or no such list) gives a 404 instead of an empty
        ' collection.
        ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("No Passwords found in the Password Lists for PasswordListID of '{0}'.", PasswordListID), True)
      End If

      ' The summary entry uses PasswordID 0 and the list name from the last row. Its wording
      ' depends on whether passwords were blanked.
      If PreventAuditing = False Then

        If ExludePassword = False Then
          AddAuditing("Password Retrieved", "All the Passwords for the Password List '" & strPasswordList & "' was retrieved via the API.", PasswordListID, 0, AuditType.PasswordViewed, "", "WebAPI", "Web API", "Account")
        Else
          AddAuditing("Password Retrieved", "All the Passwords for the Password List '" & strPasswordList & "' was retrieved via the API, but with the Password field being intentionally returned blank.", PasswordListID, 0, AuditType.PasswordViewed, "", "WebAPI", "Web API", "Account")
        End If

      End If

      reader.Dispose()

    End Using

    Return pList

  End Function

  ''' <summary>
  ''' Deletes every row in strTable whose strFieldName column equals strFieldValue. The table and
  ''' column names are inserted into the SQL as bracketed identifiers, and the value is sent as a
  ''' parameter.
  ''' </summary>
  Public Shared Sub CommonDeleteRoutine(ByVal strTable As String, ByVal strFieldName As String, ByVal strFieldValue As String)

    Dim strSQL As String = ""
    ' The SQL Server connection string gets an OLE DB provider prefix, because OleDbConnection
    ' needs a Provider entry.
    Dim conn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

    ' Any "]" inside a name is doubled so that the name stays one bracketed identifier. For
    ' example, table "a]b" becomes "[a]]b]". The value uses the positional "?" placeholder, which
    ' OLE DB matches by order, not by name.
    strSQL = "DELETE FROM [" & Replace(strTable, "]", "]]") & "] WHERE ([" & Replace(strFieldName, "]", "]]") & "] = ?)"
    Dim command As OleDbCommand = New OleDbCommand(strSQL, conn)
    command.Parameters.AddWithValue(strFieldName, strFieldValue)
    ' The Finally block closes and disposes the connection and command even when Open or
    ' ExecuteNonQuery throws. The exception still reaches the caller.
    Try
      conn.Open()
      command.ExecuteNonQuery()
    Finally
      conn.Close()
      command.Dispose()
      conn.Dispose()
    End Try

  End Sub

End Class
