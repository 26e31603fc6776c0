''' <summary>
''' Pairs an auth_key with a single URL value, both kept as strings.
''' </summary>
Public Class BEAddIgnoredURL
    Public Property auth_key As String
    Public Property URL As String
End Class
