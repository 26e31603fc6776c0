''' <summary>
''' Unlike the other types, PasswordID here is an Integer that defaults to 0.
''' </summary>
Public Class RDMPassword
    Public Property PasswordID As Integer
    Public Property Title As String
    Public Property UserName As String
    Public Property Description As String
End Class
