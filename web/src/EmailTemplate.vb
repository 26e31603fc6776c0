''' <summary>E-mail notification groups and the notifications in them, which can be turned off per group.</summary>
Partial Public Class EmailTemplate

    Public Shared Function QueryEmailNotificationGroups(ByVal EmailNotificationGroupIDs As String()) As DataTable
        ' Only the first ID is read. Val turns an empty or non-numeric entry into 0, and @p0 = 0
        ' then returns every group.
        Return Database.Query("SELECT * FROM [EmailNotificationGroups] WHERE (@p0 = 0 OR EmailNotificationGroupID = @p0) ORDER BY NotificationGroup", CInt(Val(EmailNotificationGroupIDs(0))))
    End Function

    ''' <summary>Every notification (e-mail template), with whether the group receives it.</summary>
    Public Shared Function QueryGroupNotifications(ByVal EmailNotificationGroupID As String) As DataTable
        ' GroupEnabled is 1 unless a block row pairs this group with the template's
        ' NotificationID.
        Return Database.Query("SELECT EmailTemplates.*, CASE WHEN EXISTS (SELECT 1 FROM [BlockedEmailNotificationGroups] WHERE BlockedEmailNotificationGroups.EmailNotificationGroupID = @p0 AND BlockedEmailNotificationGroups.NotificationID = EmailTemplates.NotificationID) THEN 0 ELSE 1 END AS GroupEnabled FROM [EmailTemplates] ORDER BY EmailTemplates.Category", CInt(EmailNotificationGroupID))
    End Function

    Public Shared Sub ToggleGroupNotificationStatus(ByVal NotificationID As String, ByVal EmailNotificationGroupID As String)
        ' The delete count decides the toggle. An existing block row is removed, which turns the
        ' notification on. If nothing was deleted, a row is inserted, which turns it off. The
        ' insert copies Category from the template and adds nothing for an unknown NotificationID.
        If Database.Execute("DELETE FROM [BlockedEmailNotificationGroups] WHERE EmailNotificationGroupID = @p0 AND NotificationID = @p1", CInt(EmailNotificationGroupID), CInt(NotificationID)) = 0 Then
            Database.Execute("INSERT INTO [BlockedEmailNotificationGroups] (EmailNotificationGroupID, NotificationID, Category) SELECT @p0, NotificationID, Category FROM [EmailTemplates] WHERE NotificationID = @p1", CInt(EmailNotificationGroupID), CInt(NotificationID))
        End If
    End Sub

    Public Shared Sub EnabledAllGroupNotifications(ByVal EmailNotificationGroupID As String)
        ' Clearing every block row enables all notifications, since a group receives any
        ' notification that has no such row.
        Database.Execute("DELETE FROM [BlockedEmailNotificationGroups] WHERE EmailNotificationGroupID = @p0", CInt(EmailNotificationGroupID))
    End Sub

    Public Shared Sub DisableAllGroupNotifications(ByVal EmailNotificationGroupID As String)
        ' Clearing first keeps the insert from duplicating rows for notifications that were
        ' already blocked.
        EnabledAllGroupNotifications(EmailNotificationGroupID)
        Database.Execute("INSERT INTO [BlockedEmailNotificationGroups] (EmailNotificationGroupID, NotificationID, Category) SELECT @p0, NotificationID, Category FROM [EmailTemplates]", CInt(EmailNotificationGroupID))
    End Sub

End Class
