''' <summary>
''' Carries one password list's identity, name, description, tree path and image details as
''' independent get/set properties over private fields. The setters and getters perform no
''' conversion or validation, so every value set is stored and returned exactly as given.
''' </summary>
Public Class RDMPasswordList

    Public Property PasswordListID() As Int32
        Get
            Return _PasswordListID
        End Get
        Set(ByVal value As Int32)
            _PasswordListID = value
        End Set
    End Property
    Private _PasswordListID As Int32


    ''' <summary>
    ''' The name is kept as text beside the numeric PasswordListID, and nothing keeps the two
    ''' consistent with each other.
    ''' </summary>
    Public Property PasswordList() As String
        Get
            Return _PasswordList
        End Get
        Set(ByVal value As String)
            _PasswordList = value
        End Set
    End Property
    Private _PasswordList As String


    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property
    Private _Description As String


    Public Property ImageFileName() As String
        Get
            Return _ImageFileName
        End Get
        Set(ByVal value As String)
            _ImageFileName = value
        End Set
    End Property
    Private _ImageFileName As String


    Public Property TreePath() As String
        Get
            Return _TreePath
        End Get
        Set(ByVal value As String)
            _TreePath = value
        End Set
    End Property
    Private _TreePath As String


    ''' <summary>
    ''' The getter returns the stored array reference itself rather than a copy, so a caller that
    ''' changes the array's bytes also changes what this object holds. The value is Nothing until
    ''' assigned.
    ''' </summary>
    Public Property CustomImage() As Byte()
        Get
            Return _CustomImage
        End Get
        Set(ByVal value As Byte())
            _CustomImage = value
        End Set
    End Property
    Private _CustomImage As Byte()

End Class
