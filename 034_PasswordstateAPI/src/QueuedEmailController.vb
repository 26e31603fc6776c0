Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Configuration
Imports System.Web
Imports System.Security.Cryptography
Imports System.Data.OleDb

Public Class QueuedEmailController
    Inherits System.Web.Http.ApiController

#Region " POST Methods "
    ''' <summary>
    ''' Inserts one row into the QueuedEmail table from the posted body and answers 201 Created with
    ''' that same object. No value generated by the insert is read back into the response, so the
    ''' caller gets exactly what it sent.
    ''' </summary>
    Public Function Post(QueuedEmail As QueuedEmailPost) As HttpResponseMessage

        Dim sSQL As String = ""

        Common.CheckMaintenanceMode()

        ' A missing or unreadable JSON body binds as Nothing, and it is reported as 400 Bad
        ' Request before the database is touched.
        If IsNothing(QueuedEmail) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
        End If

        ' OLE DB needs a provider in its connection string, so SQLOLEDB is put in front of the
        ' shared Passwordstate connection string, which the SqlClient controllers use as it
        ' stands.
        Using oleDbConnection As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sSQL = "INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, FromFirstName, FromSurname, EmailDate, PasswordListID, PasswordID, ToUserID) "
            sSQL += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            ' OLE DB binds the ? placeholders by position, not by name. The AddWithValue calls
            ' below must therefore stay in the same order as the column list, because adding or
            ' moving one call shifts every later value into the wrong column.
            Dim qeInsertCommand As OleDbCommand = New OleDbCommand(sSQL, oleDbConnection)

            qeInsertCommand.Parameters.AddWithValue("Category", QueuedEmail.Category)
            qeInsertCommand.Parameters.AddWithValue("ToEmailAddress", QueuedEmail.ToEmailAddress)
            qeInsertCommand.Parameters.AddWithValue("ToFirstName", QueuedEmail.ToFirstName)
            qeInsertCommand.Parameters.AddWithValue("PasswordList", QueuedEmail.PasswordList)
            qeInsertCommand.Parameters.AddWithValue("PasswordTitle", QueuedEmail.PasswordTitle)
            qeInsertCommand.Parameters.AddWithValue("PermissionType", QueuedEmail.PermissionType)
            qeInsertCommand.Parameters.AddWithValue("AccessExpiresAt", QueuedEmail.AccessExpiresAt)
            ' In VB a Nothing string also equals "", so both a missing value and an empty value
            ' are stored as SQL NULL rather than as text.
            If QueuedEmail.AccessExpiresOnPasswordChange = "" Then
                qeInsertCommand.Parameters.AddWithValue("AccessExpiresOnPasswordChange", DBNull.Value)
            Else
                qeInsertCommand.Parameters.AddWithValue("AccessExpiresOnPasswordChange", QueuedEmail.AccessExpiresOnPasswordChange)
            End If
            qeInsertCommand.Parameters.AddWithValue("AdditionalBodyText", QueuedEmail.AdditionalBodyText)
            qeInsertCommand.Parameters.AddWithValue("FromFirstName", QueuedEmail.FromFirstName)
            qeInsertCommand.Parameters.AddWithValue("FromSurname", QueuedEmail.FromSurname)
            ' CDate parses the text using the server's culture and throws InvalidCastException
            ' when it cannot, for example when EmailDate is "".
            qeInsertCommand.Parameters.AddWithValue("EmailDate", CDate(QueuedEmail.EmailDate))
            qeInsertCommand.Parameters.AddWithValue("PasswordListID", QueuedEmail.PasswordListID)
            qeInsertCommand.Parameters.AddWithValue("PasswordID", QueuedEmail.PasswordID)
            qeInsertCommand.Parameters.AddWithValue("ToUserID", QueuedEmail.ToUserID)

            ' The connection is opened only after every parameter is bound, so it stays open just
            ' for the single ExecuteNonQuery.
            oleDbConnection.Open()
            qeInsertCommand.ExecuteNonQuery()
            oleDbConnection.Close()
            qeInsertCommand.Dispose()
            oleDbConnection.Dispose()

        End Using


        Return Request.CreateResponse(HttpStatusCode.Created, QueuedEmail)
    End Function
#End Region

End Class
