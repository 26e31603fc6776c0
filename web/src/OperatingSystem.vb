Partial Public Class OperatingSystem

    ''' <summary>Operating systems with their host type: of one host type and one name, or all when empty.</summary>
    Public Shared Function QueryOperatingSystems(ByVal HostTypeID As String, ByVal OperatingSystem As String) As DataTable
        Return Database.Query("SELECT OperatingSystems.*, HostTypes.HostType FROM [OperatingSystems] INNER JOIN [HostTypes] ON HostTypes.HostTypeID = OperatingSystems.HostTypeID WHERE (@p0 = 0 OR OperatingSystems.HostTypeID = @p0) AND (@p1 = '' OR OperatingSystems.OperatingSystem = @p1) ORDER BY OperatingSystems.OperatingSystem",
                              CInt(Val(HostTypeID)), OperatingSystem)
    End Function

End Class
