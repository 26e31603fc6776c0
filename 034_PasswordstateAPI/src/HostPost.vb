''' <summary>
''' Holds the same fields as Host except HostID, with the same defaults: SQLServer, MySQLServer and
''' OracleServer start False, and each other field is a string left Nothing until set.
''' </summary>
Public Class HostPost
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
