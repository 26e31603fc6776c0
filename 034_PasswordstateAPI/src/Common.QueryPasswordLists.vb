' Serves the API request that lists shared password lists. It first checks the API key. It then
' runs one SQL query over non-private, non-folder lists, joined to their generator and strength
' policy names, and maps each row to a PasswordList. Each row's encrypted allowed-IP ranges are
' decrypted and checked against the caller, and rows the caller may not reach are left out without
' any error. A read that returns rows writes one audit entry, while an empty query result leads to
' a NotFound response.
Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Common


#Region "Public Functions"

    ''' <summary>
    ''' Returns the mapped lists in PasswordList name order, since the query sorts on that column.
    ''' The result can be empty when rows exist but every one fails the IP check.
    ''' </summary>
    Public Shared Function QueryPasswordLists(APIKey As String) As IEnumerable(Of PasswordList)
        Dim strSQL As String = ""
        Dim strAuthenticationType As String = ""
        Dim PasswordListID As String = ""
        ' Reassigned for every row inside the loop, so this initial value only acts as a default.
        Dim ReturnPasswords As Boolean = True
        Dim APIAllowedIPRanges As String = ""

        Dim PasswordLists As New List(Of PasswordList)

        ' A zero result from ValidateAPIKey means the key is rejected, and an Unauthorized
        ' response is requested before any database work.
        If ValidateAPIKey(PasswordListID, APIKey) = 0 Then ShowHttpResponseMessage(Net.HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)

        Using objConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            objConnection.Open()

            ' The correlated subquery counts only passwords with Deleted = 0 for each list. A list
            ' holding 3 live and 2 deleted passwords therefore reports TotalPasswords = 3.
            strSQL = "SELECT PasswordLists.*, (SELECT COUNT(PasswordID) FROM [Passwords] PSSWD WHERE (PSSWD.PasswordListID = PasswordLists.PasswordListID) AND (PSSWD.Deleted = 0)) As TotalPasswords, PasswordGenerators.GeneratorName, PasswordStrengthPolicies.PolicyName "
            strSQL += "FROM [PasswordLists] "
            ' Left joins keep lists that have no generator or policy. Their GeneratorName and
            ' PolicyName come back null, which ToString turns into empty text further down.
            strSQL += "LEFT OUTER JOIN [PasswordGenerators] ON PasswordGenerators.PasswordGeneratorID = PasswordLists.PasswordGeneratorID "
            strSQL += "LEFT OUTER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID "
            ' Private lists and folder entries are excluded here, so only shared lists can reach
            ' the caller.
            strSQL += "WHERE (PasswordLists.PrivatePasswordList = 0) AND (PasswordLists.Folder <> 1) "
            ' The ID filter and its parameter are added under the same condition, which keeps the
            ' SQL placeholder and its bound value in step. The value is bound as a parameter
            ' rather than joined into the SQL text.
            If PasswordListID <> "" Then strSQL += "AND (PasswordLists.PasswordListID = @PasswordListID) "
            strSQL += "ORDER BY PasswordLists.PasswordList"

            Dim objCommand As New SqlCommand(strSQL, objConnection)
            If PasswordListID <> "" Then objCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim objDataReader As SqlDataReader = objCommand.ExecuteReader

            ' HasRows reflects the query result before IP filtering, so the NotFound branch is
            ' taken only when the query finds no shared list at all.
            If objDataReader.HasRows Then
                Do While objDataReader.Read

                    ' An empty decrypted value means the list has no IP restriction and is
                    ' included. Otherwise the caller's address must fall inside the stored ranges.
                    APIAllowedIPRanges = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(objDataReader("APIAllowedIPRanges")))

                    If APIAllowedIPRanges <> "" Then
                        If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) Then
                            ReturnPasswords = True
                        Else
                            ReturnPasswords = False
                        End If
                    Else
                        ReturnPasswords = True
                    End If


                    If ReturnPasswords Then
                        Dim s As New PasswordList

                        s.PasswordListID = CInt(objDataReader("PasswordListID"))
                        s.PasswordList = objDataReader("PasswordList").ToString
                        s.Description = objDataReader("Description").ToString
                        s.ImageFileName = objDataReader("ImageFileName").ToString
                        s.Guide = objDataReader("Guide").ToString
                        ' CBool and CInt applied to ToString need non-null columns.
                        ' DBNull.ToString gives empty text, which neither conversion accepts.
                        s.AllowExport = CBool(objDataReader("AllowExport").ToString)
                        s.PrivatePasswordList = CBool(objDataReader("PrivatePasswordList").ToString)
                        s.TimeBasedAccessRequired = CBool(objDataReader("TimeBasedAccessRequired").ToString)
                        s.HandshakeApprovalRequired = CBool(objDataReader("HandshakeApprovalRequired").ToString)
                        s.PasswordStrengthPolicyID = CInt(objDataReader("PasswordStrengthPolicyID").ToString)
                        s.PasswordGeneratorID = CInt(objDataReader("PasswordGeneratorID").ToString)
                        s.CodePage = GetCodePageName(objDataReader("CodePage").ToString)
                        s.PreventPasswordReuse = CInt(objDataReader("PreventPasswordReuse").ToString)


                        ' The column text is compared against integer cases, so it is converted to
                        ' a number for each comparison. Codes 0 to 11 map to descriptive text.
                        Select Case objDataReader("AuthenticationType").ToString
                            Case 0
                                strAuthenticationType = "None Required"
                            Case 1
                                strAuthenticationType = "Use Separate Password"
                            Case 2
                                strAuthenticationType = "Use Active Directory Authentication"
                            Case 3
                                strAuthenticationType = "Use ScramblePad Authentication"
                            Case 4
                                strAuthenticationType = "Use Forms Based Authentication"
                            Case 5
                                strAuthenticationType = "Use Google Authenticator"
                            Case 6
                                strAuthenticationType = "Use RSA SecurID Authentication"
                            Case 7
                                strAuthenticationType = "Use Email Temporary Pin Code"
                            Case 8
                                strAuthenticationType = "Use AuthAnvil Authentication"
                            Case 9
                                strAuthenticationType = "Use Duo Security"
                            Case 10
                                strAuthenticationType = "Use One-Time Password"
                            Case 11
                                strAuthenticationType = "Use RADIUS Authentication"
                        End Select

                        s.AuthenticationType = strAuthenticationType

                        s.AuthenticationPerSession = CBool(objDataReader("AuthenticationPerSession").ToString)
                        s.PreventExpiryDateModification = CBool(objDataReader("PreventExpiryDateModification").ToString)
                        s.SetExpiryDate = CInt(objDataReader("SetExpiryDate").ToString)
                        s.ResetExpiryDate = CInt(objDataReader("ResetExpiryDate").ToString)
                        s.PreventDragDrop = CBool(objDataReader("PreventDragDrop").ToString)
                        s.PasswordResetEnabled = CBool(objDataReader("PasswordResetEnabled").ToString)
                        s.ForcePasswordGenerator = CBool(objDataReader("ForcePasswordGenerator").ToString)
                        s.HidePasswords = CBool(objDataReader("HidePasswords").ToString)
                        s.ShowGuide = CBool(objDataReader("ShowGuide").ToString)
                        s.PreventBadPasswordUse = CBool(objDataReader("PreventBadPasswordUse").ToString)
                        s.ProvideAccessReason = CBool(objDataReader("ProvideAccessReason").ToString)
                        s.TreePath = objDataReader("TreePath").ToString

                        s.TotalPasswords = CInt(objDataReader("TotalPasswords").ToString)

                        ' An empty generator name, including a null from the left join, is
                        ' replaced with text saying the user's personal generator options apply.
                        If objDataReader("GeneratorName").ToString = "" Then
                            s.GeneratorName = "Using user's personal Password Generator Options"
                        Else
                            s.GeneratorName = objDataReader("GeneratorName").ToString
                        End If

                        s.PolicyName = objDataReader("PolicyName").ToString
                        s.EnablePasswordResetSchedule = CBool(objDataReader("EnablePasswordResetSchedule").ToString)
                        s.PasswordResetSchedule = objDataReader("PasswordResetSchedule").ToString
                        s.AddDaysToExpiryDate = CInt(objDataReader("AddDaysToExpiryDate").ToString)

                        PasswordLists.Add(s)
                    End If

                Loop

                ' One audit entry is written for the whole request after the loop, even when the
                ' IP check removed every row.
                AddAuditing("Password List Retrieved", "All Shared Password Lists were retrieved via the API.", 0, 0, 2, "", "WebAPI", "Web API", "Account")
            Else
                ShowHttpResponseMessage(Net.HttpStatusCode.NotFound, String.Format("There were no Shared Password Lists to retrieve."), True)
            End If

            ' The reader is disposed while the connection is still open, and the Using block then
            ' closes the connection.
            objDataReader.Dispose()
        End Using

        Return PasswordLists
    End Function

#End Region

End Class
