''' <summary>
''' Holds an auth_key together with the details of a new password entry and the list it targets. The
''' list is given both by PasswordListID and by name, and every field, numeric IDs included, is a
''' string.
''' </summary>
Public Class BEAddPassword
    Public Property auth_key As String
    Public Property PasswordListID As String
    Public Property PasswordList As String
    Public Property Title As String
    Public Property UserName As String
    Public Property Description As String
    Public Property URL As String
    Public Property Password As String
    Public Property WebUser_ID As String
    Public Property WebPassword_ID As String
End Class
