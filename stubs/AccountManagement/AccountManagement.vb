' Stand-in for System.DirectoryServices.AccountManagement (Mono has none): the principal lookup the
' code uses to ask whether a domain account is locked out, done over LDAP with Mono's
' System.DirectoryServices (sAMAccountName or userPrincipalName search, lockoutTime > 0).
Imports System.DirectoryServices

Namespace Global.System.DirectoryServices.AccountManagement

    Public Enum ContextType
        Machine = 0
        Domain = 1
        ApplicationDirectory = 2
    End Enum

    Public Class PrincipalContext
        Friend ReadOnly Name, UserName, Password As String

        ''' <summary>
        ''' This stub ignores contextType and always binds over LDAP to name. The real class
        ''' searches the local machine's accounts when the type is Machine.
        ''' </summary>
        Public Sub New(contextType As ContextType, name As String, userName As String, password As String)
            Me.Name = name
            Me.UserName = userName
            Me.Password = password
        End Sub
    End Class

    Public Class UserPrincipal
        Private ReadOnly LockoutTime As Long

        Private Sub New(lockoutTime As Long)
            Me.LockoutTime = lockoutTime
        End Sub

        ''' <summary>
        ''' This stub matches only sAMAccountName and userPrincipalName, while the real method also
        ''' accepts identities such as a SID, GUID or distinguished name. When several accounts
        ''' match, FindOne returns the first one, whereas the real method throws
        ''' MultipleMatchesException.
        ''' </summary>
        Public Shared Function FindByIdentity(context As PrincipalContext, identityValue As String) As UserPrincipal
            Using root As New DirectoryEntry("LDAP://" & context.Name, context.UserName, context.Password, AuthenticationTypes.Secure)
                Using searcher As New DirectorySearcher(root, "(&(objectClass=user)(|(sAMAccountName=" & identityValue & ")(userPrincipalName=" & identityValue & ")))", New String() {"lockoutTime"})
                    Dim result As SearchResult = searcher.FindOne()
                    If result Is Nothing Then Return Nothing
                    Dim lockout As Long = 0
                    If result.Properties("lockoutTime").Count > 0 Then lockout = CLng(result.Properties("lockoutTime")(0))
                    Return New UserPrincipal(lockout)
                End Using
            End Using
        End Function

        Public Function IsAccountLockedOut() As Boolean
            Return LockoutTime > 0
        End Function
    End Class

End Namespace
