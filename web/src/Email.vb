Partial Public Class Email

    ''' <summary>
    ''' Queues an e-mail of a template category for the service to send, unless the template is
    ''' disabled, no mail server is set, the address is empty or the user is disabled.
    ''' </summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal AdditionalBodyText As String)
        If ToAddress = "" OrElse SystemSetting.Settings()("MailServer").ToString() = "" Then Exit Sub
        If Database.Query("SELECT Category FROM [EmailTemplates] WHERE Category = @p0 AND Enabled = 1", Category).Rows.Count = 0 Then Exit Sub
        If Database.Query("SELECT UserID FROM [UserAccounts] WHERE UserID = @p0 AND Enabled = 1", UserID).Rows.Count = 0 Then Exit Sub
        Dim session = HttpContext.Current.Session
        Database.Execute("INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, AdditionalBodyText, FromFirstName, FromSurname, EmailDate, ToUserID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                         Category, ToAddress, ToFirstName, AdditionalBodyText, CStr(session("FirstName")), CStr(session("Surname")), Now, UserID)
    End Sub

End Class
