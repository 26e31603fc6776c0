''' <summary>Passwords, as the signed-in user sees them (access through the list's or the password's permissions).</summary>
Partial Public Class Password

    ''' <summary>
    ''' The passwords (not in the recycle bin) the user can reach that match a condition, with their
    ''' list, account type, strength policy, the user's highest list permission, and the user's
    ''' favourite, password-permission and first document IDs; the password in plain text. @p0 is the user.
    ''' </summary>
    Friend Shared Function QueryAccessible(ByVal condition As String, ParamArray values() As Object) As DataTable
        Dim access As String = "(UserID = @p0 OR SecurityGroupID IN " & Database.UserGroups & ")"
        Return Crypto.Decrypted(Database.Query("SELECT Passwords.*, PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.PrivatePasswordList, PasswordLists.ProvideAccessReason, PasswordLists.PropagatePermissions, PasswordLists.HidePasswords, " &
            "PasswordLists.ImageFileName AS PL_ImageFileName, AccountTypes.AccountType, AccountTypes.ImageFileName, PasswordStrengthPolicies.CalculationWeightings, PasswordStrengthPolicies.PreferredPasswordLength, PasswordStrengthPolicies.MinimumLowerCaseCharacters, " &
            "PasswordStrengthPolicies.MinimumNumericCharacters, PasswordStrengthPolicies.MinimumSymbolCharacters, PasswordStrengthPolicies.MinimumUpperCaseCharacters, PasswordStrengthPolicies.RequiresUpperAndLowerCase, " &
            "(SELECT TOP 1 Permissions FROM [PasswordListsACL] WHERE PasswordListsACL.PasswordListID = Passwords.PasswordListID AND " & access & " ORDER BY CHARINDEX(Permissions, 'AMV')) AS Permissions, " &
            "(SELECT TOP 1 PasswordACLID FROM [PasswordsACL] WHERE PasswordsACL.PasswordID = Passwords.PasswordID AND " & access & ") AS PasswordACLID, " &
            "(SELECT TOP 1 FavoritePasswordID FROM [FavoritePasswords] WHERE FavoritePasswords.PasswordID = Passwords.PasswordID AND FavoritePasswords.UserID = @p0) AS FavoritePasswordID, " &
            "(SELECT TOP 1 DocumentID FROM [PasswordDocuments] WHERE PasswordDocuments.PasswordID = Passwords.PasswordID) AS DocumentID " &
            "FROM [Passwords] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID " &
            "LEFT OUTER JOIN [PasswordStrengthPolicies] ON PasswordStrengthPolicies.PasswordStrengthPolicyID = PasswordLists.PasswordStrengthPolicyID " &
            "WHERE Passwords.Deleted = 0 AND (Passwords.PasswordListID IN (SELECT PasswordListID FROM [PasswordListsACL] WHERE " & access & ") OR Passwords.PasswordID IN (SELECT PasswordID FROM [PasswordsACL] WHERE " & access & ")) AND " & condition &
            " ORDER BY Passwords.Title", Database.ForUser(values)), "Password")
    End Function

    ''' <summary>The condition "in these lists" for a comma-separated list of IDs, bound from @pN on.</summary>
    Private Shared Function InLists(ByVal PasswordListIDs As String, ByVal first As Integer, ByRef ids As Object()) As String
        ids = PasswordListIDs.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(id) CObj(CInt(id))).ToArray()
        Return "Passwords.PasswordListID IN (" & Database.Markers(first, ids.Length) & ")"
    End Function

    Public Shared Function getPasswordStrength(ByVal strPassword As String, ByVal strWeightings As String, ByVal intPreferredPasswordLength As Integer, ByVal intMinLowerCaseChars As Integer, ByVal intMinimumNumericCharacters As Integer, ByVal intMinimumSymbolCharacters As Integer, ByVal intMinUpperCaseChars As Integer, ByVal boolRequiresUpperAndLowerCaseCharacters As Boolean) As Integer
        Return Common.GetPasswordStrength(strPassword, strWeightings, intPreferredPasswordLength, intMinLowerCaseChars, intMinimumNumericCharacters, intMinimumSymbolCharacters, intMinUpperCaseChars, boolRequiresUpperAndLowerCaseCharacters)
    End Function

    ''' <summary>One password: {PasswordListID, PasswordID}.</summary>
    Public Shared Function QueryPassword(ByVal Parameters As String()) As DataTable
        Return QueryAccessible("Passwords.PasswordListID = @p1 AND Passwords.PasswordID = @p2", CInt(Val(Parameters(0))), CInt(Val(Parameters(1))))
    End Function

    Public Shared Function QueryPasswordValue(ByVal PasswordID As String) As String
        Dim dt As DataTable = QueryAccessible("Passwords.PasswordID = @p1", CInt(Val(PasswordID)))
        Return If(dt.Rows.Count = 0, "", dt.Rows(0)("Password").ToString())
    End Function

    ''' <summary>Rows when the user can reach any of the passwords.</summary>
    Public Shared Function QueryPasswordsACLForUser(ByVal PasswordIDs As String()) As DataTable
        Return QueryAccessible("Passwords.PasswordID IN (" & Database.Markers(1, PasswordIDs.Length) & ")", PasswordIDs.Select(Function(id) CObj(CInt(Val(id)))).ToArray())
    End Function

    ''' <summary>Passwords usable as remote-session credentials, labelled by tree path, title, user name and description.</summary>
    Public Shared Function QueryPasswordsforRemoteSessionCredentials(ByVal UserID As String, ByVal SearchText As String) As DataTable
        Dim dt As DataTable = QueryAccessible("(@p1 = '' OR Passwords.Title LIKE @p2 OR Passwords.UserName LIKE @p2)", SearchText, "%" & SearchText & "%")
        dt.Columns.Add("TreePathTitleUserNameDescription", GetType(String), "TreePath + ' \ ' + Title + ' (' + UserName + ') ' + Description")
        Return dt
    End Function

    Public Shared Function SearchAllPasswords(ByVal SearchText As String, ByVal PasswordListIDs As String) As DataTable
        Dim ids As Object() = Nothing
        Return QueryAccessible(InLists(PasswordListIDs, 2, ids) & " AND (Passwords.Title LIKE @p1 OR Passwords.UserName LIKE @p1 OR Passwords.Description LIKE @p1 OR Passwords.Notes LIKE @p1 OR Passwords.URL LIKE @p1)", New Object() {"%" & SearchText & "%"}.Concat(ids).ToArray())
    End Function

    Public Shared Function QueryAllFavoritePasswords(ByVal PasswordListIDs As String) As DataTable
        Dim ids As Object() = Nothing
        Return QueryAccessible(InLists(PasswordListIDs, 1, ids) & " AND Passwords.PasswordID IN (SELECT PasswordID FROM [FavoritePasswords] WHERE UserID = @p0)", ids)
    End Function

    ''' <summary>The passwords the user worked with in the last 30 days; within one list unless on the home view (list 0).</summary>
    Public Shared Function QueryRecentPasswords(ByVal PasswordListIDs As String, ByVal PasswordListID As String) As DataTable
        Dim ids As Object() = Nothing
        Return QueryAccessible(InLists(PasswordListIDs, 2, ids) & " AND (@p1 = 0 OR Passwords.PasswordListID = @p1) AND Passwords.PasswordID IN (SELECT PasswordID FROM [Auditing] WHERE UserID = @p0 AND AuditDate > DATEADD(day, -30, GETDATE()))", New Object() {CInt(Val(PasswordListID))}.Concat(ids).ToArray())
    End Function

    ''' <summary>Checks a password (and its linked copies) back in; one to be changed on check-in expires at once, so the reset runs.</summary>
    Public Shared Sub CheckInPassword(ByVal PasswordID As String, ByVal PasswordListID As String, ByVal LinkID As String, ByVal ChangeOnCheckin As String)
        Database.Execute("UPDATE [Passwords] SET CheckOutUserID = NULL, CheckOutUserName = NULL, CheckInAt = NULL WHERE PasswordID = @p0 OR (LinkID = @p1 AND LinkID <> 0)", CInt(PasswordID), CInt(Val(LinkID)))
        Audit.AddAuditing("Password Checked In", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " checked the password back in.", CInt(PasswordListID), CInt(PasswordID))
        If ChangeOnCheckin = "True" Then ExpirePasswordNow(PasswordID, PasswordListID, LinkID)
    End Sub

    Public Shared Sub MovePasswordRecycleBin(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As String, ByVal UserName As String, ByVal Description As String)
        Database.Execute("UPDATE [Passwords] SET Deleted = 1 WHERE PasswordID = @p0", PasswordID)
        Audit.AddAuditing("Password Deleted", "The password '" & Title & "' (" & UserName & ", " & Description & ") in the list '" & PasswordList & "' was moved to the Recycle Bin.", CInt(PasswordListID), CInt(PasswordID))
        Email.NotifySubscribers("Password Deleted", CInt(PasswordListID), PasswordList, CInt(PasswordID), Title, "")
    End Sub

    ''' <summary>A list's recycle bin: its deleted passwords with their account type, the password in plain text.</summary>
    Public Shared Function QueryRecycleBin(ByVal PasswordListID As String) As DataTable
        Return Crypto.Decrypted(Database.Query("SELECT Passwords.*, AccountTypes.AccountType, AccountTypes.ImageFileName FROM [Passwords] LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID " &
            "WHERE Passwords.Deleted = 1 AND Passwords.PasswordListID = @p0 ORDER BY Passwords.Title", CInt(Val(PasswordListID))), "Password")
    End Function

    ''' <summary>Takes a password out of the recycle bin (Restore), or deletes it for good with the rows that refer to it, as the API's DeletePassword does.</summary>
    Public Shared Sub RestoreOrDeletePassword(ByVal Restore As Boolean, ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal UserName As String, ByVal Description As String)
        If Restore Then
            Database.Execute("UPDATE [Passwords] SET Deleted = 0 WHERE PasswordID = @p0", PasswordID)
        Else
            For Each table As String In {"AccessRequests", "FavoritePasswords", "HandshakeRequests", "PasswordDocuments", "PasswordHistory", "PasswordsACL", "QueuedEmail", "ResetTasks", "ResetTasksQueue", "Passwords"}
                Database.Execute("DELETE FROM [" & table & "] WHERE PasswordID = @p0", PasswordID)
            Next
            Database.Execute("UPDATE [PrivilegedAccounts] SET PasswordID = 0 WHERE PasswordID = @p0", PasswordID)
        End If
        Audit.AddAuditing(If(Restore, "Password Restored", "Password Deleted"), "The password '" & Title & "' (" & UserName & ", " & Description & ") in the list '" & PasswordList & "' was " & If(Restore, "restored from", "deleted from") & " the Recycle Bin.", PasswordListID, PasswordID)
    End Sub

    ''' <summary>Adds the password to the user's favourites, or removes the favourite it already is.</summary>
    Public Shared Sub ToggleFavoriteStatus(ByVal PasswordID As String, ByVal FavoritePasswordID As String)
        If FavoritePasswordID = "" Then
            Database.Execute("INSERT INTO [FavoritePasswords] (PasswordID, UserID) VALUES (@p1, @p0)", Database.ForUser(PasswordID))
        Else
            Database.Execute("DELETE FROM [FavoritePasswords] WHERE FavoritePasswordID = @p1 AND UserID = @p0", Database.ForUser(FavoritePasswordID))
        End If
    End Sub

    Public Shared Sub UnlinkPassword(ByVal PasswordID As String, ByVal LinkID As String)
        Database.Execute("UPDATE [Passwords] SET LinkID = 0 WHERE PasswordID = @p0", PasswordID)
        Audit.AddAuditing("Password Unlinked", "The password was unlinked from its linked copies (link " & LinkID & ").", 0, CInt(PasswordID))
    End Sub

    ''' <summary>Sets the expiry date to now, for the password and any copies linked to it.</summary>
    Public Shared Sub ExpirePasswordNow(ByVal PasswordID As String, ByVal PasswordListID As String, ByVal LinkID As String)
        Database.Execute("UPDATE [Passwords] SET ExpiryDate = GETDATE() WHERE PasswordID = @p0 OR (LinkID = @p1 AND LinkID <> 0)", CInt(PasswordID), CInt(Val(LinkID)))
        Audit.AddAuditing("Password Expired", "The password was set to expire now.", CInt(PasswordListID), CInt(PasswordID))
    End Sub

    ''' <summary>
    ''' Removes the user's one-time access to a password once it has been used, tells the user, and
    ''' recommends a reset to the list's administrators (the mobile site's CheckIfOneTimeAccess, ported).
    ''' </summary>
    Public Shared Function CheckIfOneTimeAccess(ByVal PasswordID As String, ByVal Title As String, ByVal PasswordListID As String, ByVal PasswordList As String) As Boolean
        Dim grants As DataTable = Database.Query("SELECT PasswordsACL.PasswordACLID, PasswordsACL.UserID, PasswordsACL.SecurityGroupID FROM [PasswordsACL] WHERE PasswordsACL.PasswordID = @p1 AND PasswordsACL.OneTimeAccess = 1 AND (PasswordsACL.UserID = @p0 OR PasswordsACL.SecurityGroupID IN " & Database.UserGroups & ")", Database.ForUser(PasswordID))
        For Each grant As DataRow In grants.Rows
            Database.Execute("DELETE FROM [PasswordsACL] WHERE PasswordACLID = @p0", grant("PasswordACLID"))
            Audit.AddAuditing("Access Removed", "One-time access to the password '" & Title & "' in the list '" & PasswordList & "' was removed after use.", CInt(PasswordListID), CInt(PasswordID))
            For Each user As DataRow In Database.Query("SELECT UserID, FirstName, EmailAddress FROM [UserAccounts] WHERE UserID = @p0 OR UserID IN (SELECT UserID FROM [SecurityGroupsMembership] WHERE SecurityGroupID = @p1)", grant("UserID"), grant("SecurityGroupID")).Rows
                Email.QueueEmail("Access to Password Removed", user("UserID").ToString(), user("EmailAddress").ToString(), user("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "")
            Next
            For Each admin As DataRow In Database.Query("SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress FROM [PasswordListsACL] INNER JOIN [UserAccounts] ON UserAccounts.UserID = PasswordListsACL.UserID OR UserAccounts.UserID IN (SELECT UserID FROM [SecurityGroupsMembership] WHERE SecurityGroupID = PasswordListsACL.SecurityGroupID) WHERE PasswordListsACL.Permissions = 'A' AND PasswordListsACL.PasswordListID = @p0", PasswordListID).Rows
                Email.QueueEmail("Password Reset Recommended - Password", admin("UserID").ToString(), admin("EmailAddress").ToString(), admin("FirstName").ToString(), PasswordList, Title, "", "", "", "", PasswordListID, PasswordID)
            Next
        Next
        Return grants.Rows.Count > 0
    End Function

    ''' <summary>Turns the list's automatic password rotation on (with its time and expiry days) or off for every password in it.</summary>
    Public Shared Sub ApplyAutomaticPasswordRotationSettings(ByVal PasswordListID As String, ByVal Action As String, ByVal EnablePasswordResetSchedule As String, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As String)
        If Action = "Enable" Then
            Database.Execute("UPDATE [Passwords] SET EnablePasswordResetSchedule = @p1, PasswordResetSchedule = @p2, AddDaysToExpiryDate = @p3 WHERE PasswordListID = @p0", PasswordListID, EnablePasswordResetSchedule = "True", PasswordResetSchedule, CInt(Val(AddDaysToExpiryDate)))
        Else
            Database.Execute("UPDATE [Passwords] SET EnablePasswordResetSchedule = 0 WHERE PasswordListID = @p0", PasswordListID)
        End If
    End Sub

    ''' <summary>Stores a password's edited fields, the password encrypted with its ID in front (the mobile site's Common.UpdatePassword, without its notices),
    ''' and the ten generic fields given (Nothing leaves one as it is), a password-type or encrypted one hex-encrypted with the ID in front, as the API's update writes them.</summary>
    Public Shared Sub UpdatePassword(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal URL As String, ByVal Password As String, ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal ExpiryDate As Object, ByVal GenericFields As Object())
        Dim SQL As String = "UPDATE [Passwords] SET Title = @p2, UserName = @p3, Description = @p4, URL = @p5, Password = @p6, AccountTypeID = @p7, Notes = @p8, ExpiryDate = @p9"
        Dim Values As New List(Of Object) From {PasswordID, PasswordListID, Title, UserName, Description, URL, Crypto.AES_Encrypt(PasswordID & "¿" & Password), AccountTypeID, Notes, ExpiryDate}
        Dim Settings As String()() = QueryGenericFieldSettings(PasswordListID)
        For n As Integer = 1 To 10
            Dim Value As Object = GenericFields(n - 1)
            If IsNothing(Value) Then Continue For
            If Settings(n - 1)(3) = "3" Or Settings(n - 1)(7) = "True" Then Value = PasswordstateAPI.Passwordstate.Crypto.ToHexString(Crypto.AES_Encrypt(PasswordID & "¿" & Value))
            SQL &= ", GenericField" & n & " = @p" & Values.Count
            Values.Add(Value)
        Next
        Database.Execute(SQL & " WHERE PasswordID = @p0 AND PasswordListID = @p1", Values.ToArray())
    End Sub

    ''' <summary>The list's ten GenericFieldN_Settings, each split on ";": visible;required;label;field type;strength policy;generator;list values;encrypted
    ''' (all empty for a list without column settings, as the mobile site's UpdatePassword takes them).</summary>
    Public Shared Function QueryGenericFieldSettings(ByVal PasswordListID As Integer) As String()()
        Dim dt As DataTable = Database.Query("SELECT * FROM [PasswordListColumnSettings] WHERE PasswordListID = @p0", PasswordListID)
        Return Enumerable.Range(1, 10).Select(Function(n) If(dt.Rows.Count = 0, ";;;;;;;", dt.Rows(0)("GenericField" & n & "_Settings").ToString()).Split(";"c)).ToArray()
    End Function

    ''' <summary>A stored generic field's value as the API reads it: decrypted when its settings mark it encrypted, Nothing when empty.</summary>
    Public Shared Function ExtractGenericFieldValue(ByVal PasswordID As String, ByVal GenericFieldValue As Object, ByVal GenericFieldName As String, ByVal EncryptedField As String) As String
        Return PasswordstateAPI.Common.ExtractGenericFieldValue(PasswordID, GenericFieldValue, GenericFieldName, EncryptedField)
    End Function

    Public Shared Sub UpdatePasswordSecuritySettings(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal RequiresCheckOut As Boolean, ByVal ChangeOnCheckin As Boolean, ByVal CheckInTime As String, ByVal AllowExport As Boolean)
        Database.Execute("UPDATE [Passwords] SET RequiresCheckOut = @p1, ChangeOnCheckin = @p2, CheckInTime = @p3, AllowExport = @p4 WHERE PasswordID = @p0 AND PasswordListID = @p5", PasswordID, RequiresCheckOut, ChangeOnCheckin, CheckInTime, AllowExport, PasswordListID)
    End Sub

    ''' <summary>The form fields the browser extension fills for this password.</summary>
    Public Shared Sub UpdateBrowserExtensionFormFields(ByVal PasswordID As Integer, ByVal WebOTP_ID As String, ByVal WebUser_ID As String, ByVal WebPassword_ID As String)
        Database.Execute("UPDATE [Passwords] SET WebOTP_ID = @p1, WebUser_ID = @p2, WebPassword_ID = @p3 WHERE PasswordID = @p0", PasswordID, WebOTP_ID, WebUser_ID, WebPassword_ID)
    End Sub

    Public Shared Sub UpdateResetAndHeartbeatOptions(ByVal PasswordID As Integer, ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As Integer, ByVal PasswordResetEnabled As Boolean, ByVal ScriptID As String,
                                                     ByVal PrivilegedAccountID As String, ByVal HeartbeatSchedule As String, ByVal HeartbeatEnabled As Boolean, ByVal ValidationScriptID As String, ByVal HostID As String, ByVal ADDomainID As String)
        Database.Execute("UPDATE [Passwords] SET EnablePasswordResetSchedule = @p1, PasswordResetSchedule = @p2, AddDaysToExpiryDate = @p3, PasswordResetEnabled = @p4, ScriptID = @p5, PrivilegedAccountID = @p6, HeartbeatSchedule = @p7, HeartbeatEnabled = @p8, ValidationScriptID = @p9, HostID = @p10, ADDomainID = @p11 WHERE PasswordID = @p0",
                         PasswordID, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, PasswordResetEnabled, CInt(Val(ScriptID)), CInt(Val(PrivilegedAccountID)), HeartbeatSchedule, HeartbeatEnabled, CInt(Val(ValidationScriptID)), CInt(Val(HostID)), CInt(Val(ADDomainID)))
    End Sub

End Class
