''' <summary>
''' Carries one row of seven values as a plain data object, and each property passes straight
''' through to its own private field with no checks. It repeats all five members of PasswordList
''' with the same names and types and adds PasswordID and Title. The shared values can therefore be
''' copied member for member between the two classes.
''' </summary>
Public Class PasswordSearch

    ''' <summary>
    ''' Like PasswordID, this starts at 0 until assigned. The two IDs are separate fields, and
    ''' nothing here keeps them consistent with each other.
    ''' </summary>
    Private _PasswordListID As Integer
    Public Property PasswordListID() As Integer
        Get
            Return Me._PasswordListID
        End Get
        Set(ByVal value As Integer)
            Me._PasswordListID = value
        End Set
    End Property


    Private _PasswordID As Integer
    Public Property PasswordID() As Integer
        Get
            Return Me._PasswordID
        End Get
        Set(ByVal value As Integer)
            Me._PasswordID = value
        End Set
    End Property

    ''' <summary>
    ''' Title and the other string fields start as Nothing until set. Setters store any value,
    ''' including Nothing, unchanged.
    ''' </summary>
    Private _Title As String
    Public Property Title() As String
        Get
            Return Me._Title
        End Get
        Set(ByVal value As String)
            Me._Title = value
        End Set
    End Property

    Private _Description As String
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me._Description = value
        End Set
    End Property

    Private _ImageFileName As String
    Public Property ImageFileName() As String
        Get
            Return Me._ImageFileName
        End Get
        Set(ByVal value As String)
            Me._ImageFileName = value
        End Set
    End Property

    Private _PasswordList As String
    Public Property PasswordList() As String
        Get
            Return Me._PasswordList
        End Get
        Set(ByVal value As String)
            Me._PasswordList = value
        End Set
    End Property

    Private _CombinedTreePath As String
    Public Property CombinedTreePath() As String
        Get
            Return Me._CombinedTreePath
        End Get
        Set(ByVal value As String)
            Me._CombinedTreePath = value
        End Set
    End Property

End Class
