''' <summary>
''' Holds a password strength policy as a plain data object, with each value kept in a private
''' backing field behind a public get/set property. No member reads another, so the counts, length,
''' flags and compliance values are stored and returned independently, with no checks, ordering or
''' derived values. Any field that is never set keeps its type's default: 0 for Int32, False for
''' Boolean and Nothing for String.
''' </summary>
Public Class PasswordStrengthPolicy

    Public Property PasswordStrengthPolicyID() As Int32
        Get
            Return _PasswordStrengthPolicyID
        End Get
        Set(ByVal value As Int32)
            _PasswordStrengthPolicyID = value
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0 until assigned, so a freshly constructed policy cannot be told apart from one
    ''' whose ID really is 0.
    ''' </summary>
    Private _PasswordStrengthPolicyID As Int32


    Public Property PolicyName() As String
        Get
            Return _PolicyName
        End Get
        Set(ByVal value As String)
            _PolicyName = value
        End Set
    End Property
    Private _PolicyName As String


    Public Property PolicyDescription() As String
        Get
            Return _PolicyDescription
        End Get
        Set(ByVal value As String)
            _PolicyDescription = value
        End Set
    End Property
    Private _PolicyDescription As String


    ''' <summary>
    ''' The four minimum-count properties are never checked against each other or against
    ''' PreferredPasswordLength; minimums of 2, 2, 2 and 2 with a preferred length of 6 are stored
    ''' as given, even though they add up to 8.
    ''' </summary>
    Public Property MinimumLowerCaseCharacters() As Int32
        Get
            Return _MinimumLowerCaseCharacters
        End Get
        Set(ByVal value As Int32)
            _MinimumLowerCaseCharacters = value
        End Set
    End Property
    Private _MinimumLowerCaseCharacters As Int32


    Public Property MinimumNumericCharacters() As Int32
        Get
            Return _MinimumNumericCharacters
        End Get
        Set(ByVal value As Int32)
            _MinimumNumericCharacters = value
        End Set
    End Property
    Private _MinimumNumericCharacters As Int32


    Public Property MinimumSymbolCharacters() As Int32
        Get
            Return _MinimumSymbolCharacters
        End Get
        Set(ByVal value As Int32)
            _MinimumSymbolCharacters = value
        End Set
    End Property
    Private _MinimumSymbolCharacters As Int32


    Public Property MinimumUpperCaseCharacters() As Int32
        Get
            Return _MinimumUpperCaseCharacters
        End Get
        Set(ByVal value As Int32)
            _MinimumUpperCaseCharacters = value
        End Set
    End Property
    Private _MinimumUpperCaseCharacters As Int32


    ''' <summary>
    ''' Any Int32 is accepted, including zero or a negative number, because the setter assigns
    ''' without a range check.
    ''' </summary>
    Public Property PreferredPasswordLength() As Int32
        Get
            Return _PreferredPasswordLength
        End Get
        Set(ByVal value As Int32)
            _PreferredPasswordLength = value
        End Set
    End Property
    Private _PreferredPasswordLength As Int32


    ''' <summary>
    ''' Kept separately from MinimumLowerCaseCharacters and MinimumUpperCaseCharacters, so setting
    ''' this flag changes neither count.
    ''' </summary>
    Public Property RequiresUpperAndLowerCase() As Boolean
        Get
            Return _RequiresUpperAndLowerCase
        End Get
        Set(ByVal value As Boolean)
            _RequiresUpperAndLowerCase = value
        End Set
    End Property
    Private _RequiresUpperAndLowerCase As Boolean


    ''' <summary>
    ''' Held as an unparsed String; nothing here reads or splits its contents, so whatever format it
    ''' carries passes through unchanged.
    ''' </summary>
    Public Property CalculationWeightings() As String
        Get
            Return _CalculationWeightings
        End Get
        Set(ByVal value As String)
            _CalculationWeightings = value
        End Set
    End Property
    Private _CalculationWeightings As String


    ''' <summary>
    ''' A plain Int32 with no bounds applied, so the value returned is exactly the value last
    ''' assigned.
    ''' </summary>
    Public Property PasswordStrengthCompliance() As Int32
        Get
            Return _PasswordStrengthCompliance
        End Get
        Set(ByVal value As Int32)
            _PasswordStrengthCompliance = value
        End Set
    End Property
    Private _PasswordStrengthCompliance As Int32


    Public Property ComplianceMandatory() As Boolean
        Get
            Return _ComplianceMandatory
        End Get
        Set(ByVal value As Boolean)
            _ComplianceMandatory = value
        End Set
    End Property
    Private _ComplianceMandatory As Boolean

End Class
