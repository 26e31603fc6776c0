' Reads password lists and password entries directly from the Passwordstate SQL database, and each
' lookup opens its own connection from the PasswordstateConnectionString setting. Callers present
' an API key, and each stored key is AES-decrypted, split on the ¿ character, and its second piece
' compared with the supplied key. QueryAPIKeyType reports whether a key matches a password list or
' the system settings. QueryPasswordLists first resolves the key to a list ID, or to none, and
' that result decides which lists are returned. QueryPasswords validates the key against one given
' list before reading that list's entries, and failures or empty results are passed to
' ShowHttpResponseMessage with an HTTP status.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.DirectoryServices.AccountManagement
Imports System.Net

Public Class RemoteDesktopManager

#Region " Query Methods "

    ''' <summary>
    ''' Classifies a key by scanning every PasswordLists row that has a non-empty APIKey. Only if
    ''' none matches are the SystemSettings rows checked, and each row read there reassigns the
    ''' result, so with several rows the last one decides. APIKeyType is set only inside these
    ''' loops, so with no matching list and an empty SystemSettings table it keeps whatever value a
    ''' new RDMAPIKeyType starts with.
    ''' </summary>
    Public Shared Function QueryAPIKeyType(ByVal APIKey As String) As RDMAPIKeyType

        Dim sql As String = ""

        Dim objAPIKeyType As New RDMAPIKeyType

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            sql = "SELECT PasswordListID, APIKey FROM [PasswordLists] WHERE (APIKey IS NOT NULL) AND (APIKey <> '')"
            Dim cmd As SqlCommand = New SqlCommand(sql, sqlConnection1)
            Dim myReader As SqlDataReader = cmd.ExecuteReader()
            If myReader.HasRows Then

                While myReader.Read()
                    ' A match sets "Password List" and the loop keeps reading, but no later row
                    ' resets it, so one matching list is enough.
                    If Passwordstate.Crypto.AES_Decrypt(CheckNullByte(myReader("APIKey"))).Split("¿")(1) = APIKey Then
                        objAPIKeyType.APIKeyType = "Password List"
                    End If
                End While
            End If
            myReader.Dispose()

            ' The system key is consulted only when no list matched, and the second connection
            ' opens while the first is still held by its Using block.
            If objAPIKeyType.APIKeyType <> "Password List" Then

                Using sqlConnection12 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    sqlConnection12.Open()

                    sql = "SELECT APIKey FROM [SystemSettings]"
                    Dim cmd2 As SqlCommand = New SqlCommand(sql, sqlConnection12)
                    Dim myReader2 As SqlDataReader = cmd2.ExecuteReader()
                    If myReader2.HasRows Then

                        While myReader2.Read()
                            Dim APIKeys As String = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(myReader2("APIKey")))
                            ' An empty decrypted value is treated as invalid before splitting,
                            ' because splitting an empty string yields a single piece with nothing
                            ' at index 1.
                            If APIKeys.ToString <> "" Then
                                If APIKeys.Split("¿")(1) = APIKey Then
                                    objAPIKeyType.APIKeyType = "System Settings"
                                Else
                                    objAPIKeyType.APIKeyType = "Invalid Key"
                                End If
                            Else
                                objAPIKeyType.APIKeyType = "Invalid Key"
                            End If

                        End While
                    End If
                    myReader2.Dispose()

                End Using
            End If

        End Using

        Return objAPIKeyType
    End Function

    ''' <summary>
    ''' Returns the lists an API key may see. If the key belongs to a password list, only that list
    ''' is returned, provided it is not a folder. Otherwise strPasswordListID stays empty and every
    ''' non-folder, non-private list is returned, ordered by TreePath and then by name.
    ''' </summary>
    Public Shared Function QueryPasswordLists(ByVal APIKey As String) As IEnumerable(Of PasswordstateAPI.RDMPasswordList)

        Dim sql As String = ""
        Dim strPasswordListID As String = ""
        Dim strNewTreePath As String = ""

        Dim colRDMPasswordLists = New List(Of RDMPasswordList)

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            sql = "SELECT PasswordListID, APIKey FROM [PasswordLists] WHERE (APIKey IS NOT NULL) AND (APIKey <> '')"
            Dim cmd As SqlCommand = New SqlCommand(sql, sqlConnection1)
            Dim myReader As SqlDataReader = cmd.ExecuteReader()
            If myReader.HasRows Then
                While myReader.Read()

                    ' Each match overwrites strPasswordListID, so if several lists decrypt to the
                    ' same key, the last row read wins.
                    If Passwordstate.Crypto.AES_Decrypt(CheckNullByte(myReader("APIKey"))).Split("¿")(1) = APIKey Then
                        strPasswordListID = myReader("PasswordListID")
                    End If

                End While
            End If
            myReader.Dispose()

        End Using

        ' A 0 from ValidateAPIKey counts as failure. The message names the resolved
        ' PasswordListID, or refers to the System Settings key when no list was resolved.
        If ValidateAPIKey(strPasswordListID, APIKey) = 0 Then
            If strPasswordListID <> "" Then
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", strPasswordListID), True)
            Else
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
            End If
        End If

        Using sqlConnection12 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection12.Open()

            sql = "SELECT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Description, PasswordLists.ImageFileName, PasswordLists.TreePath, AccountTypes.CustomImage "
            sql += "FROM [PasswordLists] "
            sql += "LEFT OUTER JOIN [AccountTypes] ON AccountTypes.ImageFileName = PasswordLists.ImageFileName "
            ' Folders are excluded in both branches, while the private-list filter applies only
            ' when no specific list was resolved.
            sql += "WHERE (PasswordLists.Folder <> 1) "
            If strPasswordListID <> "" Then
                sql += "AND (PasswordLists.PasswordListID = @PasswordListID) "
            Else
                sql += "AND (PasswordLists.PrivatePasswordList = 0) "
            End If
            sql += "ORDER BY PasswordLists.TreePath, PasswordLists.PasswordList"

            Dim cmd2 As SqlCommand = New SqlCommand(sql, sqlConnection12)
            ' The parameter is added only in the branch whose SQL text references @PasswordListID,
            ' so the two conditions must stay in step.
            If strPasswordListID <> "" Then
                cmd2.Parameters.AddWithValue("@PasswordListID", strPasswordListID)
            End If
            Dim myReader2 As SqlDataReader = cmd2.ExecuteReader()
            If myReader2.HasRows Then

                While myReader2.Read()

                    Dim objRDMPasswordList As New RDMPasswordList

                    objRDMPasswordList.PasswordListID = myReader2("PasswordListID")
                    objRDMPasswordList.PasswordList = myReader2("PasswordList").ToString
                    objRDMPasswordList.Description = myReader2("Description").ToString
                    objRDMPasswordList.ImageFileName = myReader2("ImageFileName").ToString
                    ' Builds the full path by appending the list name to its TreePath, adding a
                    ' separator unless the path is the root. For example, TreePath "\" with list
                    ' "Servers" gives "\Servers", while TreePath "\IT" gives "\IT\Servers".
                    If myReader2("TreePath").ToString = "\" Then
                        strNewTreePath = myReader2("TreePath").ToString & myReader2("PasswordList")
                    Else
                        strNewTreePath = myReader2("TreePath").ToString & "\" & myReader2("PasswordList")
                    End If
                    objRDMPasswordList.TreePath = strNewTreePath

                    ' CustomImage comes from the LEFT OUTER JOIN, so a list whose ImageFileName
                    ' has no AccountTypes row yields DBNull here and the property is left unset.
                    If Not myReader2("CustomImage") Is DBNull.Value Then
                        objRDMPasswordList.CustomImage = myReader2("CustomImage")
                    End If

                    colRDMPasswordLists.Add(objRDMPasswordList)
                End While

            Else
                ' This is reached when the filtered query returns nothing, including when the
                ' resolved list is a folder.
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("There were no Shared Password Lists to retrieve."), True)
            End If
            myReader2.Dispose()

        End Using

        Return colRDMPasswordLists

    End Function

    ''' <summary>
    ''' Returns the non-deleted entries of one list ordered by title, after validating the key
    ''' against that list. SELECT Passwords.* fetches whole rows, but only the ID, title, user name
    ''' and description are copied into each RDMPassword.
    ''' </summary>
    Public Shared Function QueryPasswords(ByVal PasswordListID As Integer, ByVal APIKey As String) As IEnumerable(Of PasswordstateAPI.RDMPassword)
        
        Dim sql As String = ""
        Dim colRDMPasswords = New List(Of RDMPassword)

        'Check that the PasswordListID, and submitted API Key is valid, if not return an unauthorized response.
        If IsNothing(APIKey) Then
            ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
        ElseIf ValidateAPIKey(PasswordListID, APIKey) = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
        End If

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            sql = "SELECT Passwords.* "
            sql += "FROM [Passwords] "
            sql += "WHERE (Passwords.PasswordListID = @PasswordListID) AND (Passwords.Deleted = 0) "
            sql += "ORDER BY Passwords.Title"

            Dim cmd As SqlCommand = New SqlCommand(sql, sqlConnection1)
            ' The list ID is bound as a command parameter instead of being concatenated into the
            ' SQL text.
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim myReader As SqlDataReader = cmd.ExecuteReader()
            If myReader.HasRows Then

                While myReader.Read()

                    Dim objRDMPassword As New RDMPassword

                    objRDMPassword.PasswordID = myReader("PasswordID")
                    objRDMPassword.Title = myReader("Title").ToString
                    objRDMPassword.UserName = myReader("UserName").ToString
                    objRDMPassword.Description = myReader("Description").ToString

                    colRDMPasswords.Add(objRDMPassword)
                End While

            Else
                ' A list with no entries, or whose entries are all flagged Deleted, reports
                ' NotFound.
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("No Passwords found in the Password Lists for PasswordListID of '{0}'.", PasswordListID), True)
            End If
            myReader.Dispose()

        End Using

        Return colRDMPasswords

    End Function

#End Region

End Class

#Region " DataContract Classes "

''' <summary>
''' Pairs a user ID with a password, both held as strings.
''' </summary>
Public Class ADAccount
    Public Property UserID As String
    Public Property Password As String
End Class

''' <summary>
''' Fields of one audit record. AuditDate is declared As Object, while every other property,
''' including the user, list, password and host identifiers, is a string.
''' </summary>
Public Class AuditingPost
    Public Property AuditDate As Object
    Public Property UserID As String
    Public Property FirstName As String
    Public Property Surname As String
    Public Property Activity As String
    Public Property Description As String
    Public Property IPAddress As String
    Public Property PasswordListID As String
    Public Property PasswordID As String
    Public Property Platform As String
    Public Property HostID As String
End Class

#End Region
