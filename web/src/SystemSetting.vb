Partial Public Class SystemSetting

    ''' <summary>
    ''' Stores the update-check and proxy settings in the one SystemSettings row, and in the session
    ''' the pages read them from.
    ''' </summary>
    Public Shared Sub UpdateProxyBuildCheckingDetails(ByVal CheckForNewUpdates As String, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String)
        Database.Execute("UPDATE [SystemSettings] SET CheckForNewUpdates = @p0, ProxyServer = @p1, ProxyUserName = @p2, ProxyPassword = @p3", CheckForNewUpdates, ProxyServer, ProxyUserName, ProxyPassword)
        Dim session = HttpContext.Current.Session
        session("CheckForNewUpdates") = CheckForNewUpdates
        session("ProxyServer") = ProxyServer
        session("ProxyUserName") = ProxyUserName
        session("ProxyPassword") = ProxyPassword
    End Sub

    ''' <summary>The one SystemSettings row.</summary>
    Public Shared Function Settings() As DataRow
        Return Database.Query("SELECT * FROM [SystemSettings]").Rows(0)
    End Function

End Class
