''' <summary>The strength-policy queries of the site; the policy's properties are the API's class, linked in.</summary>
Partial Public Class PasswordStrengthPolicy

    ''' <summary>One policy by ID, or all when the ID is empty.</summary>
    Public Shared Function QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyIDs As String()) As DataTable
        Return Database.Query("SELECT * FROM [PasswordStrengthPolicies] WHERE (@p0 = 0 OR PasswordStrengthPolicyID = @p0) ORDER BY PolicyName", CInt(Val(PasswordStrengthPolicyIDs(0))))
    End Function

End Class
