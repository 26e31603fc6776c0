''' <summary>The browser extension: who may use it, and the sites it ignores.</summary>
Partial Public Class BrowserExtension

    ''' <summary>"True" when no one is named as allowed (everyone may), or the user is, directly or through a group.</summary>
    Public Shared Function QueryIfUserAllowedToUseExtension(ByVal UserID As String) As String
        Dim counts As DataRow = Database.Query("SELECT (SELECT COUNT(*) FROM [BrowserExtensionAccess]) AS Named, (SELECT COUNT(*) FROM [BrowserExtensionAccess] WHERE UserID = @p0 OR SecurityGroupID IN " & Database.UserGroups & ") AS Allowed", UserID).Rows(0)
        Return (CInt(counts("Named")) = 0 OrElse CInt(counts("Allowed")) > 0).ToString()
    End Function

    ''' <summary>The sites the user has told the extension to ignore.</summary>
    Public Shared Function QueryIgnoredURLs(ByVal UserID As String) As DataTable
        Return Database.Query("SELECT SettingID, URL FROM [BrowserExtensionIgnoredURLs] WHERE UserID = @p0 ORDER BY URL", UserID)
    End Function

    Public Shared Sub AddIgnoredURL(ByVal URL As String, ByVal UserID As String, ByVal SecurityGroupID As String, ByVal SystemWide As String)
        Database.Execute("INSERT INTO [BrowserExtensionIgnoredURLs] (URL, UserID, SecurityGroupID, SystemWide) VALUES (@p0, @p1, @p2, @p3)", URL, UserID, CInt(Val(SecurityGroupID)), SystemWide = "True")
    End Sub

    Public Shared Sub DeleteIgnoredURL(ByVal SettingID As String, ByVal URL As String)
        Database.Execute("DELETE FROM [BrowserExtensionIgnoredURLs] WHERE SettingID = @p0 AND URL = @p1", CInt(SettingID), URL)
    End Sub

End Class
