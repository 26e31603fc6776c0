''' <summary>
''' Describes one host by a numeric ID plus name, type, OS and remote-connection details; the three
''' database-server flags start False, and port numbers are strings, so nothing here checks their
''' range.
''' </summary>
Public Class Host
    Public Property HostID As Int32
    Public Property HostName As String
    Public Property HostType As String
    Public Property OperatingSystem As String
    Public Property SQLServer As Boolean = False
    Public Property SQLInstanceName As String
    Public Property MySQLServer As Boolean = False
    Public Property OracleServer As Boolean = False
    Public Property DatabasePortNumber As String
    Public Property RemoteConnectionType As String
    Public Property RemoteConnectionPortNumber As String
    Public Property RemoteConnectionParameters As String
    Public Property Tag As String
End Class
