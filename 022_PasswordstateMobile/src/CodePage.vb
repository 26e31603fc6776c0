Public Class CodePage
    Public Property Codepage As String
    Public Property Description As String

    ''' <summary>
    ''' Stores the code-page argument in Codepage, and both values unchecked.
    ''' </summary>
    Public Sub New(NewCodePage As String, NewDescription As String)
        Codepage = NewCodePage
        Description = NewDescription
    End Sub
End Class
