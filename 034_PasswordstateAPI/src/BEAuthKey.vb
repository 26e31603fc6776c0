''' <summary>
''' Wraps a single auth_key string and carries no other data.
''' </summary>
Public Class BEAuthKey
    Public Property auth_key As String
End Class
