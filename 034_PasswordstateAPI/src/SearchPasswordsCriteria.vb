''' <summary>
''' Collects optional password search filters as independent string properties, each stored in its
''' own private field with no parsing or validation. Nothing in the class reads its own values, so a
''' caller can set any mix of filters, and every filter left unset stays Nothing. AndOr is the
''' single exception: it starts as "OR" instead of Nothing.
''' </summary>
Public Class SearchPasswordsCriteria

    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal value As String)
            _Title = value
        End Set
    End Property
    Private _Title As String


    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal value As String)
            _UserName = value
        End Set
    End Property
    Private _UserName As String


    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property
    Private _Description As String


    Public Property AccountType() As String
        Get
            Return _AccountType
        End Get
        Set(ByVal value As String)
            _AccountType = value
        End Set
    End Property
    Private _AccountType As String


    ''' <summary>
    ''' Typed as String rather than a number, so the ID is carried as text and any string is
    ''' accepted, including one that is not numeric.
    ''' </summary>
    Public Property AccountTypeID() As String
        Get
            Return _AccountTypeID
        End Get
        Set(ByVal value As String)
            _AccountTypeID = value
        End Set
    End Property
    Private _AccountTypeID As String


    ''' <summary>
    ''' GenericField1 through GenericField10 are ten separate slots with identical behaviour;
    ''' setting one never affects another, and each unset slot stays Nothing.
    ''' </summary>
    Public Property GenericField1() As String
        Get
            Return _GenericField1
        End Get
        Set(ByVal value As String)
            _GenericField1 = value
        End Set
    End Property
    Private _GenericField1 As String


    Public Property GenericField2() As String
        Get
            Return _GenericField2
        End Get
        Set(ByVal value As String)
            _GenericField2 = value
        End Set
    End Property
    Private _GenericField2 As String


    Public Property GenericField3() As String
        Get
            Return _GenericField3
        End Get
        Set(ByVal value As String)
            _GenericField3 = value
        End Set
    End Property
    Private _GenericField3 As String


    Public Property GenericField4() As String
        Get
            Return _GenericField4
        End Get
        Set(ByVal value As String)
            _GenericField4 = value
        End Set
    End Property
    Private _GenericField4 As String


    Public Property GenericField5() As String
        Get
            Return _GenericField5
        End Get
        Set(ByVal value As String)
            _GenericField5 = value
        End Set
    End Property
    Private _GenericField5 As String


    Public Property GenericField6() As String
        Get
            Return _GenericField6
        End Get
        Set(ByVal value As String)
            _GenericField6 = value
        End Set
    End Property
    Private _GenericField6 As String


    Public Property GenericField7() As String
        Get
            Return _GenericField7
        End Get
        Set(ByVal value As String)
            _GenericField7 = value
        End Set
    End Property
    Private _GenericField7 As String


    Public Property GenericField8() As String
        Get
            Return _GenericField8
        End Get
        Set(ByVal value As String)
            _GenericField8 = value
        End Set
    End Property
    Private _GenericField8 As String


    Public Property GenericField9() As String
        Get
            Return _GenericField9
        End Get
        Set(ByVal value As String)
            _GenericField9 = value
        End Set
    End Property
    Private _GenericField9 As String


    Public Property GenericField10() As String
        Get
            Return _GenericField10
        End Get
        Set(ByVal value As String)
            _GenericField10 = value
        End Set
    End Property
    Private _GenericField10 As String


    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            _Notes = value
        End Set
    End Property
    Private _Notes As String


    ''' <summary>
    ''' Stored verbatim, with no URL parsing or normalisation.
    ''' </summary>
    Public Property URL() As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
        End Set
    End Property
    Private _URL As String


    ''' <summary>
    ''' Held as text, not as a DateTime, so no date parsing or culture conversion happens here; the
    ''' string is kept exactly as the caller supplied it.
    ''' </summary>
    Public Property ExpiryDate() As String
        Get
            Return _ExpiryDate
        End Get
        Set(ByVal value As String)
            _ExpiryDate = value
        End Set
    End Property
    Private _ExpiryDate As String


    ''' <summary>
    ''' Kept independently of ExpiryDate, and nothing here checks that the two are consistent or
    ''' that the range is well formed.
    ''' </summary>
    Public Property ExpiryDateRange() As String
        Get
            Return _ExpiryDateRange
        End Get
        Set(ByVal value As String)
            _ExpiryDateRange = value
        End Set
    End Property
    Private _ExpiryDateRange As String


    ''' <summary>
    ''' Any string is accepted and is not upper-cased or checked, so values such as "AND", "and" or
    ''' something unrelated are all stored unchanged.
    ''' </summary>
    Public Property AndOr() As String
        Get
            Return _AndOr
        End Get
        Set(ByVal value As String)
            _AndOr = value
        End Set
    End Property
    ''' <summary>
    ''' Because of this initializer, a new instance returns "OR" before any assignment, unlike every
    ''' other property in the class.
    ''' </summary>
    Private _AndOr As String = "OR"


    Public Property HostName() As String
        Get
            Return _HostName
        End Get
        Set(ByVal value As String)
            _HostName = value
        End Set
    End Property
    Private _HostName As String


    Public Property ADDomainNetBIOS() As String
        Get
            Return _ADDomainNetBIOS
        End Get
        Set(ByVal value As String)
            _ADDomainNetBIOS = value
        End Set
    End Property
    Private _ADDomainNetBIOS As String


    ''' <summary>
    ''' A String rather than a Boolean, so an unset value (Nothing), an empty string and any text
    ''' value all remain distinct.
    ''' </summary>
    Public Property PasswordResetEnabled() As String
        Get
            Return _PasswordResetEnabled
        End Get
        Set(ByVal value As String)
            _PasswordResetEnabled = value
        End Set
    End Property
    Private _PasswordResetEnabled As String

End Class
