' Blocks Web API actions with a 403 "HTTPS Required" response when the SystemSettings table has
' ForceSSL equal to "True" and the request scheme is not https. The setting is read from the
' database on every action call. Assigning actionContext.Response in OnActionExecuting
' short-circuits the action, so the controller never runs for a rejected request.
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http.Filters
Imports System.Web.Http.Controllers
Imports System.Data.SqlClient
Imports System.Configuration

Public Class CustomHttpsAttribute
    Inherits ActionFilterAttribute

    Public Overrides Sub OnActionExecuting(ByVal actionContext As HttpActionContext)

        Dim SQL As String = ""

        Using conn As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            conn.Open()

            SQL = "SELECT ForceSSL FROM [SystemSettings]"

            Dim cmd As New SqlClient.SqlCommand(SQL, conn)
            Dim dr As SqlDataReader

            dr = cmd.ExecuteReader()

            If dr.HasRows = True Then

                ' Every row is checked, so any single row with ForceSSL set is enough to reject a
                ' plain-HTTP request.
                Do While dr.Read()

                    If dr("ForceSSL") = "True" Then

                        If Not String.Equals(actionContext.Request.RequestUri.Scheme, "https", StringComparison.OrdinalIgnoreCase) Then

                            actionContext.Response = New HttpResponseMessage(HttpStatusCode.Forbidden) With {
                                .Content = New StringContent("HTTPS Required")
                            }

                        End If

                    End If

                Loop

            End If

            dr.Dispose()
            cmd.Dispose()

            conn.Dispose()

        End Using

    End Sub

End Class
