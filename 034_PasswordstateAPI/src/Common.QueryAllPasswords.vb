' Builds the API response that returns every password the caller may see. Private lists, folders
' and deleted entries are left out. The API key is checked first, then one joined query is read
' row by row. Each row is filtered twice: by the list's allowed IP ranges, and by the list's
' decrypted flags for which API calls it allows. Rows that pass are turned into PasswordsAll
' records, with generic fields formatted from the list's column settings. Unless auditing is
' suppressed, each returned password gets its own audit entry, and one summary entry follows the
' loop.
Imports System.Data.SqlClient
Imports System.Net

Partial Public Class Common

#Region "Query All Passwords"
    ''' <summary>
    ''' Returns the records in query order: by password list name, then by title within each list.
    ''' PreventAuditing set to True skips both the per-password audit entries and the closing
    ''' summary entry.
    ''' </summary>
    Public Shared Function QueryAllPasswords(ByVal APIKey As String, ByVal PreventAuditing As Boolean) As IEnumerable(Of PasswordsAll)

        ' Holds the query text, built up piece by piece inside the Using block.
        Dim _SQL As String = String.Empty
        ' Set again on every row before it is read, so one list's IP result never carries over to
        ' the next row.
        Dim _ProcessPassword As Boolean = True
        Dim _AllowedIPAddresses As String = String.Empty
        ' The result list; it stays empty when no rows match or when every row is filtered out.
        Dim _ListOfAllPasswords As New List(Of PasswordsAll)()

        ' A missing key and a key that ValidateAPIKey scores as 0 both get the same Unauthorized
        ' response and message.
        If IsNothing(APIKey) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
        ElseIf Common.ValidateAPIKey("", APIKey) = 0 Then ' Invalid API Key was specified
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
        End If

        ' Placeholders of eight empty entries, so indexes 3 and 7 exist. Each array is replaced by
        ' a fresh split of the current row's settings before it is read, so settings from one list
        ' never leak into another.
        Dim _GenericField1_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField2_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField3_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField4_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField5_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField6_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField7_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField8_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField9_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim _GenericField10_Settings() As String = {"", "", "", "", "", "", "", ""}


        ' The connection string comes from the application configuration; the Using block closes
        ' the connection even if reading throws part way through.
        Using sqlConn As New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConn.Open()

            ' Passwords.* and PasswordListColumnSettings.* are both selected, so the per-list
            ' column settings arrive on every password row. This avoids a second query per list.
            _SQL = "SELECT Passwords.*, AccountTypes.AccountType, PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.AuthorisedAPICalls, PasswordLists.APIAllowedIPRanges, PasswordListColumnSettings.*, ADDomains.ADDomainNetBIOS, Hosts.HostName "
            _SQL += "FROM [Passwords] "
            _SQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            _SQL += "LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
            _SQL += "FULL OUTER JOIN [PasswordListColumnSettings] ON PasswordLists.PasswordListID = PasswordListColumnSettings.PasswordListID " ' Allow retrieval of passwords, even if individual Password Lists have been marked for deletion, and PasswordListColumnSettings for those lists do not exist
            _SQL += "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            _SQL += "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            ' The WHERE clause limits results to shared, non-folder lists and to passwords not
            ' flagged as deleted.
            _SQL += "WHERE (PrivatePasswordList = 0) AND (Folder = 0) AND (Passwords.Deleted = 0) "
            ' This ordering is the order in which records are added to the returned list.
            _SQL += "ORDER BY PasswordLists.PasswordList, Passwords.Title"

            Dim sqlCmd As New SqlCommand(_SQL, sqlConn)
            ' The reader is forward-only. Every field of the current row must be read before the
            ' next Read call.
            Dim rdr As SqlDataReader = sqlCmd.ExecuteReader()

            ' When there are no rows, the loop is skipped, but the summary audit entry below is
            ' still written.
            If rdr.HasRows Then
                While (rdr.Read)


                    ' The list's AuthorisedAPICalls value is decrypted and passed through
                    ' ExtractPasswordValue, then split on colons into six flags. For example,
                    ' "True:False:True:False:False:True" gives QueryAllPasswords True,
                    ' AddPasswordToPasswordList False and UpdatePasswordInPasswordList True. A
                    ' value with fewer than six parts would fail at the missing index.
                    Dim _ValueAndEnabled() As String = ExtractPasswordValue("PasswordLists", "PasswordListID", rdr("PasswordListID"), "AuthorisedAPICalls", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(rdr("AuthorisedAPICalls")))).ToString.Split(":")

                    ' Each string is turned into a Boolean by implicit conversion, so the parts
                    ' must be values such as "True" or "False". Only the flags at positions 0, 4
                    ' and 5 are read below.
                    Dim _QueryAllPasswords As Boolean = _ValueAndEnabled(0)
                    Dim _APICallEnabled1 As Boolean = _ValueAndEnabled(1)
                    Dim _QueryIndividualPassword As Boolean = _ValueAndEnabled(2)
                    Dim _APICallEnabled3 As Boolean = _ValueAndEnabled(3)
                    Dim _AddPasswordToPasswordList As Boolean = _ValueAndEnabled(4)
                    Dim _UpdatePasswordInPasswordList As Boolean = _ValueAndEnabled(5)

                    ' Check if IP Address is authorised
                    _AllowedIPAddresses = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(rdr("APIAllowedIPRanges")))
                    ' An empty allowed-IP value puts no limit on the list. A non-empty value is
                    ' checked by IsIpAddressValidForPasswordList, and the row is skipped when the
                    ' caller's address is not accepted.
                    If _AllowedIPAddresses <> "" Then
                        If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(_AllowedIPAddresses) Then
                            _ProcessPassword = True ' IP Address is allowed to be performing this operation
                        Else
                            _ProcessPassword = False ' IP Address is not allowed to be performing this operation
                        End If
                    Else
                        _ProcessPassword = True
                    End If

                    If _ProcessPassword Then

                        ' Rows from lists that do not allow this call are skipped silently. They
                        ' produce neither a record nor an audit entry.
                        If _QueryAllPasswords Then

                            ' Each settings string is split on semicolons. Index 3 picks how the
                            ' field is handled and index 7 is passed on to
                            ' ExtractGenericFieldValue. For example, "a;b;c;6;d;e;f;g" gives index
                            ' 3 = "6" and index 7 = "g".
                            _GenericField1_Settings = rdr("GenericField1_Settings").ToString.Split(";")
                            _GenericField2_Settings = rdr("GenericField2_Settings").ToString.Split(";")
                            _GenericField3_Settings = rdr("GenericField3_Settings").ToString.Split(";")
                            _GenericField4_Settings = rdr("GenericField4_Settings").ToString.Split(";")
                            _GenericField5_Settings = rdr("GenericField5_Settings").ToString.Split(";")
                            _GenericField6_Settings = rdr("GenericField6_Settings").ToString.Split(";")
                            _GenericField7_Settings = rdr("GenericField7_Settings").ToString.Split(";")
                            _GenericField8_Settings = rdr("GenericField8_Settings").ToString.Split(";")
                            _GenericField9_Settings = rdr("GenericField9_Settings").ToString.Split(";")
                            _GenericField10_Settings = rdr("GenericField10_Settings").ToString.Split(";")


                            ' Built on every row from the configured culture name. Every date in
                            ' the record is written with that culture's short date pattern "d".
                            Dim myProvider As New System.Globalization.CultureInfo(SystemSettings.CultureInfo)
                            Dim _Passwords As New PasswordsAll

                            ' PasswordListID and PasswordID are assigned straight from the reader.
                            ' The other text columns use ToString, which turns a database NULL
                            ' into an empty string.
                            _Passwords.PasswordListID = rdr("PasswordListID")
                            _Passwords.PasswordList = rdr("PasswordList").ToString
                            _Passwords.TreePath = rdr("TreePath").ToString
                            _Passwords.PasswordID = rdr("PasswordID")
                            _Passwords.Title = rdr("Title").ToString
                            ' Domain and HostName come from left outer joins, so a password with
                            ' no domain or host gets an empty string here.
                            _Passwords.Domain = rdr("ADDomainNetBIOS").ToString '  The display value
                            _Passwords.HostName = rdr("HostName").ToString '  The display value
                            _Passwords.UserName = rdr("UserName").ToString
                            _Passwords.Description = rdr("Description").ToString


                            ' Check each Generic Field to see if it has a value
                            If rdr("GenericField1").ToString <> "" Then
                                ' For a date field, the extracted value is converted to Date and
                                ' rewritten in the culture's short date pattern. The index-3 "3"
                                ' blanking rule below applies only to the non-date branch.
                                If _GenericField1_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField1").ToString, "Generic Field 1", _GenericField1_Settings(7))
                                    _Passwords.GenericField1 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField1 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField1").ToString, "Generic Field 1", _GenericField1_Settings(7))
                                    ' When the sixth API flag is True and index 3 of this field's
                                    ' settings is "3", the extracted value is replaced with an
                                    ' empty string. Otherwise the extracted value is returned as
                                    ' is.
                                    If _UpdatePasswordInPasswordList = True And _GenericField1_Settings(3) = "3" Then _Passwords.GenericField1 = ""
                                End If
                            Else
                                _Passwords.GenericField1 = ""
                            End If
                            ' Same handling as Generic Field 1, using the second settings array
                            ' and label.
                            If rdr("GenericField2").ToString <> "" Then
                                If _GenericField2_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField2").ToString, "Generic Field 2", _GenericField2_Settings(7))
                                    _Passwords.GenericField2 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField2 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField2").ToString, "Generic Field 2", _GenericField2_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField2_Settings(3) = "3" Then _Passwords.GenericField2 = ""
                                End If
                            Else
                                _Passwords.GenericField2 = ""
                            End If
                            ' Same handling as Generic Field 1, using the third settings array and
                            ' label.
                            If rdr("GenericField3").ToString <> "" Then
                                If _GenericField3_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField3").ToString, "Generic Field 3", _GenericField3_Settings(7))
                                    _Passwords.GenericField3 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField3 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField3").ToString, "Generic Field 3", _GenericField3_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField3_Settings(3) = "3" Then _Passwords.GenericField3 = ""
                                End If
                            Else
                                _Passwords.GenericField3 = ""
                            End If
                            ' Same handling as Generic Field 1, using the fourth settings array
                            ' and label.
                            If rdr("GenericField4").ToString <> "" Then
                                If _GenericField4_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField4").ToString, "Generic Field 4", _GenericField4_Settings(7))
                                    _Passwords.GenericField4 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField4 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField4").ToString, "Generic Field 4", _GenericField4_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField4_Settings(3) = "3" Then _Passwords.GenericField4 = ""
                                End If
                            Else
                                _Passwords.GenericField4 = ""
                            End If
                            ' Same handling as Generic Field 1, using the fifth settings array and
                            ' label.
                            If rdr("GenericField5").ToString <> "" Then
                                If _GenericField5_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField5").ToString, "Generic Field 5", _GenericField5_Settings(7))
                                    _Passwords.GenericField5 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField5 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField5").ToString, "Generic Field 5", _GenericField5_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField5_Settings(3) = "3" Then _Passwords.GenericField5 = ""
                                End If
                            Else
                                _Passwords.GenericField5 = ""
                            End If
                            ' Same handling as Generic Field 1, using the sixth settings array and
                            ' label.
                            If rdr("GenericField6").ToString <> "" Then
                                If _GenericField6_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField6").ToString, "Generic Field 6", _GenericField6_Settings(7))
                                    _Passwords.GenericField6 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField6 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField6").ToString, "Generic Field 6", _GenericField6_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField6_Settings(3) = "3" Then _Passwords.GenericField6 = ""
                                End If
                            Else
                                _Passwords.GenericField6 = ""
                            End If
                            ' Same handling as Generic Field 1, using the seventh settings array
                            ' and label.
                            If rdr("GenericField7").ToString <> "" Then
                                If _GenericField7_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField7").ToString, "Generic Field 7", _GenericField7_Settings(7))
                                    _Passwords.GenericField7 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField7 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField7").ToString, "Generic Field 7", _GenericField7_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField7_Settings(3) = "3" Then _Passwords.GenericField7 = ""
                                End If
                            Else
                                _Passwords.GenericField7 = ""
                            End If
                            ' Same handling as Generic Field 1, using the eighth settings array
                            ' and label.
                            If rdr("GenericField8").ToString <> "" Then
                                If _GenericField8_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField8").ToString, "Generic Field 8", _GenericField8_Settings(7))
                                    _Passwords.GenericField8 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField8 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField8").ToString, "Generic Field 8", _GenericField8_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField8_Settings(3) = "3" Then _Passwords.GenericField8 = ""
                                End If
                            Else
                                _Passwords.GenericField8 = ""
                            End If
                            ' Same handling as Generic Field 1, using the ninth settings array and
                            ' label.
                            If rdr("GenericField9").ToString <> "" Then
                                If _GenericField9_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField9").ToString, "Generic Field 9", _GenericField9_Settings(7))
                                    _Passwords.GenericField9 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField9 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField9").ToString, "Generic Field 9", _GenericField9_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField9_Settings(3) = "3" Then _Passwords.GenericField9 = ""
                                End If
                            Else
                                _Passwords.GenericField9 = ""
                            End If
                            ' Same handling as Generic Field 1, using the tenth settings array and
                            ' label.
                            If rdr("GenericField10").ToString <> "" Then
                                If _GenericField10_Settings(3) = "6" Then ' Need to format Date
                                    Dim _DateValue As Date = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField10").ToString, "Generic Field 10", _GenericField10_Settings(7))
                                    _Passwords.GenericField10 = _DateValue.ToString("d", myProvider)
                                Else
                                    _Passwords.GenericField10 = ExtractGenericFieldValue(rdr("PasswordID"), rdr("GenericField10").ToString, "Generic Field 10", _GenericField10_Settings(7))
                                    If _UpdatePasswordInPasswordList = True And _GenericField10_Settings(3) = "3" Then _Passwords.GenericField10 = ""
                                End If
                            Else
                                _Passwords.GenericField10 = ""
                            End If


                            ' A NULL AccountTypeID reads as an empty string and is mapped to 0.
                            ' Any other value is assigned through implicit conversion from its
                            ' text.
                            If rdr("AccountTypeID").ToString = "" Then
                                _Passwords.AccountTypeID = 0
                            Else
                                _Passwords.AccountTypeID = rdr("AccountTypeID").ToString
                            End If
                            _Passwords.Notes = rdr("Notes").ToString
                            _Passwords.URL = rdr("URL").ToString

                            ' The password is decrypted and extracted only when the fifth flag is
                            ' False. When that flag is True, the record carries an empty password.
                            If Not _AddPasswordToPasswordList Then

                                ' CheckNullByte is applied to the stored value before AES
                                ' decryption, and the result then goes through
                                ' ExtractPasswordValue. This is the same route used for the list's
                                ' API flags above.
                                _Passwords.Password = ExtractPasswordValue("Passwords", "PasswordID", rdr("PasswordID"), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(rdr("Password"))))

                            Else
                                _Passwords.Password = ""
                            End If

                            ' A NULL expiry date reads as an empty string and is returned as one.
                            ' Otherwise the column is read as a Date and written in the culture's
                            ' short date pattern.
                            If rdr("ExpiryDate").ToString <> "" Then
                                Dim _DateValue As Date = rdr("ExpiryDate")
                                _Passwords.ExpiryDate = _DateValue.ToString("d", myProvider)
                            Else
                                _Passwords.ExpiryDate = ""
                            End If

                            _Passwords.AllowExport = rdr("AllowExport").ToString

                            ' AccountType comes from a left outer join, so it is an empty string
                            ' when the password has no account type.
                            _Passwords.AccountType = rdr("AccountType").ToString

                            Dim _PasswordListName As String = rdr("PasswordList").ToString

                            ' The record is added before its audit entry is written. A failure in
                            ' AddAuditing therefore happens after the record is already in the
                            ' list.
                            _ListOfAllPasswords.Add(_Passwords)

                            ' The audit text always names the title and list. Username and
                            ' description are added only when non-empty. For example, title "Web",
                            ' username "admin" and an empty description give "(Title = Web,
                            ' UserName = admin)."
                            Dim _AuditDescription As String = "The 'Retrieving all Passwords in all Password Lists' API call was made, resulting in the viewing of the password for '" + rdr("Title").ToString + "' (" + rdr("PasswordList").ToString + "). "
                            Dim _SameLineDetails As String = "(Title = " + rdr("Title").ToString
                            If rdr("UserName").ToString <> "" Then _SameLineDetails += ", UserName = " + rdr("UserName").ToString
                            If rdr("Description").ToString <> "" Then _SameLineDetails += ", Description = " + rdr("Description").ToString
                            _AuditDescription = _AuditDescription + _SameLineDetails + ")."


                            ' One entry is written for each returned password, tied to its list
                            ' and password IDs with the Viewed action.
                            If Not PreventAuditing Then Common.AddAuditing("Password Retrieved", _AuditDescription, rdr("PasswordListID"), rdr("PasswordID"), PasswordstateAPI.PasswordActions.Viewed, "", "WebAPI", "Web API", "Account")

                        End If

                    End If

                End While

            End If

            ' The summary entry uses 0 for both the list and password IDs. It is written once per
            ' call, even when nothing was returned.
            If Not PreventAuditing Then
                Common.AddAuditing("Password Retrieved", "All Passwords for all Password Lists was retrieved via the API.", 0, 0, PasswordstateAPI.PasswordActions.Viewed, "", "WebAPI", "Web API", "Account")
            End If


            ' The reader is disposed before the Using block closes the connection.
            rdr.Dispose()

        End Using

        ' Records come back in the query's sort order, restricted to rows that passed the IP check
        ' and whose list allows this call.
        Return _ListOfAllPasswords

    End Function
#End Region


End Class
