''' <summary>
''' Carries an auth_key paired with the PasswordID of one password entry.
''' </summary>
Public Class BAEAuthKeyAndPasswordID
    Public Property auth_key As String
    Public Property PasswordID As String
End Class
