Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Configuration
Imports System.IO
Imports System.Web
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Public Class SearchPasswordListsController
    Inherits System.Web.Http.ApiController

    ''' <summary>
    ''' Returns shared password lists that match optional substring filters on name, description and
    ''' tree path, after the maintenance, IP-range and API key checks. With no filters, every list
    ''' that is neither a folder nor private is returned, ordered by name.
    ''' </summary>
    Public Function GetPasswordLists(Optional PasswordList As String = "", Optional Description As String = "", Optional TreePath As String = "", Optional APIKey As String = "") As IEnumerable(Of PasswordList)
        Dim sSQL As String = ""
        Dim authType As String = ""
        Dim myPasswordLists As New List(Of PasswordList)

        Common.CheckMaintenanceMode()

        ' Requests from addresses outside the Allowed IP Ranges setting are rejected with 403
        ' before the API key is examined.
        If PasswordstateAPI.SystemSettings.ValidIPAddress() = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' ------ This section is to ensure the correct API Method is called, as otherwise verification of the API can not happen -------------
        Dim strAPIKey As String = ""
        ' A key in the query string takes precedence over the header. When PreventAPIKeyQS is on,
        ' supplying one is refused with 403 even if a header key is also present.
        If APIKey <> "" Then
            If PasswordstateAPI.SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
            End If
            strAPIKey = APIKey
        Else
            ' With no query-string key the APIKey header is required. If it is sent more than
            ' once, only its first value is used.
            If Me.Request.Headers.Contains("APIKey") = False Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
            End If

            Dim APIKeys As IEnumerable(Of String) = Me.Request.Headers.GetValues("APIKey")
            strAPIKey = APIKeys.FirstOrDefault()
        End If

        ' ValidateAPIKey is called with an empty first argument, and a result of 0 rejects the key
        ' with 401.
        If Common.ValidateAPIKey("", strAPIKey) = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
        End If

        Using sqlConnection As SqlConnection = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            ' This command object is replaced below once the SQL text is complete; only the second
            ' instance is executed.
            Dim sqlCommand As SqlCommand = New SqlCommand

            ' The correlated subquery counts only passwords whose Deleted flag is 0, giving each
            ' list its TotalPasswords. The LEFT OUTER JOINs keep lists that have no generator or
            ' strength policy, leaving GeneratorName and PolicyName NULL for them.
            sSQL = "SELECT PasswordLists.*, (SELECT COUNT(PasswordID) FROM [Passwords] PSSWD WHERE (PSSWD.PasswordListID = PasswordLists.PasswordListID) AND (PSSWD.Deleted = 0)) As TotalPasswords, PasswordGenerators.GeneratorName, PasswordStrengthPolicies.PolicyName "
            sSQL += "FROM [PasswordLists] "
            sSQL += "LEFT OUTER JOIN [PasswordGenerators] ON PasswordGenerators.PasswordGeneratorID = PasswordLists.PasswordGeneratorID "
            sSQL += "LEFT OUTER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID "
            ' Folders and private password lists are excluded whatever filters are given.
            sSQL += "WHERE (PasswordLists.Folder = 0) AND (PasswordLists.PrivatePasswordList = 0) "
            ' Each optional clause is appended only when its filter is non-empty, and the matching
            ' parameter below is added under the same condition. The two sets of checks must stay
            ' paired, or SQL Server reports an undeclared variable.
            If PasswordList <> "" Then sSQL += " AND (PasswordList Like @PasswordList) "
            If Description <> "" Then sSQL += " AND (Description Like @Description) "
            ' The path filter matches against the list's full path. For example, TreePath '\Infra'
            ' and list 'Web' give '\Infra\Web', so a search for 'Infra\Web' finds it.
            If TreePath <> "" Then sSQL += " AND (TreePath + '\' + PasswordList LIKE @TreePath) "
            sSQL += "ORDER BY PasswordList"

            sqlCommand = New SqlCommand(sSQL, sqlConnection)
            ' Each filter is wrapped in % wildcards for a substring match, so 'web' becomes
            ' '%web%'. Any % or _ the caller includes still acts as a wildcard.
            If PasswordList <> "" Then sqlCommand.Parameters.AddWithValue("@PasswordList", "%" & PasswordList & "%")
            If Description <> "" Then sqlCommand.Parameters.AddWithValue("@Description", "%" & Description & "%")
            If TreePath <> "" Then sqlCommand.Parameters.AddWithValue("@TreePath", "%" & TreePath & "%")
            Dim mySqlDataReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader()

            If mySqlDataReader.HasRows Then
                While mySqlDataReader.Read

                    Dim thisPasswordList As New PasswordList

                    thisPasswordList.PasswordListID = mySqlDataReader.Item("PasswordListID").ToString()
                    thisPasswordList.PasswordList = mySqlDataReader.Item("PasswordList").ToString()
                    thisPasswordList.Description = mySqlDataReader.Item("Description").ToString()

                    Dim sTreePath As String = ""
                    ' A root list stores TreePath as a single backslash, so the name is appended
                    ' directly to avoid a doubled separator. For example, '\' and 'Web' give
                    ' '\Web', while '\Infra' and 'Web' give '\Infra\Web'.
                    If mySqlDataReader.Item("TreePath").ToString() = "\" Then
                        sTreePath = mySqlDataReader.Item("TreePath").ToString() & mySqlDataReader.Item("PasswordList").ToString()
                    Else
                        sTreePath = mySqlDataReader.Item("TreePath").ToString() & "\" & mySqlDataReader.Item("PasswordList").ToString()
                    End If
                    thisPasswordList.TreePath = sTreePath

                    thisPasswordList.ImageFileName = mySqlDataReader.Item("ImageFileName").ToString()
                    thisPasswordList.Guide = mySqlDataReader.Item("Guide").ToString()
                    thisPasswordList.AllowExport = mySqlDataReader.Item("AllowExport").ToString()
                    thisPasswordList.PrivatePasswordList = mySqlDataReader.Item("PrivatePasswordList").ToString()
                    thisPasswordList.TimeBasedAccessRequired = mySqlDataReader.Item("TimeBasedAccessRequired").ToString()
                    thisPasswordList.HandshakeApprovalRequired = mySqlDataReader.Item("HandshakeApprovalRequired").ToString()
                    thisPasswordList.PasswordStrengthPolicyID = mySqlDataReader.Item("PasswordStrengthPolicyID").ToString()
                    thisPasswordList.PasswordGeneratorID = mySqlDataReader.Item("PasswordGeneratorID").ToString()
                    ' The stored code page value is turned into a name by GetCodePageName before
                    ' it is returned.
                    thisPasswordList.CodePage = Common.GetCodePageName(mySqlDataReader.Item("CodePage").ToString())
                    ' This line and the CInt and CBool conversions below parse the column text. A
                    ' NULL in any of these columns becomes "", which throws InvalidCastException
                    ' and fails the whole request.
                    thisPasswordList.PreventPasswordReuse = CInt(mySqlDataReader.Item("PreventPasswordReuse").ToString())

                    Dim sAuthType As String = mySqlDataReader.Item("AuthenticationType").ToString()
                    ' The stored value is compared with each PasswordListAuthenticationType member
                    ' to choose the display text. authType is declared outside the loop, so a
                    ' value that matches no branch keeps the previous row's text, or "" on the
                    ' first row.
                    If sAuthType = PasswordListAuthenticationType.None Then
                        authType = "None Required"
                    ElseIf sAuthType = PasswordListAuthenticationType.SeparatePassword Then
                        authType = "Use Separate Password"
                    ElseIf sAuthType = PasswordListAuthenticationType.ActiveDirectory Then
                        authType = "Use Active Directory Authentication"
                    ElseIf sAuthType = PasswordListAuthenticationType.ScramblePad Then
                        authType = "Use ScramblePad Authentication"
                    ElseIf sAuthType = PasswordListAuthenticationType.FormsBased Then
                        authType = "Use Forms Based Authentication"
                    ElseIf sAuthType = PasswordListAuthenticationType.GoogleAuthenticator Then
                        authType = "Use Google Authenticator"
                    ElseIf sAuthType = PasswordListAuthenticationType.RSASecurID Then
                        authType = "Use RSA SecurID Authentication"
                    ElseIf sAuthType = PasswordListAuthenticationType.EmailTemporaryPin Then
                        authType = "Use Email Temporary Pin Code"
                    ElseIf sAuthType = PasswordListAuthenticationType.AuthAnvil Then
                        authType = "Use AuthAnvil Authentication"
                    ElseIf sAuthType = PasswordListAuthenticationType.DuoSecurity Then
                        authType = "Use Duo Security"
                    ElseIf sAuthType = PasswordListAuthenticationType.OneTimePassword Then
                        authType = "Use One-Time Password"
                    ElseIf sAuthType = PasswordListAuthenticationType.RADIUS Then
                        authType = "Use RADIUS Authentication"
                    End If
                    thisPasswordList.AuthenticationType = authType

                    thisPasswordList.AuthenticationPerSession = CBool(mySqlDataReader.Item("AuthenticationPerSession").ToString())
                    thisPasswordList.PreventExpiryDateModification = CBool(mySqlDataReader.Item("PreventExpiryDateModification").ToString())
                    thisPasswordList.SetExpiryDate = CInt(mySqlDataReader.Item("SetExpiryDate").ToString())
                    thisPasswordList.ResetExpiryDate = CInt(mySqlDataReader.Item("ResetExpiryDate").ToString())
                    thisPasswordList.PreventDragDrop = CBool(mySqlDataReader.Item("PreventDragDrop").ToString())
                    thisPasswordList.PasswordResetEnabled = CBool(mySqlDataReader.Item("PasswordResetEnabled").ToString())
                    thisPasswordList.ForcePasswordGenerator = CBool(mySqlDataReader.Item("ForcePasswordGenerator").ToString())
                    thisPasswordList.HidePasswords = CBool(mySqlDataReader.Item("HidePasswords").ToString())
                    thisPasswordList.ShowGuide = CBool(mySqlDataReader.Item("ShowGuide").ToString())
                    thisPasswordList.PreventBadPasswordUse = CBool(mySqlDataReader.Item("PreventBadPasswordUse").ToString())
                    thisPasswordList.ProvideAccessReason = CBool(mySqlDataReader.Item("ProvideAccessReason").ToString())
                    ' TotalPasswords comes from the COUNT subquery, so it is 0, not NULL, for a
                    ' list with no undeleted passwords.
                    thisPasswordList.TotalPasswords = CInt(mySqlDataReader.Item("TotalPasswords").ToString())

                    ' An empty name means the LEFT JOIN found no generator, so the list is
                    ' reported as using each user's personal generator options.
                    If mySqlDataReader.Item("GeneratorName").ToString() = "" Then
                        thisPasswordList.GeneratorName = "Using user's personal Password Generator Options"
                    Else
                        thisPasswordList.GeneratorName = mySqlDataReader.Item("GeneratorName").ToString()
                    End If

                    ' PolicyName stays empty when the list has no strength policy, because DBNull
                    ' converts to "".
                    thisPasswordList.PolicyName = mySqlDataReader.Item("PolicyName").ToString()
                    thisPasswordList.EnablePasswordResetSchedule = mySqlDataReader.Item("EnablePasswordResetSchedule").ToString()
                    thisPasswordList.PasswordResetSchedule = mySqlDataReader.Item("PasswordResetSchedule").ToString()

                    thisPasswordList.AddDaysToExpiryDate = CInt(mySqlDataReader.Item("AddDaysToExpiryDate").ToString())

                    myPasswordLists.Add(thisPasswordList)
                End While
            End If

            mySqlDataReader.Close()
            sqlCommand.Dispose()

        End Using

        ' When nothing matches, an empty list is returned rather than an error.
        Return myPasswordLists

    End Function


End Class
