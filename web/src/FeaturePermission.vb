''' <summary>Features that can be limited to some users and security groups (Administration, Feature Access).</summary>
Partial Public Class FeaturePermission

    ''' <summary>True when the feature has no limits, or the user is allowed it directly or through a group.</summary>
    Public Shared Function QueryFeaturesAccess(ByVal Feature As String, ByVal UserID As String) As Boolean
        Dim counts As DataRow = Database.Query("SELECT (SELECT COUNT(*) FROM [FeaturePermissions] WHERE Feature = @p1) AS Limits, (SELECT COUNT(*) FROM [FeaturePermissions] WHERE Feature = @p1 AND (UserID = @p0 OR SecurityGroupID IN " & Database.UserGroups & ")) AS Allowed", UserID, Feature).Rows(0)
        Return CInt(counts("Limits")) = 0 OrElse CInt(counts("Allowed")) > 0
    End Function

End Class
