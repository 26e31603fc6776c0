''' <summary>
''' Holds one dependency record as strings linking a task, a password, a script and a host name.
''' </summary>
Public Class Dependency
    Public Property TaskID As String
    Public Property DependencyType As String
    Public Property DependencyName As String
    Public Property HostName As String
    Public Property PasswordID As String
    Public Property ScriptID As String
End Class
