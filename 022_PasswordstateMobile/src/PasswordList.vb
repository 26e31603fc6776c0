''' <summary>
''' Holds one record of five values as a plain data object. Each property reads and writes its own
''' private field directly, with no validation, conversion or change notification, so a getter
''' returns exactly what was last set.
''' </summary>
Public Class PasswordList

    ''' <summary>
    ''' Starts at 0 until assigned, because Integer fields default to zero; nothing here rejects
    ''' zero or negative values.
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

    ''' <summary>
    ''' This and the other string fields start as Nothing until set, so code that reads an unset
    ''' record must allow for Nothing.
    ''' </summary>
    Private _PasswordList As String
    Public Property PasswordList() As String
        Get
            Return Me._PasswordList
        End Get
        Set(ByVal value As String)
            Me._PasswordList = value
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

    Private _CombinedTreePath As String
    Public Property CombinedTreePath() As String
        Get
            Return Me._CombinedTreePath
        End Get
        Set(ByVal value As String)
            Me._CombinedTreePath = value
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

End Class
