''' <summary>
''' Wraps a single String, APIKeyType, with no logic or validation.
''' </summary>
Public Class RDMAPIKeyType
    Public Property APIKeyType As String
End Class
