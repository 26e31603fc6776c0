Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Web
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.DirectoryServices

Public Class SearchPasswordsController
    Inherits System.Web.Http.ApiController

#Region " Search Passwords Methods "
    ''' <summary>
    ''' All eight overloads follow one pattern: check maintenance mode, enforce the key-source and
    ''' auditing settings, then hand off to Common. Web API chooses among them by whether id and
    ''' APIKey are present and whether a Search value or SearchCriteria fields are sent.
    ''' </summary>
    Public Function GetPasswords(id As Integer, Search As String, APIKey As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        ' A key given as a parameter is refused with 403 when PreventAPIKeyQS is set. An empty
        ' APIKey passes this check and is handed on unchanged.
        If PasswordstateAPI.SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        ' Asking to skip auditing is allowed only when AllowPreventAuditing is on; otherwise the
        ' request gets 403 before any search runs.
        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' This controller does not validate the key itself; it passes the key straight to
        ' SearchPasswords together with id.
        Return Common.SearchPasswords(id, Search, APIKey, ExcludePassword, PreventAuditing)
    End Function

    Public Function GetPasswords(Search As String, APIKey As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If PasswordstateAPI.SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' With no id, an empty string is passed to SearchPasswords where the id overloads pass id.
        Return Common.SearchPasswords("", Search, APIKey, ExcludePassword, PreventAuditing)
    End Function

    Public Function GetPasswords(id As Integer, Search As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        ' The header-based overloads check for the APIKey header before the auditing setting. A
        ' request missing both the header and the auditing permission therefore gets 401, not 403.
        If Not (Me.Request.Headers.Contains("APIKey")) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", id), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        ' When the header is repeated, only its first value is used.
        Dim APIKeys As IEnumerable(Of String) = Me.Request.Headers.GetValues("APIKey")
        Dim APIKey As String = APIKeys.FirstOrDefault()

        Return Common.SearchPasswords(id, Search, APIKey, ExcludePassword, PreventAuditing)
    End Function

    Public Function GetPasswords(Search As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If Not (Me.Request.Headers.Contains("APIKey")) Then
            ' Without an id, the error text asks for a key in general instead of naming a
            ' PasswordListID.
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("You must specify an API Key if you wish to search for some Password Records."), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        Dim APIKeys As IEnumerable(Of String) = Me.Request.Headers.GetValues("APIKey")
        Dim APIKey As String = APIKeys.FirstOrDefault()

        Return Common.SearchPasswords("", Search, APIKey, ExcludePassword, PreventAuditing)
    End Function

    ''' <summary>
    ''' &lt;FromUri&gt; makes Web API fill SearchCriteria from query-string fields that match its
    ''' properties, instead of reading the request body. The search is then delegated to
    ''' SearchPasswordsByCriteria instead of SearchPasswords.
    ''' </summary>
    Public Function GetPasswords(<FromUri> id As Integer, <FromUri> SearchCriteria As SearchPasswordsCriteria, <FromUri> APIKey As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If PasswordstateAPI.SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        Return Common.SearchPasswordsByCriteria(id, SearchCriteria, APIKey, ExcludePassword, PreventAuditing)
    End Function

    ''' <summary>
    ''' Follows the same checks as the overload above, but passes an empty string in place of id.
    ''' </summary>
    Public Function GetPasswords(<FromUri> SearchCriteria As SearchPasswordsCriteria, <FromUri> APIKey As String, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If PasswordstateAPI.SystemSettings.PreventAPIKeyQS = True And APIKey <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        Return Common.SearchPasswordsByCriteria("", SearchCriteria, APIKey, ExcludePassword, PreventAuditing)
    End Function

    ''' <summary>
    ''' Uses the same header-key flow as the Search-string overloads, but hands the criteria object
    ''' to SearchPasswordsByCriteria.
    ''' </summary>
    Public Function GetPasswords(<FromUri> id As Integer, <FromUri> SearchCriteria As SearchPasswordsCriteria, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If Not (Me.Request.Headers.Contains("APIKey")) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", id), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        Dim APIKeys As IEnumerable(Of String) = Me.Request.Headers.GetValues("APIKey")
        Dim APIKey As String = APIKeys.FirstOrDefault()

        Return Common.SearchPasswordsByCriteria(id, SearchCriteria, APIKey, ExcludePassword, PreventAuditing)
    End Function

    ''' <summary>
    ''' Takes the key from the header and has no id, so an empty string is passed in its place. The
    ''' 401 message is the same general one used by the Search-string overload without id.
    ''' </summary>
    Public Function GetPasswords(<FromUri> SearchCriteria As SearchPasswordsCriteria, Optional ExcludePassword As Boolean = False, Optional PreventAuditing As Boolean = False) As IEnumerable(Of SearchPasswordsResults)

        Common.CheckMaintenanceMode()

        If Not (Me.Request.Headers.Contains("APIKey")) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("You must specify an API Key if you wish to search for some Password Records."), True)
        End If

        If PasswordstateAPI.SystemSettings.AllowPreventAuditing = False And PreventAuditing = True Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("As System Settings is preventing execution of this API method as you are not allowed to prevent the adding of auditing data."), True)
        End If

        Dim APIKeys As IEnumerable(Of String) = Me.Request.Headers.GetValues("APIKey")
        Dim APIKey As String = APIKeys.FirstOrDefault()

        Return Common.SearchPasswordsByCriteria("", SearchCriteria, APIKey, ExcludePassword, PreventAuditing)
    End Function
#End Region


End Class
