''' <summary>The Active Directory domains the site knows (ADDomains), as the API's Common queries them.</summary>
Partial Public Class ActiveDirectory

    Private Const Domains As String = "SELECT ADDomains.*, PA1.UserName AS PAReadUserID FROM [ADDomains] INNER JOIN [PrivilegedAccounts] PA1 ON PA1.PrivilegedAccountID = ADDomains.PAReadID "

    Public Shared Function QueryADDomainByNetBIOSName(ByVal ADDomainNetBIOS As String) As DataTable
        Return Database.Query(Domains & "WHERE (ADDomains.ADDomainNetBIOS = @p0)", ADDomainNetBIOS)
    End Function

    Public Shared Function QueryADDomainByFQDN(ByVal FQDN As String) As DataTable
        Return Database.Query(Domains & "WHERE (ADDomains.FQDN = @p0)", FQDN)
    End Function

    ''' <summary>A domain's FQDN with the privileged account that reads it (user name and password in plain text).</summary>
    Public Shared Function QueryDomainFQDNAndPrivilegedAccountDetails(ByVal ADDomainNetBIOS As String) As DataTable
        Return Crypto.Decrypted(Database.Query("SELECT ADDomains.FQDN, ADDomains.ADDomainLDAP, PrivilegedAccounts.UserName, PrivilegedAccounts.Password FROM [ADDomains] INNER JOIN [PrivilegedAccounts] ON PrivilegedAccounts.PrivilegedAccountID = ADDomains.PAReadID WHERE ADDomains.ADDomainNetBIOS = @p0", ADDomainNetBIOS), "Password")
    End Function

End Class
