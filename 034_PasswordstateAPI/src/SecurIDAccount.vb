''' <summary>
''' Pairs a user name with a passcode as two independent string properties, each Nothing until set
''' and stored without any checks.
''' </summary>
Public Class SecurIDAccount
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal value As String)
            _UserName = value
        End Set
    End Property
    Private _UserName As String

    Public Property Passcode() As String
        Get
            Return _Passcode
        End Get
        Set(ByVal value As String)
            _Passcode = value
        End Set
    End Property
    Private _Passcode As String
End Class
