''' <summary>
''' Wraps a single API key string in a get/set property that starts as Nothing.
''' </summary>
Public Class RemoteSessionLauncher

    Public Property APIKey() As String
        Get
            Return _APIKey
        End Get
        Set(ByVal value As String)
            _APIKey = value
        End Set
    End Property
    Private _APIKey As String

End Class
