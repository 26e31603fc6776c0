Partial Public Class Authenticate

    ''' <summary>
    ''' Counts a failed sign-in in the session; once the count passes FailedLoginThresholdCount
    ''' within FailedLoginThresholdTime minutes (or at once when the count is 0), the security
    ''' administrators with the user-accounts role get a "Failed Login Attempt" e-mail.
    ''' </summary>
    Public Shared Sub SendFailedLoginAttemptAlert(ByVal strUserID As String, ByVal LoginType As String)
        Dim settings As DataRow = SystemSetting.Settings()
        If Not CBool(settings("FailedLoginAttemptsAlert")) Then Exit Sub
        Dim session = HttpContext.Current.Session
        session("LoginFailureCount") = CInt(Val(session("LoginFailureCount"))) + 1
        Dim blnSendAlert As Boolean = True
        If CInt(settings("FailedLoginThresholdCount")) <> 0 Then
            If session("LoginFailureCount") = 1 Then
                session("FirstLoginFailureTime") = Now
                blnSendAlert = False
            Else
                blnSendAlert = Now < CDate(session("FirstLoginFailureTime")).AddMinutes(CInt(settings("FailedLoginThresholdTime"))) AndAlso session("LoginFailureCount") > CInt(settings("FailedLoginThresholdCount"))
                If blnSendAlert Then session("LoginFailureCount") = 0
            End If
        End If
        If Not blnSendAlert Then Exit Sub

        Dim strMessage As String = "<strong>UserID:</strong> " & strUserID & "<br /><strong>IP Address:</strong> " & HttpContext.Current.Request.UserHostAddress & "<br /><strong>Login Type:</strong> " & LoginType & "<br />"
        Dim admins As DataTable = Database.Query("SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress FROM [SecurityAdmins] INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityAdmins.UserID WHERE (SecurityAdmins.Role_UserAccounts = 1) " &
            "UNION SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress FROM [SecurityAdmins] INNER JOIN [SecurityGroupsMembership] ON SecurityAdmins.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID WHERE (SecurityAdmins.Role_UserAccounts = 1)")
        For Each admin As DataRow In admins.Rows
            Email.QueueEmail("Failed Login Attempt", admin("UserID").ToString(), admin("EmailAddress").ToString(), admin("FirstName").ToString(), strMessage)
        Next
    End Sub

    ''' <summary>
    ''' Loads a directory (Windows) user's account settings into the session; with AuditLogin the
    ''' sign-in is audited, and with RecordActiveUser the user joins the site's active users.
    ''' </summary>
    Public Shared Sub QueryADAuthenticationDetails(ByVal UserID As String, ByVal AuditLogin As Boolean, ByVal RecordActiveUser As Boolean)
        Dim context As HttpContext = HttpContext.Current
        context.Session("UserID") = UserID
        User.QueryUserSettings()
        If AuditLogin Then Audit.AddAuditing("Login Attempt Succeeded", "Successful 'Passthrough AD' login for UserID '" & UserID & "' from the IP Address '" & context.Request.UserHostAddress & "'.", 0, 0)
        If RecordActiveUser Then
            context.Application.Lock()
            Dim activeUsers = TryCast(context.Application("ActiveUsers"), List(Of String))
            If activeUsers IsNot Nothing AndAlso Not activeUsers.Contains(UserID) Then activeUsers.Add(UserID)
            context.Application.UnLock()
        End If
    End Sub

End Class
