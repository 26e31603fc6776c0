Partial Public Class Common

    ''' <summary>The site's colour styling; the custom error page holds it.</summary>
    Public Shared Function ReturnCSSStyling() As String
        Return selfdestruct_customerror.ReturnCSSStyling()
    End Function

End Class
