''' <summary>
''' Pairs a logic string with a list of filter descriptions.
''' </summary>
Public Class FilterContainer
    Property logic As String
    Property filters As List(Of FilterDescription)
End Class

''' <summary>
''' Pairs an operator string with a value string.
''' </summary>
Public Class FilterDescription
    Property [operator] As String
    Property value As String
End Class
