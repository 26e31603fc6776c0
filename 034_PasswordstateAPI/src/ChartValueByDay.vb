''' <summary>
''' Holds one integer value for a single date, tagged with a query type string.
''' </summary>
Public Class ChartValueByDay
    Public Property StatDate As Date
    Public Property Value As Int32
    Public Property QueryType As String
End Class
