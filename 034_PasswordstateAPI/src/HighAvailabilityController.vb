' Tells a caller whether the primary database behind this API can be reached, as a PrimaryOnline
' object whose success flag is the answer. GetPrimaryStatus checks maintenance mode, opens the
' configured connection and runs a short query on SystemSettings. Any exception on the way is
' caught and reported as success False, whether it comes from the maintenance check, the
' connection or the command timeout. Both outcomes come back as HTTP 200, so callers must read the
' flag, not the status code.
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Data.SqlClient
Imports System.Configuration

Public Class HighAvailabilityController
    Inherits System.Web.Http.ApiController

    Function GetPrimaryStatus() As HttpResponseMessage
        ' Returns if the Primary Passwordstate instance is online or offline - used for the HA feature

        Dim success As Boolean = True
        Dim sql As String = ""

        Dim response = Request.CreateResponse(Of String)(HttpStatusCode.OK, "")

        Try

            Common.CheckMaintenanceMode()

            Using sqlConnection1 As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                sqlConnection1.Open()

                sql = "SELECT BuildNo FROM [SystemSettings]"

                Dim command As New SqlCommand(sql, sqlConnection1)
                ' Limits the query to 10 seconds, so a primary that is reachable but stalled ends
                ' in the catch below and reports offline.
                command.CommandTimeout = 10
                Dim sqlDataReader As SqlDataReader = command.ExecuteReader()

                ' success already starts as True, so even an empty SystemSettings table reports
                ' online; only an exception reports offline.
                If sqlDataReader.HasRows = True Then
                    While sqlDataReader.Read()
                        success = True
                        Exit While
                    End While
                End If

                sqlDataReader.Dispose()
                command.Dispose()
                sqlConnection1.Dispose()
            End Using

            Dim _PrimaryOnline As New PrimaryOnline
            _PrimaryOnline.success = success

            response = Request.CreateResponse(Of PrimaryOnline)(HttpStatusCode.OK, _PrimaryOnline)

        Catch ex As Exception

            Dim _PrimaryOnline As New PrimaryOnline
            _PrimaryOnline.success = False

            response = Request.CreateResponse(Of PrimaryOnline)(HttpStatusCode.OK, _PrimaryOnline)

        End Try

        Return response

    End Function

End Class
