''' <summary>Privileged accounts, used to reset passwords on hosts and in directories.</summary>
Partial Public Class PrivilegedAccount

    ''' <summary>All accounts, one by description, or one by ID (the API's Common.QueryPrivilegedAccount); the secrets in plain text, record 0 ("not required") left out on request.</summary>
    Public Shared Function QueryPrivilegedAccount(ByVal PrivilegedAccountID As String, ByVal Description As String, ByVal ExcludeNotRequiredRecord As Boolean) As DataTable
        Dim accounts As DataTable
        If Description = "" And PrivilegedAccountID = "" Then
            accounts = Database.Query("SELECT PrivilegedAccounts.* FROM [PrivilegedAccounts] ORDER BY PrivilegedAccounts.Description")
        ElseIf PrivilegedAccountID = "" Then
            accounts = Database.Query("SELECT * FROM [PrivilegedAccounts] WHERE (Description = @p0)", Description)
        Else
            accounts = Database.Query("SELECT * FROM [PrivilegedAccounts] WHERE PrivilegedAccountID = @p0", CInt(Val(PrivilegedAccountID)))
        End If
        If ExcludeNotRequiredRecord Then
            For Each row As DataRow In accounts.Select("PrivilegedAccountID = 0")
                accounts.Rows.Remove(row)
            Next
        End If
        Return Crypto.Decrypted(accounts, "Password", "PassPhrase", "PrivateKey")
    End Function

End Class
