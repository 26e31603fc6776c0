Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Configuration
Imports System.Web
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Public Class RemoteSessionLauncherController
    Inherits System.Web.Http.ApiController

#Region " POST Methods "
    ''' <summary>
    ''' Answers with a single RemoteSessionLauncher whose APIKey is the calling user's stored key.
    ''' The key is empty when the UserID header is absent or when no key is found.
    ''' </summary>
    Public Function Post() As HttpResponseMessage

        Dim strUserID As String = ""
        Dim sAPIKey As String = ""
        Dim aryRemoteSessionLauncher = New List(Of RemoteSessionLauncher)
        Dim rsl = New RemoteSessionLauncher

        If Me.Request.Headers.Contains("UserID") Then

            Dim UserIDs As IEnumerable(Of String) = Me.Request.Headers.GetValues("UserID")
            ' The header value arrives XOR-encoded with a fixed key and is decoded before it is
            ' used as the UserID. Only the first header value counts.
            strUserID = PasswordstateAPI.Passwordstate.Crypto.XORDecryption("9119", UserIDs.FirstOrDefault())

            sAPIKey = QueryUsersRemoteSessionLauncherAPIKey(strUserID)
            If sAPIKey = "" Then
                rsl.APIKey = ""
                aryRemoteSessionLauncher.Add(rsl)
            End If

        Else
            rsl.APIKey = ""
            aryRemoteSessionLauncher.Add(rsl)
        End If


        ' rsl is one object, so whichever Add ran above, Item(0) is that same instance and carries
        ' this final assignment. An empty sAPIKey therefore yields an empty key in the response.
        rsl.APIKey = sAPIKey
        aryRemoteSessionLauncher.Add(rsl)

        Return Request.CreateResponse(HttpStatusCode.OK, aryRemoteSessionLauncher.Item(0))
    End Function
#End Region

#Region " Supporting Functions "
    ''' <summary>
    ''' Reads the user's RemoteSessionAPIKey from UserAccounts, decrypts it and returns the result.
    ''' It returns "" when no row matches.
    ''' </summary>
    Public Function QueryUsersRemoteSessionLauncherAPIKey(UserID As String) As String

        Dim strSQL As String = ""
        Dim myReader As SqlClient.SqlDataReader
        Dim APIKey As String = ""

        Using sqlConnection As SqlConnection = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            strSQL = "SELECT RemoteSessionAPIKey "
            strSQL += "FROM [UserAccounts] "
            strSQL += "WHERE (UserID = @UserID) "

            Dim sqlCommand As SqlCommand = New SqlCommand(strSQL, sqlConnection)
            sqlCommand.Parameters.AddWithValue("@UserID", UserID)
            myReader = sqlCommand.ExecuteReader()

            If myReader.HasRows Then
                ' If several rows match, each one overwrites APIKey, so the last row read wins.
                While myReader.Read
                    ' The column value goes through CheckNullByte and then AES_Decrypt. The
                    ' decrypted text is then passed to ExtractPasswordValue together with the
                    ' table name, the key column and the user ID that identify the row.
                    APIKey = Common.ExtractPasswordValue("UserAccounts", "UserID", UserID, "RemoteSessionAPIKey", (PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(Common.CheckNullByte(myReader("RemoteSessionAPIKey")))))
                End While
            End If

            myReader.Dispose()

        End Using

        Return APIKey
    End Function
#End Region

End Class
