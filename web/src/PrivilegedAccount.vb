''' <summary>Privileged accounts, used to reset passwords on hosts and in directories.</summary>
Partial Public Class PrivilegedAccount

    ''' <summary>All accounts, one by description, or one by ID, the secrets in plain text (the API's Common.QueryPrivilegedAccount); record 0 ("not required") left out on request.</summary>
    Public Shared Function QueryPrivilegedAccount(ByVal PrivilegedAccountID As String, ByVal Description As String, ByVal ExcludeNotRequiredRecord As Boolean) As DataTable
        Crypto.LoadApiSettings()
        Return PasswordstateAPI.Common.QueryPrivilegedAccount(PrivilegedAccountID, Description, ExcludeNotRequiredRecord)
    End Function

End Class
