Imports System.Net.Http
Imports System.Web.Http
Imports System.Web
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Public Class RemoteDesktopManagerController
    Inherits System.Web.Http.ApiController

#Region " Get Methods "
    ''' <summary>
    ''' Web API chooses among these three overloads by which parameters the request supplies. This
    ''' one needs both APIKey and ReturnKeyType, though only APIKey is passed on.
    ''' </summary>
    Public Function GetRDMData(APIKey As String, ReturnKeyType As String) As RDMAPIKeyType
        Common.CheckMaintenanceMode()
        Return RemoteDesktopManager.QueryAPIKeyType(APIKey)
    End Function

    Public Function GetRDMData(APIKey As String) As IEnumerable(Of RDMPasswordList)
        Common.CheckMaintenanceMode()
        Return RemoteDesktopManager.QueryPasswordLists(APIKey)
    End Function

    ''' <summary>
    ''' Supplying an id together with APIKey selects this overload, which returns RDMPassword
    ''' records for that id instead of RDMPasswordList records.
    ''' </summary>
    Public Function GetRDMData(id As Integer, APIKey As String) As IEnumerable(Of RDMPassword)
        Common.CheckMaintenanceMode()
        Return RemoteDesktopManager.QueryPasswords(id, APIKey)
    End Function

#End Region

End Class
