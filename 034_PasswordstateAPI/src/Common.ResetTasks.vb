' Queues password reset work and keeps password state in the Passwordstate database, using OleDb
' over the connection string named PasswordstateConnectionString. QueueNewResetTask first decides
' whether a reset may be queued at all. It then counts reset tasks already recorded for the
' password and loads the privileged account's credentials. Next it writes one encrypted row to
' ResetTasksQueue and records an audit entry. UpdatePasswordLastUpdatedField stamps a password's
' LastUpdated time, and QueryAccessExpiresOnPasswordChange reports whether any permission on a
' password is set to lapse when the password changes.
Imports System.Web
Imports System.Security.Cryptography.X509Certificates
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web.Configuration
Imports PasswordstateAPI.Passwordstate

Partial Public Class Common

    
    ''' <summary>
    ''' Adds one row to ResetTasksQueue for a password and then writes an audit record. Nothing is
    ''' queued or audited when the dependency check fails. Secret values are encrypted before they
    ''' are bound, and the privileged account credentials are looked up here by PrivilegedAccountID
    ''' rather than passed in by the caller.
    ''' </summary>
    Public Shared Sub QueueNewResetTask(ByVal PasswordID As String, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal ExpiryDate As Object, ByVal URL As String, ByVal Password As String, ByVal OldPassword As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object, _
    ByVal AccountTypeID As String, ByVal AccountType As String, ByVal Notes As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal TreePath As String, ByVal ADAccount As Boolean, ByVal ADDomainNetBIOS As String, ByVal FQDN As String, ByVal ADDomainLDAP As String, ByVal ScheduledReset As Boolean, ByVal ScriptID As String, _
    ByVal PrivilegedAccountID As String, ByVal HostID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String, ByVal SQLInstanceName As String, ByVal DatabasePortNumber As String, ByVal RemoteConnectionPortNumber As String, ByVal DelayPasswordResetTasks As String)
        Dim sSQL As String = ""
        Dim PrivilegedAccountUserName As String = ""
        Dim PrivilegedAccountPassword As String = ""
        Dim KeyType As String = ""
        Dim PassPhrase As String = ""
        Dim PrivateKey As String = ""
        Dim Dependencies As Integer = 0
        Dim DependenciesOK As Boolean = True
        Dim reader As OleDbDataReader
        Dim dt As DataTable

        ' only want to add a new Reset task if they are not dependent on a Script or another Host field, and it is not an AD account
        If AccountType.ToString.ToLower <> "active directory" Then
            If HostID.ToString = "0" Or HostID.ToString = "" Then DependenciesOK = False
            If ScriptID.ToString = "0" Or ScriptID.ToString = "" Then DependenciesOK = False
        End If

        If DependenciesOK = True Then
            ' Let's check to see if there are any other Reset Tasks for this Password ..... If yes - then let's store their count in the Dependencies column ....
            Using objConnection As New OleDbConnection("Provider=SQLOLEDB;" & (ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString))
                objConnection.Open()

                ' COUNT(*) always returns exactly one row, so Dependencies is the number of
                ' existing ResetTasks rows for this password. For example, two earlier tasks give
                ' Dependencies = 2, and that value is stored on the new queue row.
                sSQL = "SELECT COUNT(*) AS Dependencies "
                sSQL += "FROM [ResetTasks] "
                sSQL += "WHERE (PasswordID = ?)"

                Dim objCommand As New OleDbCommand(sSQL, objConnection)
                objCommand.Parameters.AddWithValue("PasswordID", PasswordID)

                reader = objCommand.ExecuteReader()
                If reader.HasRows Then
                    Do While reader.Read()
                        Dependencies = CInt(reader("Dependencies"))
                    Loop
                End If
                reader.Dispose()
            End Using

            dt = New DataTable
            ' QueryPrivilegedAccount is called with an empty second argument and True. If it
            ' returns several rows, the last row's values win. If it returns none, all five
            ' credential variables stay "", and the secret ones are then bound as Nothing further
            ' down.
            dt = QueryPrivilegedAccount(PrivilegedAccountID, "", True)
            For Each row As DataRow In dt.Rows
                PrivilegedAccountUserName = row("UserName").ToString
                PrivilegedAccountPassword = row("Password").ToString
                KeyType = row("KeyType").ToString
                PassPhrase = row("PassPhrase").ToString
                PrivateKey = row("PrivateKey").ToString
            Next
            dt.Dispose()


            Dim objConn As New OleDbConnection("Provider=SQLOLEDB;" & (ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString))

            ' OleDb binds "?" placeholders by position, not by parameter name. Every AddWithValue
            ' call below must therefore follow this exact column order, including the calls inside
            ' each If/Else branch. Each branch adds exactly one value per column.
            sSQL = "INSERT INTO [ResetTasksQueue] (QueuedAt, PasswordID, Title, UserName, Description, ExpiryDate, URL, Password, OldPassword, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, "
            sSQL += "AccountTypeID, AccountType, Notes, PasswordListID, PasswordList, TreePath, ADAccount, ADDomainNetBIOS, FQDN, ADDomainLDAP, ScheduledReset, ScriptID, PrivilegedAccountUserName, PrivilegedAccountPassword, KeyType, PassPhrase, PrivateKey, HostID, HostName, HostType, OperatingSystem, SQLInstanceName, DatabasePortNumber, RemoteConnectionPortNumber, DelayPasswordResetTasks, Dependencies) "
            sSQL += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            Dim objCmd As New OleDbCommand(sSQL, objConn)
            ' Now is the application server's local time, whereas UpdatePasswordLastUpdatedField
            ' uses the database server's GETDATE().
            objCmd.Parameters.AddWithValue("QueuedAt", Now)
            objCmd.Parameters.AddWithValue("PasswordID", PasswordID)
            objCmd.Parameters.AddWithValue("Title", Title)
            objCmd.Parameters.AddWithValue("UserName", UserName)
            objCmd.Parameters.AddWithValue("Description", Description)

            If ExpiryDate Is DBNull.Value Then
                objCmd.Parameters.AddWithValue("ExpiryDate", DBNull.Value)
            Else
                objCmd.Parameters.AddWithValue("ExpiryDate", ExpiryDate)
            End If

            objCmd.Parameters.AddWithValue("URL", URL)
            ' Password and OldPassword are always encrypted, even when empty. The plaintext is
            ' prefixed with the PasswordID and the "¿" separator, and the resulting byte array is
            ' bound directly without hex encoding.
            objCmd.Parameters.AddWithValue("Password", PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & Password))
            objCmd.Parameters.AddWithValue("OldPassword", PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & OldPassword))

            ' Nothing, DBNull and any value whose ToString is "" are all stored as DBNull. Any
            ' other value is prefixed with the PasswordID and "¿", then encrypted and stored as a
            ' hex string. Fields 2 to 10 below repeat this pattern; changing one means changing
            ' all ten.
            If GenericField1 Is DBNull.Value Or GenericField1 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField1", DBNull.Value)
            Else
                If GenericField1.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField1", DBNull.Value)
                Else
                    Dim encGenericField1 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField1)
                    objCmd.Parameters.AddWithValue("GenericField1", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField1))
                End If
            End If

            If GenericField2 Is DBNull.Value Or GenericField2 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField2", DBNull.Value)
            Else
                If GenericField2.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField2", DBNull.Value)
                Else
                    Dim encGenericField2 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField2)
                    objCmd.Parameters.AddWithValue("GenericField2", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField2))
                End If
            End If

            If GenericField3 Is DBNull.Value Or GenericField3 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField3", DBNull.Value)
            Else
                If GenericField3.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField3", DBNull.Value)
                Else
                    Dim encGenericField3 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField3)
                    objCmd.Parameters.AddWithValue("GenericField3", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField3))
                End If
            End If

            If GenericField4 Is DBNull.Value Or GenericField4 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField4", DBNull.Value)
            Else
                If GenericField4.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField4", DBNull.Value)
                Else
                    Dim encGenericField4 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField4)
                    objCmd.Parameters.AddWithValue("GenericField4", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField4))
                End If
            End If

            If GenericField5 Is DBNull.Value Or GenericField5 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField5", DBNull.Value)
            Else
                If GenericField5.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField5", DBNull.Value)
                Else
                    Dim encGenericField5 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField5)
                    objCmd.Parameters.AddWithValue("GenericField5", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField5))
                End If
            End If

            If GenericField6 Is DBNull.Value Or GenericField6 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField6", DBNull.Value)
            Else
                If GenericField6.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField6", DBNull.Value)
                Else
                    Dim encGenericField6 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField6)
                    objCmd.Parameters.AddWithValue("GenericField6", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField6))
                End If
            End If

            If GenericField7 Is DBNull.Value Or GenericField7 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField7", DBNull.Value)
            Else
                If GenericField7.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField7", DBNull.Value)
                Else
                    Dim encGenericField7 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField7)
                    objCmd.Parameters.AddWithValue("GenericField7", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField7))
                End If
            End If

            If GenericField8 Is DBNull.Value Or GenericField8 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField8", DBNull.Value)
            Else
                If GenericField8.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField8", DBNull.Value)
                Else
                    Dim encGenericField8 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField8)
                    objCmd.Parameters.AddWithValue("GenericField8", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField8))
                End If
            End If

            If GenericField9 Is DBNull.Value Or GenericField9 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField9", DBNull.Value)
            Else
                If GenericField9.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField9", DBNull.Value)
                Else
                    Dim encGenericField9 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField9)
                    objCmd.Parameters.AddWithValue("GenericField9", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField9))
                End If
            End If

            If GenericField10 Is DBNull.Value Or GenericField10 Is Nothing Then
                objCmd.Parameters.AddWithValue("GenericField10", DBNull.Value)
            Else
                If GenericField10.ToString = "" Then
                    objCmd.Parameters.AddWithValue("GenericField10", DBNull.Value)
                Else
                    Dim encGenericField10 As Byte() = PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField10)
                    objCmd.Parameters.AddWithValue("GenericField10", PasswordstateAPI.Passwordstate.Crypto.ToHexString(encGenericField10))
                End If
            End If

            objCmd.Parameters.AddWithValue("AccountTypeID", AccountTypeID)
            objCmd.Parameters.AddWithValue("AccountType", AccountType)
            objCmd.Parameters.AddWithValue("Notes", Notes)
            objCmd.Parameters.AddWithValue("PasswordListID", PasswordListID)
            objCmd.Parameters.AddWithValue("PasswordList", PasswordList)
            objCmd.Parameters.AddWithValue("TreePath", TreePath)
            objCmd.Parameters.AddWithValue("ADAccount", ADAccount)
            objCmd.Parameters.AddWithValue("ADDomainNetBIOS", ADDomainNetBIOS)
            objCmd.Parameters.AddWithValue("FQDN", FQDN)
            objCmd.Parameters.AddWithValue("ADDomainLDAP", ADDomainLDAP)
            objCmd.Parameters.AddWithValue("ScheduledReset", ScheduledReset)

            ' An AD account always gets ScriptID "0", whatever was passed in. A non-AD account
            ' with an empty ScriptID also becomes "0", so the column never receives "".
            If ADAccount = True Then
                objCmd.Parameters.AddWithValue("ScriptID", "0")
            Else
                If ScriptID = "" Then
                    objCmd.Parameters.AddWithValue("ScriptID", "0")
                Else
                    objCmd.Parameters.AddWithValue("ScriptID", ScriptID)
                End If
            End If

            objCmd.Parameters.AddWithValue("PrivilegedAccountUserName", PrivilegedAccountUserName)

            ' Unlike the account password, the privileged account's secrets are encrypted without
            ' the PasswordID prefix, and an empty value is bound as Nothing rather than encrypted.
            If PrivilegedAccountPassword <> "" Then
                objCmd.Parameters.AddWithValue("PrivilegedAccountPassword", PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PrivilegedAccountPassword))
            Else
                objCmd.Parameters.AddWithValue("PrivilegedAccountPassword", Nothing)
            End If

            objCmd.Parameters.AddWithValue("KeyType", KeyType)

            If PassPhrase <> "" Then
                objCmd.Parameters.AddWithValue("PassPhrase", PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PassPhrase))
            Else
                objCmd.Parameters.AddWithValue("PassPhrase", Nothing)
            End If

            If PrivateKey <> "" Then
                objCmd.Parameters.AddWithValue("PrivateKey", PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(PrivateKey))
            Else
                objCmd.Parameters.AddWithValue("PrivateKey", Nothing)
            End If


            ' For AD accounts every host detail is dropped even if the caller supplied one. Only
            ' non-AD accounts carry HostID, HostName, HostType, OperatingSystem, SQLInstanceName
            ' and the port numbers through to the queue.
            If ADAccount = True Then
                ' Active Directory accounts need to have their HostID fields = 0, not be ""
                objCmd.Parameters.AddWithValue("HostID", "0")
                objCmd.Parameters.AddWithValue("HostName", Nothing)
                objCmd.Parameters.AddWithValue("HostType", Nothing)
                objCmd.Parameters.AddWithValue("OperatingSystem", Nothing)
                objCmd.Parameters.AddWithValue("SQLInstanceName", Nothing)
                objCmd.Parameters.AddWithValue("DatabasePortNumber", Nothing)
                objCmd.Parameters.AddWithValue("RemoteConnectionPortNumber", Nothing)
            Else
                objCmd.Parameters.AddWithValue("HostID", HostID)
                objCmd.Parameters.AddWithValue("HostName", HostName)
                objCmd.Parameters.AddWithValue("HostType", HostType)
                objCmd.Parameters.AddWithValue("OperatingSystem", OperatingSystem)
                objCmd.Parameters.AddWithValue("SQLInstanceName", SQLInstanceName)
                ' Only DatabasePortNumber turns "" into Nothing. RemoteConnectionPortNumber is
                ' passed through unchanged, including when it is "".
                If DatabasePortNumber <> "" Then
                    objCmd.Parameters.AddWithValue("DatabasePortNumber", DatabasePortNumber)
                Else
                    objCmd.Parameters.AddWithValue("DatabasePortNumber", Nothing)
                End If
                objCmd.Parameters.AddWithValue("RemoteConnectionPortNumber", RemoteConnectionPortNumber)
            End If

            objCmd.Parameters.AddWithValue("DelayPasswordResetTasks", DelayPasswordResetTasks)
            objCmd.Parameters.AddWithValue("Dependencies", Dependencies)

            ' The Finally disposes the command and connection even when the insert throws. The
            ' exception still propagates, so the audit entry below is only written after a
            ' successful insert.
            Try
                objConn.Open()
                objCmd.ExecuteNonQuery()
                objConn.Close()
            Finally
                objCmd.Dispose()
                objConn.Dispose()
            End Try


            ' Writing this to the audit logs, just so that we can see that we are triggering password resets based on expirations vs some other event ....
            Dim Comment As String = ""
            Dim Description2 As String = ""
            Dim PasswordList2 As String = ""

            ' This builds the list's full path for the audit text. A root TreePath "\" with list
            ' "Servers" gives "\Servers", while "\Infra" with "Servers" gives "\Infra\Servers", so
            ' a root path never ends up with a doubled backslash.
            If TreePath = "\" Then
                PasswordList2 = TreePath & PasswordList
            Else
                PasswordList2 = TreePath & "\" & PasswordList
            End If

            Comment = "The Web API (WebAPI) updated the Password for account '" & Title & "' (Password List = " & PasswordList2 & ", UserName = " & UserName

            ' The description part is added only when Description is non-empty. This keeps ",
            ' Description = " out of the comment for accounts without one.
            If Description <> "" Then Description2 += ", Description = " & Description

            Comment += Description2 & "), due to a scheduled Password Reset event. This resulted in a record being added to the queue to perform appropriate Password Reset tasks. "

            ' The closing sentence depends on ADAccount, not on the AccountType text tested at the
            ' top. An account typed "Active Directory" with ADAccount False is therefore described
            ' by its HostName.
            If ADAccount = True Then
                Comment += "This account relates to an Active Directory account on the domain " & ADDomainNetBIOS & " (" & FQDN & ")."
            Else
                Comment += "This account relates to the Host " & HostName & "."
            End If

            ' CInt(PasswordListID) and CInt(PasswordID) throw if either string is not numeric. In
            ' that case the queue row already exists but no audit entry is written. The same
            ' HostID string passed to the insert is passed here, not the "0" substituted for AD
            ' accounts.
            AddAuditing("Password Reset Added to Queue", Comment, CInt(PasswordListID), CInt(PasswordID), 2, HostID, "WebAPI", "Web API", "Account")
        End If
    End Sub

    ''' <summary>
    ''' Sets the password's LastUpdated column to the database server's current time via GETDATE().
    ''' If no Passwords row matches the PasswordID, the update affects nothing and raises no error.
    ''' </summary>
    Public Shared Sub UpdatePasswordLastUpdatedField(ByVal PasswordID As String)
        Dim sSQL As String = ""

        Dim objConn As New OleDbConnection("Provider=SQLOLEDB;" & (ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString))
        sSQL = "UPDATE [Passwords] SET LastUpdated = GETDATE() "
        sSQL += "WHERE (PasswordID = ?)"

        Dim objCmd As New OleDbCommand(sSQL, objConn)
        objCmd.Parameters.AddWithValue("PasswordID", PasswordID)

        ' Close runs only on success, but the Finally disposes the command and connection on both
        ' success and failure.
        Try
            objConn.Open()
            objCmd.ExecuteNonQuery()
            objConn.Close()
        Finally
            objCmd.Dispose()
            objConn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one PasswordsACL entry for the password has
    ''' AccessExpiresOnPasswordChange = 1. The inner join also requires a matching Passwords row, so
    ''' an ACL entry without one is not counted.
    ''' </summary>
    Public Shared Function QueryAccessExpiresOnPasswordChange(ByVal PasswordID As String) As Boolean
        Dim sSQL As String = ""
        Dim AccessExp As Boolean = False

        Using objConnection As New OleDbConnection("Provider=SQLOLEDB;" & (ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString))
            objConnection.Open()

            ' The selected columns are never read. Only whether a row exists decides the result,
            ' and any number of matching rows gives the same True.
            sSQL = "SELECT PasswordsACL.PasswordID, Passwords.Title "
            sSQL += "FROM [PasswordsACL] "
            sSQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
            sSQL += "WHERE (PasswordsACL.PasswordID = ?) AND (PasswordsACL.AccessExpiresOnPasswordChange = 1)"

            Dim objCommand As New OleDbCommand(sSQL, objConnection)
            objCommand.Parameters.AddWithValue("PasswordID", PasswordID)

            ' With no matching rows the loop never runs, and AccessExp keeps its initial False.
            Dim reader As OleDbDataReader = objCommand.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read()
                    AccessExp = True
                Loop
            End If
            ' The explicit Dispose calls release the reader and command. The connection is
            ' disposed here and again when the Using block ends, and disposing twice has no
            ' further effect.
            reader.Dispose()
            objCommand.Dispose()
            objConnection.Dispose()
        End Using

        Return AccessExp
    End Function

End Class
