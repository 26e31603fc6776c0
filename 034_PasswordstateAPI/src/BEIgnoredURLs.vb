''' <summary>
''' Holds one URL string, with no key or identifier beside it.
''' </summary>
Public Class BEIgnoredURLs
    Public Property URL As String
End Class
