Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Formatting
Imports System.Web.Http
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Globalization
Imports Moserware.SecretSplitter
Imports Moserware.SecretSplitter.Shamir

Partial Public Class Common

#Region "  HIGH LEVEL Methods "

    Public Shared Function SearchPasswords(ByVal PasswordListID As String, ByVal SearchCriteria As String, ByVal APIKey As String, ByVal ExcludePassword As Boolean, ByVal PreventAuditing As Boolean) As IEnumerable(Of SearchPasswordsResults)
        Dim SQL As String = ""
        Dim Authorized As Boolean = True
        Dim AllowedIPRanges As String = ""
        Dim PasswordSearchResults As New List(Of SearchPasswordsResults)
    
        '// Validate the API Key 
        If ValidateAPIKey(PasswordListID, APIKey) = False Then
            If PasswordListID <> "" Then
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
            Else
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
            End If
        End If

        Dim SearchCriteriaEncapsulated As Boolean = False

        If Left(SearchCriteria, 1) = """" And Right(SearchCriteria, 1) = """" Then
            SearchCriteriaEncapsulated = True
            SearchCriteria = SearchCriteria.TrimStart(CType("""", Char))
            SearchCriteria = SearchCriteria.TrimEnd(CType("""", Char))
        End If

        SearchCriteria = SearchCriteria.Replace("'", "''")

        Dim GenericField1_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField2_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField3_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField4_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField5_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField6_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField7_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField8_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField9_Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim GenericField10_Settings() As String = {"", "", "", "", "", "", "", ""}

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim reader As SqlDataReader
            sqlConnection1.Open()
            
            SQL = "SELECT Passwords.*, AccountTypes.AccountType, PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.AuthorisedAPICalls, PasswordLists.APIAllowedIPRanges, PasswordListColumnSettings.*, ADDomains.ADDomainNetBIOS, Hosts.HostName "
            SQL += "FROM [Passwords] "
            SQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL += "FULL OUTER JOIN [PasswordListColumnSettings] ON PasswordListColumnSettings.PasswordListID = Passwords.PasswordListID "
            SQL += "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
            SQL += "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            SQL += "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            SQL += "WHERE (PasswordLists.Folder = 0 ) AND (Passwords.Deleted = 0) "

            If SystemSettings.SystemWideAPIKeyInUse = True Then
                SQL += "AND (PasswordLists.PrivatePasswordList = 0) "
            End If

            If PasswordListID <> "" Then
                SQL += "AND (Passwords.PasswordListID = @PasswordListID) "
            End If

            If SearchCriteriaEncapsulated Then
                SQL += "AND ((Passwords.Title = @SearchCriteria) OR (Passwords.UserName = @SearchCriteria) OR (Passwords.Description = @SearchCriteria) OR (Passwords.GenericField1 = @SearchCriteria) "
                SQL += "OR (Passwords.GenericField2 = @SearchCriteria) OR (Passwords.GenericField3 = @SearchCriteria) OR (Passwords.GenericField4 = @SearchCriteria) OR (Passwords.GenericField5 = @SearchCriteria) "
                SQL += "OR (Passwords.GenericField6 = @SearchCriteria) OR (Passwords.GenericField7 = @SearchCriteria) OR (Passwords.GenericField8 = @SearchCriteria) OR (Passwords.GenericField9 = @SearchCriteria) "
                SQL += "OR (Passwords.GenericField10 = @SearchCriteria) OR (Passwords.Notes = @SearchCriteria) OR (Passwords.URL = @SearchCriteria) OR (PasswordLists.TreePath = @SearchCriteria) OR (AccountTypes.AccountType = @SearchCriteria) OR (ADDomains.ADDomainNetBIOS = @SearchCriteria) OR (Hosts.HostName = @SearchCriteria)) "
            Else
                SQL += "AND (" & BuildSearchPhrase(SearchCriteria) & ") "
            End If

            SQL += "ORDER BY Passwords.Title"

            Dim GetPasswords As New SqlCommand(SQL, sqlConnection1)

            If PasswordListID <> "" Then
                GetPasswords.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            End If

            If SearchCriteriaEncapsulated Then
                GetPasswords.Parameters.AddWithValue("@SearchCriteria", SearchCriteria)
            Else
                Dim strSearches As String() = SearchCriteria.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

                For x As Integer = 0 To strSearches.Length - 1
                    Dim ParameterName As String = ""
                    ParameterName = "@SearchCriteria" & x.ToString()
                    GetPasswords.Parameters.AddWithValue(ParameterName, "%" & strSearches(x) & "%")
                Next
            End If

            reader = GetPasswords.ExecuteReader()
            If reader.HasRows Then
                While reader.Read
                    Dim authorizedAPICallSettings As String() = ExtractPasswordValue("PasswordLists", "PasswordListID", CType(reader.Item("PasswordListID"), String), "AuthorisedAPICalls", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(reader.Item("AuthorisedAPICalls")))).ToString().Split(New Char() {":"c})
                    Dim CanRetrieve As Boolean = CType(authorizedAPICallSettings(0), Boolean)
                    Dim CanUpdate As Boolean = CType(authorizedAPICallSettings(1), Boolean)
                    Dim CanDelete As Boolean = CType(authorizedAPICallSettings(2), Boolean)
                    Dim CanAdd As Boolean = CType(authorizedAPICallSettings(3), Boolean)
                    Dim IsSpecificAPIKey As Boolean = CType(authorizedAPICallSettings(4), Boolean)
                    Dim ConvertDatesToShortFormat As Boolean = CType(authorizedAPICallSettings(5), Boolean)

                    AllowedIPRanges = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(reader.Item("APIAllowedIPRanges")))

                    If AllowedIPRanges <> "" Then
                        'Get the IP addresses from the Allowed IP Ranges field and perform a check - and if in the allowed range set Authorized to True, or if not allowed throw an error 
                        If AuthorizeIpAddressAttribute.IsIpAddressValidForPasswordList(AllowedIPRanges) Then
                            Authorized = True
                        Else
                            Authorized = False
                        End If
                    Else
                        Authorized = True
                    End If

                    If PasswordListID <> "" And Authorized = False Then
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
                    End If

                    If Authorized Then
                        If CanRetrieve Then

                            Dim info As System.Globalization.CultureInfo
                            info = New System.Globalization.CultureInfo(SystemSettings.CultureInfo)
                            Dim PSR As New SearchPasswordsResults

                            GenericField1_Settings = reader.Item("GenericField1_Settings").Split(New Char() {";"c})
                            GenericField2_Settings = reader.Item("GenericField2_Settings").Split(New Char() {";"c})
                            GenericField3_Settings = reader.Item("GenericField3_Settings").Split(New Char() {";"c})
                            GenericField4_Settings = reader.Item("GenericField4_Settings").Split(New Char() {";"c})
                            GenericField5_Settings = reader.Item("GenericField5_Settings").Split(New Char() {";"c})
                            GenericField6_Settings = reader.Item("GenericField6_Settings").Split(New Char() {";"c})
                            GenericField7_Settings = reader.Item("GenericField7_Settings").Split(New Char() {";"c})
                            GenericField8_Settings = reader.Item("GenericField8_Settings").Split(New Char() {";"c})
                            GenericField9_Settings = reader.Item("GenericField9_Settings").Split(New Char() {";"c})
                            GenericField10_Settings = reader.Item("GenericField10_Settings").Split(New Char() {";"c})

                            PSR.PasswordID = CType(reader.Item("PasswordID"), Integer)
                            PSR.Title = reader.Item("Title").ToString()
                            PSR.Domain = reader.Item("ADDomainNetBIOS").ToString
                            PSR.HostName = reader.Item("HostName").ToString
                            PSR.UserName = reader.Item("UserName").ToString()
                            PSR.Description = reader.Item("Description").ToString()

                            If reader.Item("GenericField1").ToString <> "" Then
                                If GenericField1_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField1").ToString(), "Generic Field 1", GenericField1_Settings(7))
                                    PSR.GenericField1 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField1 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField1").ToString(), "Generic Field 1", GenericField1_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField1_Settings(3) = "3" Then
                                        PSR.GenericField1 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField1 = ""
                            End If

                            If reader.Item("GenericField2").ToString <> "" Then
                                If GenericField2_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField2").ToString(), "Generic Field 2", GenericField2_Settings(7))
                                    PSR.GenericField2 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField2 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField2").ToString(), "Generic Field 2", GenericField2_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField2_Settings(3) = "3" Then
                                        PSR.GenericField2 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField2 = ""
                            End If

                            If reader.Item("GenericField3").ToString <> "" Then
                                If GenericField3_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField3").ToString(), "Generic Field 3", GenericField3_Settings(7))
                                    PSR.GenericField3 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField3 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField3").ToString(), "Generic Field 3", GenericField3_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField3_Settings(3) = "3" Then
                                        PSR.GenericField3 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField3 = ""
                            End If

                            If reader.Item("GenericField4").ToString <> "" Then
                                If GenericField4_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField4").ToString(), "Generic Field 4", GenericField4_Settings(7))
                                    PSR.GenericField4 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField4 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField4").ToString(), "Generic Field 4", GenericField4_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField4_Settings(3) = "3" Then
                                        PSR.GenericField4 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField4 = ""
                            End If

                            If reader.Item("GenericField5").ToString <> "" Then
                                If GenericField5_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField5").ToString(), "Generic Field 5", GenericField5_Settings(7))
                                    PSR.GenericField5 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField5 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField5").ToString(), "Generic Field 5", GenericField5_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField5_Settings(3) = "3" Then
                                        PSR.GenericField5 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField5 = ""
                            End If

                            If reader.Item("GenericField6").ToString <> "" Then
                                If GenericField6_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField6").ToString(), "Generic Field 6", GenericField6_Settings(7))
                                    PSR.GenericField6 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField6 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField6").ToString(), "Generic Field 6", GenericField6_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField6_Settings(3) = "3" Then
                                        PSR.GenericField6 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField6 = ""
                            End If

                            If reader.Item("GenericField7").ToString <> "" Then
                                If GenericField7_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField7").ToString(), "Generic Field 7", GenericField7_Settings(7))
                                    PSR.GenericField7 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField7 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField7").ToString(), "Generic Field 7", GenericField7_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField7_Settings(3) = "3" Then
                                        PSR.GenericField7 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField7 = ""
                            End If

                            If reader.Item("GenericField8").ToString <> "" Then
                                If GenericField8_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField8").ToString(), "Generic Field 8", GenericField8_Settings(7))
                                    PSR.GenericField8 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField8 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField8").ToString(), "Generic Field 8", GenericField8_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField8_Settings(3) = "3" Then
                                        PSR.GenericField8 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField8 = ""
                            End If

                            If reader.Item("GenericField9").ToString <> "" Then
                                If GenericField9_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField9").ToString(), "Generic Field 9", GenericField9_Settings(7))
                                    PSR.GenericField9 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField9 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField9").ToString(), "Generic Field 9", GenericField9_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField9_Settings(3) = "3" Then
                                        PSR.GenericField9 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField9 = ""
                            End If

                            If reader.Item("GenericField10").ToString <> "" Then
                                If GenericField10_Settings(3) = "6" Then
                                    Dim d As Date = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField10").ToString(), "Generic Field 10", GenericField10_Settings(7))
                                    PSR.GenericField10 = d.ToString("d", CType(info, IFormatProvider))
                                Else
                                    PSR.GenericField10 = ExtractGenericFieldValue(CType(reader.Item("PasswordID"), String), reader.Item("GenericField10").ToString(), "Generic Field 10", GenericField10_Settings(7))
                                    If ConvertDatesToShortFormat = True And GenericField10_Settings(3) = "3" Then
                                        PSR.GenericField10 = ""
                                    End If
                                End If
                            Else
                                PSR.GenericField10 = ""
                            End If

                            If reader.Item("AccountTypeID").ToString = "" Then
                                PSR.AccountTypeID = 0
                            Else
                                PSR.AccountTypeID = CType(reader.Item("AccountTypeID").ToString(), Integer)
                            End If

                            PSR.Notes = reader.Item("Notes").ToString
                            PSR.URL = reader.Item("URL").ToString

                            If IsSpecificAPIKey = False Then
                                PSR.Password = ExtractPasswordValue("Passwords", "PasswordID", CType(reader.Item("PasswordID"), String), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(reader.Item("Password"))))
                            Else
                                PSR.Password = ""
                            End If

                            If ExcludePassword = True Then
                                PSR.Password = ""
                            End If

                            If reader.Item("ExpiryDate").ToString <> "" Then
                                Dim dt As Date = CType(reader.Item("ExpiryDate"), Date)
                                PSR.ExpiryDate = dt.ToString("d", CType(info, IFormatProvider))
                            Else
                                PSR.ExpiryDate = ""
                            End If

                            PSR.AllowExport = CType(reader.Item("AllowExport").ToString(), Boolean)
                            PSR.AccountType = reader.Item("AccountType").ToString()
                            PSR.PasswordList = reader.Item("PasswordList").ToString()
                            PSR.PasswordListID = reader.Item("PasswordListID").ToString()

                            Dim PasswordListName As String = reader.Item("PasswordList").ToString()
                            PasswordListID = reader.Item("PasswordListID").ToString()

                            PasswordSearchResults.Add(PSR)

                            If PreventAuditing = False Then
                                If ExcludePassword = False Then
                                    AddAuditing("Password Retrieved", "The Password record '" + reader.Item("Title").ToString + "' from the Password List '" + reader.Item("PasswordList").ToString + "' was retrieved via a API search.", CType(reader.Item("PasswordListID"), Integer), CType(reader.Item("PasswordID"), Integer), 2, "", "WebAPI", "Web API", "Account")
                                End If
                            End If

                        End If
                    End If

                End While
            Else
            
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("You search for Password records return zero results."), False)

            End If

            reader.Dispose()
        End Using

        Return PasswordSearchResults

    End Function
    
    Public Shared Function BuildSearchPhrase(ByVal SearchCriteria As String) As String

        Dim SearchPhrase As String = ""

        Dim strSearches As String() = SearchCriteria.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

        For x As Integer = 0 To strSearches.Length - 1
            SearchPhrase += "((Passwords.Title + ' ' + ISNULL(Passwords.UserName, '') + ' ' + ISNULL(Passwords.Description, '') + ' ' + ISNULL(Passwords.GenericField1, '') + ' ' + ISNULL(Passwords.GenericField2, '') + ' ' + ISNULL(Passwords.GenericField3, '') + ' ' + ISNULL(Passwords.GenericField4, '') + ' ' + ISNULL(Passwords.GenericField5, '') + ' ' + ISNULL(Passwords.GenericField6, '') + ' ' + ISNULL(Passwords.GenericField7, '') + ' ' "
            SearchPhrase += "+ ISNULL(Passwords.GenericField8, '') + ' ' + ISNULL(Passwords.GenericField9, '') + ' ' + ISNULL(Passwords.GenericField10, '') + ' ' + ISNULL(Passwords.Notes, '') + ' ' + ISNULL(Passwords.URL, '') + ' ' + ISNULL(PasswordLists.TreePath, '') + ' ' + ISNULL(AccountTypes.AccountType, '') + ' ' + ISNULL(ADDomains.ADDomainNetBIOS, '') + ' ' + ISNULL(Hosts.HostName, ''))  LIKE @SearchCriteria" & x.ToString() & ")"

            If x < strSearches.Length - 1 Then
                SearchPhrase += " AND "
            End If
        Next

        Return SearchPhrase

    End Function

#End Region


End Class
