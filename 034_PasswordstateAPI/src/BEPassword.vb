''' <summary>
''' Holds one password entry's identifier, user name and password value, all strings.
''' </summary>
Public Class BEPassword
    Public Property PasswordID As String
    Public Property UserName As String
    Public Property Password As String
End Class
