Imports System.Net
Imports System.Linq
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web.Http
Imports System.Web.Http.Description
Imports System.Web.Mvc

''' <summary>
''' Password generator endpoints that take the key only from the APIKey header, with no query-string
''' key and no IP range check. GetRandomPassword uses a generator ID, while GetUserPassword uses
''' generator settings stored on a user account.
''' </summary>
Public Class GeneratePasswordWebTierController
    Inherits ApiController

    ''' <summary>
    ''' Produces one password for the given generator ID, after the maintenance check and the
    ''' header-key check.
    ''' </summary>
    Public Function GetRandomPassword(ByVal PasswordGeneratorID As Integer) As IEnumerable(Of GeneratePassword)
        Common.CheckMaintenanceMode()

        If Not (Request.Headers.Contains("APIKey")) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
        End If

        ' Only the first APIKey header value is compared.
        Dim HeaderAPIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        ' The comparison is against PasswordGeneratorAPIKey, the same key the
        ' GeneratePasswordController endpoints check.
        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        Return Common.GetRandomPassword(PasswordGeneratorID, 1, 0)

    End Function


    ''' <summary>
    ''' Generates passwords from the PG_ settings of the UserAccounts rows whose UserID equals id,
    ''' and falls back to the default generator call when none match.
    ''' </summary>
    <System.Web.Mvc.ActionName("GetUserPassword")>
    Public Function GetUserPassword(ByVal id As String) As IEnumerable(Of GeneratePassword)

        Common.CheckMaintenanceMode()

        If Not (Request.Headers.Contains("APIKey")) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check if the System Wide Password Generator API Key value has been specified, and is correct."), False)
        End If

        Dim HeaderAPIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        If SystemSettings.PasswordGeneratorAPIKey.ToString <> HeaderAPIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for the Password Generator feature. Please check the System Wide Password Generator API Key value is correct."), False)
        End If

        Dim SqlQuery As String = ""
        Dim returnList As New List(Of GeneratePassword)

        id = id.Replace("-", "\")  ' Available in the Web-Tier only

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection.Open()

            ' The PG_ columns are read and then passed by name to RandomPassword.Generate, in the
            ' same argument order the option-based overloads use.
            SqlQuery = "SELECT PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_BracketChars, PG_SpecialCharsText, PG_BracketCharsText, "
            SqlQuery = SqlQuery & "PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith, PG_ExcludeChars, PG_GeneratePattern, PG_Pattern "
            SqlQuery = SqlQuery & "FROM [UserAccounts] "
            SqlQuery = SqlQuery & "WHERE (UserID = @UserID)"

            Dim sqlCommand As New SqlCommand(SqlQuery, sqlConnection)
            sqlCommand.Parameters.AddWithValue("@UserID", id)

            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            If sqlDataReader.HasRows Then

                ' One password is produced for each matching row.
                While sqlDataReader.Read

                    Dim GeneratePasswordModel As New GeneratePassword() With { _
                        .Password = RandomPassword.Generate(sqlDataReader("PG_IncludeAlphaSpecial"), _
                             sqlDataReader("PG_IncludeWordPhrases"), _
                             sqlDataReader("PG_MinLength"), _
                             sqlDataReader("PG_MaxLength"), _
                             sqlDataReader("PG_LowerCaseChars"), _
                             sqlDataReader("PG_UpperCaseChars"), _
                             sqlDataReader("PG_NumericChars"), _
                             sqlDataReader("PG_HigherAlphaRatio"), _
                             sqlDataReader("PG_AmbiguousChars"), _
                             sqlDataReader("PG_SpecialChars"), _
                             sqlDataReader("PG_SpecialCharsText"), _
                             sqlDataReader("PG_BracketChars"), _
                             sqlDataReader("PG_BracketCharsText"), _
                             sqlDataReader("PG_NumberOfWords"), _
                             sqlDataReader("PG_MaximumWordLength"), _
                             sqlDataReader("PG_PrefixAppendWords"), _
                             sqlDataReader("PG_SeparateWordsWith"), _
                             0, _
                             sqlDataReader("PG_ExcludeChars").ToString(), _
                             sqlDataReader("PG_GeneratePattern"), _
                             sqlDataReader("PG_Pattern").ToString() _
                             ) _
                             }

                    returnList.Add(GeneratePasswordModel)
                End While

            Else
                ' With no matching account, this makes the same call as the parameterless
                ' generator overload. Returning here leaves the Using block, which still disposes
                ' the connection.
                Return Common.GetRandomPassword(1, 1, 0)
            End If

            sqlDataReader.Dispose()

        End Using

        Return returnList

    End Function

End Class
