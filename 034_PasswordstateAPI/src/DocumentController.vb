Imports PasswordstateAPI.Passwordstate

Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web


''' <summary>
''' Web API controller for documents attached to password records and password lists. Each GET
''' action has two overloads under one ActionName: one accepts the key as a query-string
''' parameter, the other reads it only from the "APIKey" header. Every action runs its gates in
''' this order: maintenance mode, query-string key policy, allowed IP ranges, record lookup,
''' then key validation against the record's PasswordListID.
''' </summary>
Public Class DocumentController

    Inherits ApiController


    ''' <summary>
    ''' API Method to Query for a Password Document in the Database, and return it to the caller in bytes
    ''' </summary>
    <ActionName("Password")>
    Function GetPasswordDocument(id As Integer, APIKey As String) As HttpResponseMessage
        Dim response As HttpResponseMessage = Nothing

        ' Maintenance mode is checked before any key or IP check, so it applies to every
        ' caller.
        CheckMaintenanceMode()

        ' Check whether API Key was used in Querystring - We want to stop this from happening if possible. API Keys should be used in the Header ONLY
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            ' The request is rejected only when the setting is on and a key was actually
            ' given. With the setting off, a query-string key is accepted.
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead.", True)
        End If

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        Dim dtDocuments As New DataTable
        dtDocuments = QueryPasswordDocument(id)

        ' If there is no record found, throw a Not Found error
        If dtDocuments.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password Document of ID '{id}' was not found in the database.", True)
        Else
            ' response is reassigned on every row. If more than one row came back, the last
            ' row's document is returned, and an audit entry is written for each row.
            For Each dr As DataRow In dtDocuments.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(APIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), APIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                ' The audit entry is written before the response is built. An error while
                ' building the response still leaves a "Document Viewed" record.
                AddAuditing("Document Viewed", "A Password Document call '" & dr.Item("DocumentName") & "' was retrieved from the Passwordstate API for the Password record '" & dr.Item("Title").ToString & "' (" & dr.Item("PasswordList").ToString & ").", dr.Item("PasswordListID").ToString, dr.Item("PasswordID").ToString, 2, "", "WebAPI", "Web API", "Account")

                response = Request.CreateResponse(HttpStatusCode.OK)

                ' DocumentContent is read as a string and turned into bytes with
                ' Encoding.Default. Keep this in step with the Encoding.Default.GetString call
                ' in the upload path.
                Dim ms As IO.MemoryStream = New IO.MemoryStream(System.Text.Encoding.Default.GetBytes(dr.Item("DocumentContent").ToString))
                response.Content = New StreamContent(ms)
                response.Content.Headers.ContentDisposition = New System.Net.Http.Headers.ContentDispositionHeaderValue("attachment")
                response.Content.Headers.ContentDisposition.FileName = dr.Item("DocumentName")

            Next
        End If

        dtDocuments.Dispose()

        ' This is still Nothing when no row was found.
        Return response
    End Function


    ''' <summary>
    ''' API Method to Query for a Password Document in the Database, and return it to the caller in bytes. API Keys must be provided as part of the request headers.
    ''' </summary>
    <ActionName("Password")>
    Function GetPasswordDocument(id As Integer) As HttpResponseMessage
        Dim response As HttpResponseMessage = Nothing

        CheckMaintenanceMode()

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        ' If no API key was specified as part of the header values, then raise an error
        If Not Request.Headers.Contains("APIKey") Then
            ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
        End If

        ' HttpHeaders.GetValues throws InvalidOperationException when the header is absent, so
        ' this line must stay after the Contains check. When the header is repeated, only its
        ' first value is used.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        Dim dtDocuments As New DataTable
        dtDocuments = QueryPasswordDocument(id)

        ' If there is no record found, throw a Not Found error
        If dtDocuments.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password Document of ID '{id}' was not found in the database.", True)
        Else
            For Each dr As DataRow In dtDocuments.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(APIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), APIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                AddAuditing("Document Viewed", "A Password Document call '" & dr.Item("DocumentName") & "' was retrieved from the Passwordstate API for the Password record '" & dr.Item("Title").ToString & "' (" & dr.Item("PasswordList").ToString & ").", dr.Item("PasswordListID").ToString, dr.Item("PasswordID").ToString, 2, "", "WebAPI", "Web API", "Account")

                response = Request.CreateResponse(HttpStatusCode.OK)

                Dim ms As IO.MemoryStream = New IO.MemoryStream(System.Text.Encoding.Default.GetBytes(dr.Item("DocumentContent").ToString))
                response.Content = New StreamContent(ms)
                response.Content.Headers.ContentDisposition = New System.Net.Http.Headers.ContentDispositionHeaderValue("attachment")
                response.Content.Headers.ContentDisposition.FileName = dr.Item("DocumentName")

            Next
        End If

        dtDocuments.Dispose()

        Return response
    End Function


    ''' <summary>
    ''' API Method to Query for a Password List Document in the Database, and return it to the caller in bytes
    ''' </summary>
    <ActionName("PasswordList")>
    Function GetPasswordListDocument(id As String, APIKey As String) As HttpResponseMessage
        Dim response As HttpResponseMessage = Nothing

        Dim dtDocuments As New DataTable

        CheckMaintenanceMode()

        ' Check whether API Key was used in Querystring - We want to stop this from happening if possible. API Keys should be used in the Header ONLY
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead.", True)
        End If

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        ' id is a String in this action and is passed through unconverted. The SQL parameter
        ' takes care of the comparison with the numeric column.
        dtDocuments = QueryPasswordListDocument(id)

        ' If there is no record found, throw a Not Found error
        If dtDocuments.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password List Document of ID '{id}' was not found in the database.", True)
        Else
            For Each dr As DataRow In dtDocuments.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(APIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), APIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                ' The password ID argument is 0 because list documents are not tied to a
                ' password record.
                AddAuditing("Document Viewed", "A Password List Document call '" & dr.Item("DocumentName") & "' was retrieved from the Passwordstate API for the Password List '" & dr.Item("PasswordList").ToString & "'.", dr.Item("PasswordListID").ToString, 0, 2, "", "WebAPI", "Web API", "Account")

                response = Request.CreateResponse(HttpStatusCode.OK)

                Dim ms As IO.MemoryStream = New IO.MemoryStream(System.Text.Encoding.Default.GetBytes(dr.Item("DocumentContent").ToString))
                response.Content = New StreamContent(ms)
                response.Content.Headers.ContentDisposition = New System.Net.Http.Headers.ContentDispositionHeaderValue("attachment")
                response.Content.Headers.ContentDisposition.FileName = dr.Item("DocumentName")

            Next
        End If

        dtDocuments.Dispose()

        Return response
    End Function

    ''' <summary>
    ''' API Method to Query for a Password List Document in the Database, and return it to the caller in bytes. API Keys must be provided as part of the request headers.
    ''' </summary>
    <ActionName("PasswordList")>
    Function GetPasswordListDocument(id As String) As HttpResponseMessage
        Dim response As HttpResponseMessage = Nothing

        CheckMaintenanceMode()

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        ' If no API key was specified as part of the header values, then raise an error
        If Not Request.Headers.Contains("APIKey") Then
            ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
        End If

        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        Dim dtDocuments As New DataTable
        dtDocuments = QueryPasswordListDocument(id)

        ' If there is no record found, throw a Not Found error
        If dtDocuments.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password List Document of ID '{id}' was not found in the database.", True)
        Else
            For Each dr As DataRow In dtDocuments.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(APIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), APIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for DocumentID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                AddAuditing("Document Viewed", "A Password List Document call '" & dr.Item("DocumentName") & "' was retrieved from the Passwordstate API for the Password List '" & dr.Item("PasswordList").ToString & "'.", dr.Item("PasswordListID").ToString, 0, 2, "", "WebAPI", "Web API", "Account")

                response = Request.CreateResponse(HttpStatusCode.OK)

                Dim ms As IO.MemoryStream = New IO.MemoryStream(System.Text.Encoding.Default.GetBytes(dr.Item("DocumentContent").ToString))
                response.Content = New StreamContent(ms)
                response.Content.Headers.ContentDisposition = New System.Net.Http.Headers.ContentDispositionHeaderValue("attachment")
                response.Content.Headers.ContentDisposition.FileName = dr.Item("DocumentName")

            Next
        End If

        dtDocuments.Dispose()

        Return response
    End Function


    ''' <summary>
    ''' API Method to Add a Password Document to a specific Password record in Passwordstate. API Keys must be provided as part of the request headers.
    ''' </summary>
    <ActionName("Password")>
    <HttpPost>
    Function AddPasswordDocument(id As String, DocumentName As String, Optional APIKey As String = "", Optional DocumentDescription As String = "") As HttpResponseMessage
        ' The key is resolved before the IP check in the upload actions, which is the reverse
        ' of the GET actions. A query-string key is used only when PreventAPIKeyQS is off, and
        ' it takes precedence over the header.
        Dim response As HttpResponseMessage = Nothing
        Dim filesize As Integer = 0
        Dim myAPIKey As String = ""

        CheckMaintenanceMode()

        ' Check whether API Key was used in Querystring - We want to stop this from happening if possible. API Keys should be used in the Header ONLY
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead.", True)
        ElseIf APIKey <> "" Then
            myAPIKey = APIKey
        Else
            ' If no API key was specified as part of the header values or a Querystring parameter, then raise an error
            If Not Request.Headers.Contains("APIKey") Then
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordID '{id}'. Please check the API Key value has been specified, and is correct.", True)
            End If
            ' GetValues needs the Contains check above it. When several APIKey headers are
            ' sent, only the first one is used.
            myAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        Dim dtPasswords As New DataTable
        dtPasswords = QueryPasswordDetails(id)
        ' If there is no record found, throw a Not Found error
        If dtPasswords.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password record of ID '{id}' was not found in the database.", True)
        Else
            For Each dr As DataRow In dtPasswords.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(myAPIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), myAPIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                ' The whole request body is the document. It is fully buffered into memory
                ' here, and .Result blocks until the read completes.
                Dim bytedata As Byte() = Request.Content.ReadAsByteArrayAsync().Result
                filesize = bytedata.Length

                ' Any existing document with the same name on this password is deleted before
                ' the new one is inserted.
                Dim DocumentID As Integer = UploadDocument(id, dr.Item("PasswordListID"), dr.Item("Title").ToString, dr.Item("PasswordList").ToString, DocumentDescription, DocumentName, bytedata, filesize)

                Dim DocumentProperties As New List(Of DocumentProperties)
                ' The properties are looked up again by the new ID, so the Created response
                ' reports what was actually stored.
                DocumentProperties = QueryPasswordDocumentProperties(DocumentID)

                dtPasswords.Dispose()
                bytedata = Nothing

                ' The 201 response body is the first DocumentProperties item, meaning the ID
                ' and name of the row just inserted.
                response = Request.CreateResponse(HttpStatusCode.Created, DocumentProperties(0))
            Next
        End If

        Return response
    End Function


    ''' <summary>
    ''' API Method to Add a Password Document to a specific Password Listin Passwordstate. API Keys must be provided as part of the request headers.
    ''' </summary>
    <ActionName("PasswordList")>
    <HttpPost>
    Function AddPasswordListDocument(id As String, DocumentName As String, Optional APIKey As String = "", Optional DocumentDescription As String = "") As HttpResponseMessage
        ' List-level counterpart of AddPasswordDocument. It uses the same key-resolution
        ' order, then looks up the list itself rather than a password.
        Dim response As HttpResponseMessage = Nothing
        Dim filesize As Integer = 0
        Dim myAPIKey As String = ""

        CheckMaintenanceMode()

        ' Check whether API Key was used in Querystring - We want to stop this from happening if possible. API Keys should be used in the Header ONLY
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead.", True)
        ElseIf APIKey <> "" Then
            myAPIKey = APIKey
        Else
            ' If no API key was specified as part of the header values or a Querystring parameter, then raise an error
            If Not Request.Headers.Contains("APIKey") Then
                ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordListID '{id}'. Please check the API Key value has been specified, and is correct.", True)
            End If
            myAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        ' Check if client making request has a valid IP Address - if not throw API Error
        If SystemSettings.ValidIPAddress = False Then ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)

        Dim dtPasswordList As New DataTable
        dtPasswordList = QueryPasswordListDetails(id)
        ' If there is no record found, throw a Not Found error
        If dtPasswordList.Rows.Count = 0 Then
            ShowHttpResponseMessage(HttpStatusCode.NotFound, $"A Password List record of ID '{id}' was not found in the database.", True)
        Else
            For Each dr As DataRow In dtPasswordList.Rows

                ' If no API was used for any reason, or one was used but invalid, throw an error
                If IsNothing(myAPIKey) Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordListID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                ElseIf ValidateAPIKey(dr.Item("PasswordListID"), myAPIKey) = 0 Then
                    ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordListID '{id}'. Please check the API Key value has been specified, and is correct.", True)
                End If

                Dim bytedata As Byte() = Request.Content.ReadAsByteArrayAsync().Result
                filesize = bytedata.Length

                ' The same name on the same list replaces the earlier document.
                Dim DocumentID As Integer = UploadPasswordListDocument(id, dr.Item("PasswordList").ToString, DocumentDescription, DocumentName, bytedata, filesize)

                Dim DocumentProperties As New List(Of DocumentProperties)
                DocumentProperties = QueryPasswordListDocumentProperties(DocumentID)

                dtPasswordList.Dispose()
                bytedata = Nothing

                response = Request.CreateResponse(HttpStatusCode.Created, DocumentProperties(0))
            Next
        End If

        Return response
    End Function


#Region " Shared Methods "

    ''' <summary>
    ''' Returns one DocumentProperties for each matching row, or an empty list when none match.
    ''' DocumentID is copied from the argument rather than read from the reader.
    ''' </summary>
    Public Shared Function QueryPasswordDocumentProperties(ByVal DocumentID As String) As IEnumerable(Of DocumentProperties)
        Dim sql As String = ""
        Dim PasswordDocumentsReturned As New List(Of DocumentProperties)

        Using dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            dbConnection.Open()
            Dim cmd As New SqlCommand
            sql = "SELECT DocumentID, DocumentName "
            sql += "FROM [PasswordDocuments] "
            sql += "WHERE (DocumentID = @DocumentID)"

            cmd = New SqlCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("@DocumentID", DocumentID)

            Dim dataReader As SqlDataReader = cmd.ExecuteReader

            If dataReader.HasRows Then
                While dataReader.Read
                    Dim DocumentProperties As New DocumentProperties
                    DocumentProperties.DocumentID = DocumentID
                    DocumentProperties.DocumentName = dataReader("DocumentName").ToString
                    PasswordDocumentsReturned.Add(DocumentProperties)
                End While
            End If
        End Using

        Return PasswordDocumentsReturned
    End Function

    ''' <summary>
    ''' Same as QueryPasswordDocumentProperties, but reads [PasswordListDocuments].
    ''' </summary>
    Public Shared Function QueryPasswordListDocumentProperties(ByVal DocumentID As String) As IEnumerable(Of DocumentProperties)
        Dim sql As String = ""
        Dim PasswordListDocumentProperties As New List(Of DocumentProperties)

        Using dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            dbConnection.Open()
            Dim cmd As New SqlCommand
            sql = "SELECT DocumentID, DocumentName "
            sql += "FROM [PasswordListDocuments] "
            sql += "WHERE (DocumentID = @DocumentID)"

            cmd = New SqlCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("@DocumentID", DocumentID)

            Dim dataReader As SqlDataReader = cmd.ExecuteReader

            If dataReader.HasRows Then
                While dataReader.Read
                    Dim DocumentProperties As New DocumentProperties
                    DocumentProperties.DocumentID = DocumentID
                    DocumentProperties.DocumentName = dataReader("DocumentName").ToString
                    PasswordListDocumentProperties.Add(DocumentProperties)
                End While
            End If
        End Using

        Return PasswordListDocumentProperties
    End Function


    ''' <summary>
    ''' Replace-by-name upload. Every existing row with the same PasswordID and DocumentName is
    ''' deleted, then one new row is inserted. The deletes and the insert run in one transaction
    ''' on a second connection. If the insert fails, the deletes are rolled back.
    ''' </summary>
    Public Shared Function UploadDocument(ByVal PasswordID As Integer, PasswordListID As Integer, Title As String, PasswordList As String, DocumentDescription As String, DocumentName As String, DocumentContent As Object, FileSize As String) As Integer
        Dim DocumentID As Integer = 0
        Dim sql As String = ""

        ' First lets query to see if the document exists already
        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim cmd As New OleDb.OleDbCommand(sql, dbConnection)
        Dim dr As OleDb.OleDbDataReader = Nothing
        Dim sqlConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim trans As OleDb.OleDbTransaction = Nothing

        Try
            dbConnection.Open()
            sqlConnection2.Open()
            trans = sqlConnection2.BeginTransaction()

            sql = "SELECT DocumentID "
            sql += "FROM [PasswordDocuments] "
            sql += "WHERE (PasswordID = ?) AND (DocumentName = ?)"

            cmd = New OleDbCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("PasswordID", PasswordID)
            cmd.Parameters.AddWithValue("DocumentName", DocumentName)

            ' Every row returned here is a same-named document on this password, and each one is
            ' deleted individually in the loop below.
            dr = cmd.ExecuteReader
            If dr.HasRows = True Then
                While dr.Read
                    ' The deletes run on a second connection because the first connection
                    ' still has the reader open. Without multiple active result sets, a connection
                    ' with an open data reader cannot run another command.
                    sql = "DELETE FROM [PasswordDocuments] WHERE (DocumentID = ?)"
                    Dim cmd2 As New OleDb.OleDbCommand(sql, sqlConnection2, trans)
                    cmd2.Parameters.AddWithValue("DocumentID", dr.Item("DocumentID"))

                    cmd2.ExecuteNonQuery()
                    cmd2.Dispose()
                End While
            End If
            dr.Dispose()
            cmd.Dispose()
            dbConnection.Dispose()

            ' If we got this far, then lets insert the Document

            ' SET NOCOUNT ON stops the INSERT's row-count message from coming back first. That
            ' lets ExecuteScalar read the value from SELECT @@IDENTITY, which becomes the new
            ' DocumentID.
            sql = "SET NOCOUNT ON "
            sql += "INSERT INTO [PasswordDocuments] (DocumentName, DocumentDescription, DocumentContent, Modified, ModifiedBy, FileSize, PasswordID, GUID) "
            ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
            ' below must stay in the same order as the column list. The names given to
            ' AddWithValue are not used for binding.
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?, ?) "
            sql += "SELECT @@IDENTITY "
            sql += "SET NOCOUNT OFF"

            cmd = New OleDbCommand(sql, sqlConnection2, trans)
            cmd.Parameters.AddWithValue("DocumentName", DocumentName)
            cmd.Parameters.AddWithValue("DocumentDescription", DocumentDescription)
            ' The stored content is AES_Encrypt applied to the bytes decoded with
            ' Encoding.Default. The download actions re-encode DocumentContent with
            ' Encoding.Default, so both sides must use the same encoding.
            cmd.Parameters.AddWithValue("DocumentContent", AES_Encrypt(System.Text.Encoding.Default.GetString(DocumentContent)))
            cmd.Parameters.AddWithValue("Modified", Now)
            cmd.Parameters.AddWithValue("ModifiedBy", "Web API")
            ' FileSize is the raw upload length, not the encrypted length. A 1,024-byte upload
            ' records 1024 however long the ciphertext is.
            cmd.Parameters.AddWithValue("FileSize", FileSize)
            cmd.Parameters.AddWithValue("PasswordID", PasswordID)
            ' The GUID column holds GenerateHMACHash of the PasswordID, so every document on the
            ' same password gets the same value.
            cmd.Parameters.AddWithValue("GUID", GenerateHMACHash(PasswordID))

            ' ExecuteScalar returns the identity as a decimal. CLng converts it, and the
            ' assignment narrows it to Integer.
            DocumentID = CLng(cmd.ExecuteScalar)
            trans.Commit()
        Finally
            If dr IsNot Nothing Then dr.Dispose()
            cmd.Dispose()
            If trans IsNot Nothing Then trans.Dispose()
            sqlConnection2.Dispose()
            dbConnection.Dispose()
        End Try

        AddAuditing("Document Uploaded", "The Web API (WebAPI) uploaded the document '" & DocumentName & "' for the Password record '" & Title & "' (" & PasswordList & ").", PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

        Return DocumentID
    End Function

    ''' <summary>
    ''' Same replace-by-name flow as UploadDocument, but keyed on PasswordListID in
    ''' [PasswordListDocuments]. The same ordering rules apply to the second connection and to
    ''' the positional parameters.
    ''' </summary>
    Public Shared Function UploadPasswordListDocument(ByVal PasswordListID As Integer, PasswordList As String, DocumentDescription As String, DocumentName As String, DocumentContent As Object, FileSize As String) As Integer
        Dim DocumentID As Integer = 0
        Dim sql As String = ""

        ' First lets query to see if the document exists already
        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim cmd As New OleDb.OleDbCommand(sql, dbConnection)
        Dim dr As OleDb.OleDbDataReader = Nothing
        Dim sqlConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim trans As OleDb.OleDbTransaction = Nothing

        Try
            dbConnection.Open()
            sqlConnection2.Open()
            trans = sqlConnection2.BeginTransaction()

            sql = "SELECT DocumentID "
            sql += "FROM [PasswordListDocuments] "
            sql += "WHERE (PasswordListID = ?) AND (DocumentName = ?)"

            cmd = New OleDbCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("PasswordListID", PasswordListID)
            cmd.Parameters.AddWithValue("DocumentName", DocumentName)

            ' This reader lists every same-named document on the list; each one is deleted below.
            dr = cmd.ExecuteReader
            If dr.HasRows = True Then
                While dr.Read
                    ' The deletes run on the second connection for the same reason: dbConnection is
                    ' still reading through dr.
                    sql = "DELETE FROM [PasswordListDocuments] WHERE (DocumentID = ?)"
                    Dim cmd2 As New OleDb.OleDbCommand(sql, sqlConnection2, trans)
                    cmd2.Parameters.AddWithValue("DocumentID", dr.Item("DocumentID"))

                    cmd2.ExecuteNonQuery()
                    cmd2.Dispose()
                End While
            End If
            dr.Dispose()
            cmd.Dispose()
            dbConnection.Dispose()

            ' If we got this far, then lets insert the Document

            sql = "SET NOCOUNT ON "
            sql += "INSERT INTO [PasswordListDocuments] (DocumentName, DocumentDescription, DocumentContent, Modified, ModifiedBy, FileSize, PasswordListID, GUID) "
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?, ?) "
            sql += "SELECT @@IDENTITY "
            sql += "SET NOCOUNT OFF"

            cmd = New OleDbCommand(sql, sqlConnection2, trans)
            cmd.Parameters.AddWithValue("DocumentName", DocumentName)
            cmd.Parameters.AddWithValue("DocumentDescription", DocumentDescription)
            cmd.Parameters.AddWithValue("DocumentContent", AES_Encrypt(System.Text.Encoding.Default.GetString(DocumentContent)))
            cmd.Parameters.AddWithValue("Modified", Now)
            cmd.Parameters.AddWithValue("ModifiedBy", "Web API")
            cmd.Parameters.AddWithValue("FileSize", FileSize)
            cmd.Parameters.AddWithValue("PasswordListID", PasswordListID)
            ' GUID is the HMAC hash of the PasswordListID, which parallels UploadDocument.
            cmd.Parameters.AddWithValue("GUID", GenerateHMACHash(PasswordListID))

            DocumentID = CLng(cmd.ExecuteScalar)
            trans.Commit()
        Finally
            If dr IsNot Nothing Then dr.Dispose()
            cmd.Dispose()
            If trans IsNot Nothing Then trans.Dispose()
            sqlConnection2.Dispose()
            dbConnection.Dispose()
        End Try

        ' The password ID is passed as 0 because a list document has no password record.
        AddAuditing("Document Uploaded", "The Web API (WebAPI) uploaded the document '" & DocumentName & "' for the Password List '" & PasswordList & "'.", PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

        Return DocumentID
    End Function

    ''' <summary>
    ''' Always returns a table with four columns: PasswordID and PasswordListID typed Integer,
    ''' Title and PasswordList as strings. It has zero rows when no password matches. The inner
    ''' join means a password whose list row is missing also yields zero rows.
    ''' </summary>
    Public Shared Function QueryPasswordDetails(ByVal PasswordID As String) As DataTable
        Dim sql As String

        Dim PasswordInformation As New DataTable
        PasswordInformation = New DataTable
        PasswordInformation.Columns.Add("PasswordID").DataType = GetType(Integer)
        PasswordInformation.Columns.Add("Title")
        PasswordInformation.Columns.Add("PasswordListID").DataType = GetType(Integer)
        PasswordInformation.Columns.Add("PasswordList")

        Dim dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Try
            dbConnection.Open()

            sql = "SELECT Passwords.PasswordID, Passwords.Title, Passwords.PasswordListID, PasswordLists.PasswordList "
            sql += "FROM [Passwords] "
            sql += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            sql += "WHERE (Passwords.PasswordID = @PasswordID) "
            Dim cmd As New SqlClient.SqlCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("@PasswordID", PasswordID)

            Dim dataReader As SqlClient.SqlDataReader = cmd.ExecuteReader
            If dataReader.HasRows Then
                While dataReader.Read
                    ' Rows.Add takes values in column order, so this call must match the
                    ' Columns.Add sequence above.
                    PasswordInformation.Rows.Add(dataReader("PasswordID"), dataReader("Title").ToString, dataReader("PasswordListID"), dataReader("PasswordList").ToString)
                End While
            End If
            dataReader.Dispose()

        Finally
            ' The connection is disposed even when Open or the query raises an exception. The
            ' exception still propagates to the caller.
            If dbConnection IsNot Nothing Then
                dbConnection.Dispose()
            End If
        End Try

        Return PasswordInformation
    End Function

    ''' <summary>
    ''' Returns the PasswordListID and PasswordList columns, or zero rows when the list does not
    ''' exist. The ID arrives as a String and is compared through the SQL parameter.
    ''' </summary>
    Public Shared Function QueryPasswordListDetails(ByVal PasswordListID As String) As DataTable
        Dim sql As String

        Dim PasswordListInformation As New DataTable
        PasswordListInformation = New DataTable
        PasswordListInformation.Columns.Add("PasswordListID").DataType = GetType(Integer)
        PasswordListInformation.Columns.Add("PasswordList")

        Dim dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Try
            dbConnection.Open()

            sql = "SELECT PasswordListID, PasswordList "
            sql += "FROM [PasswordLists] "
            sql += "WHERE (PasswordListID = @PasswordListID) "
            Dim cmd As New SqlClient.SqlCommand(sql, dbConnection)
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim dataReader As SqlClient.SqlDataReader = cmd.ExecuteReader
            If dataReader.HasRows Then
                While dataReader.Read
                    ' The value order must match the two Columns.Add calls above.
                    PasswordListInformation.Rows.Add(dataReader("PasswordListID"), dataReader("PasswordList").ToString)
                End While
            End If
            dataReader.Dispose()

        Finally
            If dbConnection IsNot Nothing Then
                dbConnection.Dispose()
            End If
        End Try

        Return PasswordListInformation
    End Function

#End Region


End Class
