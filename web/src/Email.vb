Partial Public Class Email

    ''' <summary>Queues a template e-mail to a user, with no password or list details.</summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal AdditionalBodyText As String)
        QueueEmail(Category, UserID, ToAddress, ToFirstName, "", "", "", "", "", AdditionalBodyText, "", "")
    End Sub

    ''' <summary>
    ''' Queues an e-mail of a template category for the service to send, unless the template is
    ''' disabled, no mail server is set, the address is empty or the user is disabled.
    ''' </summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal PasswordList As String, ByVal PasswordTitle As String, ByVal PermissionType As String,
                                 ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As String, ByVal AdditionalBodyText As String, ByVal PasswordListID As String, ByVal PasswordID As String)
        If ToAddress = "" OrElse SystemSetting.Settings()("MailServer").ToString() = "" Then Exit Sub
        If Database.Query("SELECT Category FROM [EmailTemplates] WHERE Category = @p0 AND Enabled = 1", Category).Rows.Count = 0 Then Exit Sub
        If Database.Query("SELECT UserID FROM [UserAccounts] WHERE UserID = @p0 AND Enabled = 1", UserID).Rows.Count = 0 Then Exit Sub
        Dim session = HttpContext.Current.Session
        Database.Execute("INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, PasswordListID, PasswordID, FromFirstName, FromSurname, EmailDate, ToUserID) " &
                         "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14)",
                         Category, ToAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, If(PasswordListID = "", Nothing, PasswordListID), If(PasswordID = "", Nothing, PasswordID),
                         CStr(session("FirstName")), CStr(session("Surname")), Now, UserID)
    End Sub

    ''' <summary>
    ''' Mails everyone with access to the password list or the password (directly or through a
    ''' security group) who has not blocked the category; the mobile site's NotifySubscribers, ported.
    ''' </summary>
    Public Shared Sub NotifySubscribers(ByVal Category As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal Title As String, ByVal AdditionalBodyText As String)
        If Database.Query("SELECT Enabled From [EmailTemplates] WHERE Category = @p0 AND Enabled = 1", Category).Rows.Count = 0 Then Exit Sub
        Dim listUsers As DataTable = Database.Query("SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [SecurityGroupsMembership] RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID " &
            "RIGHT OUTER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID WHERE (PasswordListsACL.SecurityGroupID Is Not NULL) AND (PasswordListsACL.PasswordListID = @p0) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G') " &
            "UNION SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [PasswordLists] INNER JOIN [PasswordListsACL] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID INNER JOIN " &
            "[UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID WHERE (PasswordLists.PasswordListID = @p0) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G')", PasswordListID)
        Dim passwordUsers As DataTable = Database.Query("SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [SecurityGroupsMembership] RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID " &
            "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID WHERE (PasswordsACL.SecurityGroupID Is Not NULL) AND (PasswordsACL.PasswordID = @p0) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') " &
            "UNION SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress FROM [UserAccounts] INNER JOIN [PasswordsACL] ON UserAccounts.UserID = PasswordsACL.UserID " &
            "WHERE (PasswordsACL.UserID Is Not NULL) AND (PasswordsACL.PasswordID = @p0) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '')", PasswordID)
        If HttpContext.Current.Session(Category) <> True Then Exit Sub
        For Each user As DataRow In listUsers.Rows.Cast(Of DataRow)().Concat(passwordUsers.Rows.Cast(Of DataRow)())
            QueueEmail(Category, user("UserID").ToString(), user("EmailAddress").ToString(), user("FirstName").ToString(), PasswordList, Title, "", "", "", If(Category = "Password Deleted", "", AdditionalBodyText), PasswordListID.ToString(), If(Category = "Password Deleted", "", PasswordID.ToString()))
        Next
    End Sub

End Class
