' Serves a password's history over Web API through two GetPasswordHistory overloads, one taking
' the API key from the query string and one from the "APIKey" request header. Both check
' maintenance mode first, then check how the key was supplied, then pass the ID and key to
' Common.QueryPasswordHistory with the same two True flags.
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http

Public Class PasswordHistoryController
    Inherits ApiController


#Region " Get All Password History "
    Public Function GetPasswordHistory(ByVal id As Integer, ByVal APIKey As String) As IEnumerable(Of PasswordHistory)
        ' Checking for Maintenance Mode being enabled
        Common.CheckMaintenanceMode()

        ' A blank query-string key is not refused here and still reaches the query.
        If SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        Return Common.QueryPasswordHistory(id, APIKey, True, True)
    End Function

    ' GET: api/PasswordHistory/<PasswordID>
    Public Function GetPasswordHistory(ByVal id As Integer) As IEnumerable(Of PasswordHistory)
        ' Checking for Maintenance Mode being enabled
        Common.CheckMaintenanceMode()

        ' Checking for API Key in the Header Request
        If Not Request.Headers.Contains("APIKey") Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", id), True)
        End If

        ' If the header is sent more than once, only its first value is used.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        Return Common.QueryPasswordHistory(id, APIKey, True, True)
    End Function

#End Region


End Class
