''' <summary>The Active Directory domains the site knows (ADDomains), the API's Common queries.</summary>
Partial Public Class ActiveDirectory

    Public Shared Function QueryADDomainByNetBIOSName(ByVal ADDomainNetBIOS As String) As DataTable
        Return PasswordstateAPI.Common.QueryADDomainByNetBIOSName(ADDomainNetBIOS)
    End Function

    Public Shared Function QueryADDomainByFQDN(ByVal FQDN As String) As DataTable
        Return PasswordstateAPI.Common.QueryADDomainByFQDN(FQDN)
    End Function

    ''' <summary>A domain's FQDN with the privileged account that reads it (user name and password in plain text).</summary>
    Public Shared Function QueryDomainFQDNAndPrivilegedAccountDetails(ByVal ADDomainNetBIOS As String) As DataTable
        Return Crypto.Decrypted(Database.Query("SELECT ADDomains.FQDN, ADDomains.ADDomainLDAP, PrivilegedAccounts.UserName, PrivilegedAccounts.Password FROM [ADDomains] INNER JOIN [PrivilegedAccounts] ON PrivilegedAccounts.PrivilegedAccountID = ADDomains.PAReadID WHERE ADDomains.ADDomainNetBIOS = @p0", ADDomainNetBIOS), "Password")
    End Function

End Class
