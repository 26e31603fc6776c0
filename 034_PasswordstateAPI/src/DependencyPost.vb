''' <summary>
''' Holds the same fields as Dependency except TaskID, plus an API key, all as strings.
''' </summary>
Public Class DependencyPost
    Public Property PasswordID As String
    Public Property DependencyType As String
    Public Property DependencyName As String
    Public Property ScriptID As String
    Public Property HostName As String
    Public Property APIKey As String
End Class
