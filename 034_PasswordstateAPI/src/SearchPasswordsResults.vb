''' <summary>
''' Extends Password with the name and ID of the list a search hit belongs to, both stored as plain
''' strings.
''' </summary>
Public Class SearchPasswordsResults : Inherits Password

    ''' <summary>
    ''' This ID is a String here, whereas RDMPasswordList keeps its PasswordListID as an Int32.
    ''' </summary>
    Public Property PasswordListID() As String
        Get
            Return _PasswordListID
        End Get
        Set(ByVal value As String)
            _PasswordListID = value
        End Set
    End Property
    Private _PasswordListID As String


    Public Property PasswordList() As String
        Get
            Return _PasswordList
        End Get
        Set(ByVal value As String)
            _PasswordList = value
        End Set
    End Property
    Private _PasswordList As String

End Class
