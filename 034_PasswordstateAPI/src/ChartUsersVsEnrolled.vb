''' <summary>
''' One chart data point, with the month and year as strings, an integer Value, a Date and a
''' QueryType label.
''' </summary>
Public Class ChartUsersVsEnrolled
    Public Property LastDateMonth As Date
    Public Property MonthValue As String
    Public Property YearValue As String
    Public Property Value As Integer
    Public Property QueryType As String
End Class
