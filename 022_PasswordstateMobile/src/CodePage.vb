Public Class CodePage
    Public Property aw As String
    Public Property Description As String

    ''' <summary>
    ''' Stores the code-page argument in aw, and both values unchecked.
    ''' </summary>
    Public Sub New(NewCodePage As String, NewDescription As String)
        aw = NewCodePage
        Description = NewDescription
    End Sub
End Class
