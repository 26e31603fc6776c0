''' <summary>
''' Describes a password entry together with its owning list's ID, name and TreePath. It carries no
''' auth_key and no password value.
''' </summary>
Public Class BEWebSite
    Public Property PasswordID As String
    Public Property Title As String
    Public Property UserName As String
    Public Property Description As String
    Public Property URL As String
    Public Property PasswordListID As String
    Public Property PasswordList As String
    Public Property TreePath As String
    Public Property WebUser_ID As String
    Public Property WebPassword_ID As String
End Class
