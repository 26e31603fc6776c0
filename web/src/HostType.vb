Partial Public Class HostType

    ''' <summary>Host types: one by name, or all when the name is empty.</summary>
    Public Shared Function QueryHostTypes(ByVal HostTypes As String()) As DataTable
        Return Database.Query("SELECT * FROM [HostTypes] WHERE (@p0 = '' OR HostType = @p0) ORDER BY HostType", HostTypes(0))
    End Function

End Class
