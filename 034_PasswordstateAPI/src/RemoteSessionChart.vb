''' <summary>
''' Holds one data point of a remote session chart: a DateTime, three separate text parts and an
''' integer value.
''' </summary>
Public Class RemoteSessionChart

    ''' <summary>
    ''' An unset Interval stays at DateTime.MinValue, and MonthValue, DayValue and TimeValue are
    ''' never derived from it, so nothing keeps those strings in step with this date.
    ''' </summary>
    Public Property Interval() As DateTime
        Get
            Return _Interval
        End Get
        Set(ByVal value As DateTime)
            _Interval = value
        End Set
    End Property
    Private _Interval As DateTime


    Public Property MonthValue() As String
        Get
            Return _MonthValue
        End Get
        Set(ByVal value As String)
            _MonthValue = value
        End Set
    End Property
    Private _MonthValue As String


    Public Property DayValue() As String
        Get
            Return _DayValue
        End Get
        Set(ByVal value As String)
            _DayValue = value
        End Set
    End Property
    Private _DayValue As String


    Public Property TimeValue() As String
        Get
            Return _TimeValue
        End Get
        Set(ByVal value As String)
            _TimeValue = value
        End Set
    End Property
    Private _TimeValue As String


    ''' <summary>
    ''' In this setter the lowercase identifier refers to the parameter, not to the property of the
    ''' same name, so the assignment stores the incoming value. The value starts at 0.
    ''' </summary>
    Public Property Value() As Int32
        Get
            Return _Value
        End Get
        Set(ByVal value As Int32)
            _Value = value
        End Set
    End Property
    Private _Value As Int32

End Class
