Public Class CodePage
    Public Property Value As String
    Public Property Description As String

    ''' <summary>
    ''' Stores the code-page argument in Value, and both values unchecked.
    ''' </summary>
    Public Sub New(NewCodePage As String, NewDescription As String)
        Value = NewCodePage
        Description = NewDescription
    End Sub
End Class
