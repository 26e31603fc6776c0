Partial Public Class Authenticate

    ''' <summary>
    ''' Counts a failed sign-in in the session; once the count passes FailedLoginThresholdCount
    ''' within FailedLoginThresholdTime minutes (or at once when the count is 0), the API's
    ''' Common.SendFailedLoginAttemptAlert mails the security administrators with the user-accounts role.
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
            ElseIf Now >= CDate(session("FirstLoginFailureTime")).AddMinutes(CInt(settings("FailedLoginThresholdTime"))) Then
                session("LoginFailureCount") = 1
                session("FirstLoginFailureTime") = Now
                blnSendAlert = False
            Else
                blnSendAlert = Now < CDate(session("FirstLoginFailureTime")).AddMinutes(CInt(settings("FailedLoginThresholdTime"))) AndAlso session("LoginFailureCount") > CInt(settings("FailedLoginThresholdCount"))
                If blnSendAlert Then session("LoginFailureCount") = 0
            End If
        End If
        If Not blnSendAlert Then Exit Sub

        Crypto.LoadApiSettings()
        PasswordstateAPI.Common.SendFailedLoginAttemptAlert(strUserID, LoginType, PasswordstateAPI.Common.GetIPAddress(), True, session("FirstName") & "", session("Surname") & "")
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
