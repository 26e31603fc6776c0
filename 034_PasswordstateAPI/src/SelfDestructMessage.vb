''' <summary>
''' Holds the details of one self-destruct message as independent get/set properties over private
''' fields. These are the message ID, the sender's ID, names and email, the recipient's email, the
''' message text, an optional password and list reference, and a view count. Only SelfDestructID is
''' numeric, and every other value is a String. No member validates or derives anything, so the
''' values are stored and returned exactly as assigned.
''' </summary>
Public Class SelfDestructMessage


    ''' <summary>
    ''' The only Int32 in the class; it starts at 0, while every string property starts as Nothing.
    ''' </summary>
    Public Property SelfDestructID() As Int32
        Get
            Return _SelfDestructID
        End Get
        Set(ByVal value As Int32)
            _SelfDestructID = value
        End Set
    End Property
    Private _SelfDestructID As Int32

    ''' <summary>
    ''' The sender's user ID is kept as text, so it is not restricted to numeric values.
    ''' </summary>
    Public Property FromUserID() As String
        Get
            Return _FromUserID
        End Get
        Set(ByVal value As String)
            _FromUserID = value
        End Set
    End Property
    Private _FromUserID As String


    Public Property FromFirstName() As String
        Get
            Return _FromFirstName
        End Get
        Set(ByVal value As String)
            _FromFirstName = value
        End Set
    End Property
    Private _FromFirstName As String

    Public Property FromSurname() As String
        Get
            Return _FromSurname
        End Get
        Set(ByVal value As String)
            _FromSurname = value
        End Set
    End Property
    Private _FromSurname As String

    ''' <summary>
    ''' Stored as given; the email address format is not checked.
    ''' </summary>
    Public Property ToEmailAddress() As String
        Get
            Return _ToEmailAddress
        End Get
        Set(ByVal value As String)
            _ToEmailAddress = value
        End Set
    End Property
    Private _ToEmailAddress As String


    Public Property Message() As String
        Get
            Return _Message
        End Get
        Set(ByVal value As String)
            _Message = value
        End Set
    End Property
    Private _Message As String


    ''' <summary>
    ''' PasswordID and PasswordListID are both strings and are set independently, so nothing checks
    ''' that the password belongs to the list.
    ''' </summary>
    Public Property PasswordID() As String
        Get
            Return _PasswordID
        End Get
        Set(ByVal value As String)
            _PasswordID = value
        End Set
    End Property
    Private _PasswordID As String


    Public Property PasswordListID() As String
        Get
            Return _PasswordListID
        End Get
        Set(ByVal value As String)
            _PasswordListID = value
        End Set
    End Property
    Private _PasswordListID As String


    Public Property FromEmailAddress() As String
        Get
            Return _FromEmailAddress
        End Get
        Set(ByVal value As String)
            _FromEmailAddress = value
        End Set
    End Property
    Private _FromEmailAddress As String


    ''' <summary>
    ''' The view count is held as a String, so it is never parsed or range-checked here, and text
    ''' such as "3" or "" is stored verbatim.
    ''' </summary>
    Public Property NoViews() As String
        Get
            Return _NoViews
        End Get
        Set(ByVal value As String)
            _NoViews = value
        End Set
    End Property
    Private _NoViews As String

End Class
