''' <summary>
''' Carries the same entry fields as BEAddPassword, but identifies an existing entry by PasswordID
''' instead of naming a target list.
''' </summary>
Public Class BEUpdatePassword
    Public Property auth_key As String
    Public Property PasswordID As String
    Public Property Title As String
    Public Property UserName As String
    Public Property Description As String
    Public Property URL As String
    Public Property Password As String
    Public Property WebUser_ID As String
    Public Property WebPassword_ID As String
End Class
