Partial Public Class SystemSetting

    ''' <summary>
    ''' Stores the update-check and proxy settings in the one SystemSettings row (the proxy password
    ''' encrypted, as the API stores it), and in the session the pages read them from.
    ''' </summary>
    Public Shared Sub UpdateProxyBuildCheckingDetails(ByVal CheckForNewUpdates As String, ByVal ProxyServer As String, ByVal ProxyUserName As String, ByVal ProxyPassword As String)
        Database.Execute("UPDATE [SystemSettings] SET CheckForNewUpdates = @p0, ProxyServer = @p1, ProxyUserName = @p2, ProxyPassword = @p3", CheckForNewUpdates, ProxyServer, ProxyUserName, Crypto.AES_Encrypt(ProxyPassword))
        Dim session = HttpContext.Current.Session
        session("CheckForNewUpdates") = CheckForNewUpdates
        session("ProxyServer") = ProxyServer
        session("ProxyUserName") = ProxyUserName
        session("ProxyPassword") = ProxyPassword
    End Sub

    Public Shared Sub UpdateDisableMenusWithNoAccess(ByVal DisableMenusWithNoAccess As String)
        Database.Execute("UPDATE [SystemSettings] SET DisableMenusWithNoAccess = @p0", DisableMenusWithNoAccess)
        HttpContext.Current.Session("DisableMenusWithNoAccess") = DisableMenusWithNoAccess
    End Sub

    ''' <summary>Loads the branding (colours, titles and dialog logo) into the session, for pages shown before sign-in.</summary>
    Public Shared Sub QueryBrandedColorsAndLogos()
        Dim settings As DataRow = Database.Query("SELECT BaseColor, BackgroundColor, NavigationMenuType, PageTitle, DialogTitle, DialogLogoFileName FROM [SystemSettings]").Rows(0)
        For Each column As DataColumn In settings.Table.Columns
            HttpContext.Current.Session(column.ColumnName) = settings(column).ToString()
        Next
    End Sub

    ''' <summary>The one SystemSettings row.</summary>
    Public Shared Function Settings() As DataRow
        Return Database.Query("SELECT * FROM [SystemSettings]").Rows(0)
    End Function

End Class
