''' <summary>
''' Holds a single string success value through a read-write property.
''' </summary>
Public Class PrimaryOnline
    Public Property success() As String
        Get
            Return m_Success
        End Get
        Set(ByVal value As String)
            m_Success = value
        End Set
    End Property
    Private m_Success As String
End Class
