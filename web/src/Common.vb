Public Module Common

    ''' <summary>The site's colour styling; the custom error page holds it.</summary>
    Public Function ReturnCSSStyling() As String
        Return selfdestruct_customerror.ReturnCSSStyling()
    End Function

End Module
