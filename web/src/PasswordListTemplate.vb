''' <summary>Password list templates.</summary>
Partial Public Class PasswordListTemplate

    ''' <summary>The template a list is linked to.</summary>
    Public Shared Function QueryLinkedTemplate(ByVal PasswordListID As Integer) As DataTable
        Return Database.Query("SELECT PasswordListTemplates.* FROM [PasswordListTemplates] INNER JOIN [LinkedPasswordLists] ON LinkedPasswordLists.PasswordListTemplateID = PasswordListTemplates.PasswordListTemplateID WHERE LinkedPasswordLists.PasswordListID = @p0", PasswordListID)
    End Function

    ''' <summary>The templates the user may use (all, or one by ID), through the templates' permissions.</summary>
    Public Shared Function QueryAllPasswordListTemplates(ByVal PasswordListTemplateIDs As String()) As DataTable
        Return Database.Query("SELECT * FROM [PasswordListTemplates] WHERE (@p1 = 0 OR PasswordListTemplateID = @p1) AND PasswordListTemplateID IN (SELECT PasswordListTemplateID FROM [PasswordListTemplatesACL] WHERE UserID = @p0 OR SecurityGroupID IN " & Database.UserGroups & ") ORDER BY PasswordList",
                              Database.ForUser(CInt(Val(PasswordListTemplateIDs(0)))))
    End Function

    ''' <summary>Gives a list the permissions of a template (those it does not have yet).</summary>
    Public Shared Sub CopyTemplatePermissions(ByVal PasswordListTemplateID As String, ByVal PasswordListID As String, ByVal PasswordList As String)
        Database.Execute("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, SecurityGroupID, Permissions, MobileAccess) SELECT @p1, UserID, SecurityGroupID, Permissions, MobileAccess FROM [PasswordListTemplatesACL] AS T " &
            "WHERE T.PasswordListTemplateID = @p0 AND NOT EXISTS (SELECT 1 FROM [PasswordListsACL] AS B WHERE B.PasswordListID = @p1 AND ISNULL(B.UserID, '') = ISNULL(T.UserID, '') AND ISNULL(B.SecurityGroupID, 0) = ISNULL(T.SecurityGroupID, 0))", CInt(PasswordListTemplateID), CInt(PasswordListID))
        Audit.AddAuditing("Permissions Copied", "The permissions of a password list template were copied to the password list '" & PasswordList & "'.", CInt(PasswordListID), 0)
    End Sub

End Class
