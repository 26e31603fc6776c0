' Serves self-destructing messages through a Web API GET. It reads every SelfDestruct row,
' decrypts each stored URL and returns the rows whose decrypted URL equals the requested id, with
' their message text decrypted. Each match uses up one view: a row whose view count reads "1" is
' deleted through the shared delete routine, and any other row has its count lowered by
' ReduceNoViewsByOne. An email is then queued to the sender saying the message was read.
' Common.CheckMaintenanceMode is called before the database is opened.
Imports System.Web.Http
Imports System.Data.SqlClient
Imports System.Configuration
Imports PasswordstateAPI.Passwordstate
Imports System.DirectoryServices.AccountManagement

Public Class SelfDestructController
    Inherits System.Web.Http.ApiController

    ' GET api/<controller>/
    Public Function GetDestructMessage(ByVal id As String) As IEnumerable(Of SelfDestructMessage)
        Dim SQL As String = ""
        Dim FoundEncryptedURL As String = ""
        Dim DecryptedMessage As String = ""
        Dim decryptedURL As String = ""
        Dim SelfDestructMessages As List(Of SelfDestructMessage) = New List(Of SelfDestructMessage)
        Common.CheckMaintenanceMode()
        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()
            ' The URLs are stored encrypted, so matching against id is done in code after
            ' decryption rather than in SQL, and every row is read.
            SQL = "SELECT * FROM [SelfDestruct]"
            Dim command As SqlCommand = New SqlCommand(SQL, sqlConnection1)
            Dim reader As SqlDataReader
            reader = command.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    decryptedURL = Crypto.AES_Decrypt(Common.CheckNullByte(reader("EncryptedURL")))
                    ' The message is decrypted for every row, including rows that do not match.
                    DecryptedMessage = Crypto.AES_Decrypt(Common.CheckNullByte(reader("EncryptedMessage")))
                    ' This is an exact string match, and every row that matches is returned, not
                    ' just the first.
                    If id = decryptedURL Then
                        Dim destructMessage As SelfDestructMessage = New SelfDestructMessage()
                        destructMessage.SelfDestructID = CInt(reader("SelfDestructID"))
                        destructMessage.FromUserID = reader("FromUserID").ToString()
                        destructMessage.FromFirstName = reader("FromFirstName").ToString()
                        destructMessage.FromSurname = reader("FromSurname").ToString()
                        destructMessage.ToEmailAddress = reader("ToEmailAddress").ToString()
                        destructMessage.Message = DecryptedMessage
                        destructMessage.PasswordID = CStr(reader("PasswordID"))
                        destructMessage.PasswordListID = CStr(reader("PasswordListID"))
                        destructMessage.FromEmailAddress = reader("FromEmailAddress").ToString()
                        ' The count returned is the one read before this view is subtracted: a row
                        ' holding 3 returns "3" and is left at 2.
                        destructMessage.NoViews = CStr(reader("NoViews"))
                        SelfDestructMessages.Add(destructMessage)

                        ' Now check to see if we should be deleting the message
                        If reader("NoViews").ToString() = "1" Then
                            Common.CommonDeleteRoutine("SelfDestruct", "SelfDestructID", CStr(reader("SelfDestructID")))
                        Else
                            ' The update runs on its own connection while this reader is still
                            ' open on the first one.
                            ReduceNoViewsByOne(reader("SelfDestructID").ToString())
                        End If

                        ' At this point we need to send an email back to the sender that the message was viewed
                        Dim ToEmail As String = ""
                        If reader("ToEmailAddress").ToString() = "" Then
                            ' A missing recipient becomes the text "'Unknown Email Address' at
                            ' <SentAt>, expiring at <ExpiresAt>,".
                            ToEmail = "'Unknown Email Address' at " + reader("SentAt").ToString() + ", expiring at " + reader("ExpiresAt").ToString() + ","
                        Else
                            ToEmail = reader("ToEmailAddress").ToString() + " at " + reader("SentAt").ToString() + ", expiring at " + reader("ExpiresAt").ToString() + ","
                        End If
                        ' The notice goes to the sender's user ID and email, and the recipient
                        ' text fills one of the positional arguments.
                        Common.QueueEmail("Self Destruct Message Read", reader("FromUserID").ToString(), reader("FromEmailAddress").ToString(), reader("FromFirstName").ToString(), "", "", "", "", "", ToEmail, "", "", reader("FromFirstName").ToString(), reader("FromSurname").ToString())
                    End If
                End While
            End If
            reader.Dispose()
            command.Dispose()
        End Using

        ' The list is empty when the table has no rows or no URL matches.
        Return SelfDestructMessages
    End Function

    ''' <summary>
    ''' Subtracts one from the stored count with no lower bound, and updates zero rows if the ID is
    ''' not found.
    ''' </summary>
    Public Sub ReduceNoViewsByOne(ByVal SelfDestructID As String)
        Dim SQL As String = ""
        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SQL = "UPDATE [SelfDestruct] SET NoViews = NoViews - 1 "
            SQL += "WHERE (SelfDestructID = @SelfDestructID)"
            Dim command As SqlCommand = New SqlCommand(SQL, sqlConnection1)
            command.Parameters.AddWithValue("@SelfDestructID", SelfDestructID)
            sqlConnection1.Open()
            command.ExecuteNonQuery()
            sqlConnection1.Close()
            command.Dispose()
        End Using
    End Sub

End Class
