''' <summary>Password lists and folders, and the signed-in user's access to them.</summary>
Partial Public Class PasswordList

    ''' <summary>The user's highest permission on each list, as A, M or V (@p0 is the user).</summary>
    Private Const Permission As String = "(SELECT TOP 1 Permissions FROM [PasswordListsACL] WHERE PasswordListsACL.PasswordListID = PasswordLists.PasswordListID AND (PasswordListsACL.UserID = @p0 OR PasswordListsACL.SecurityGroupID IN " & Database.UserGroups & ") ORDER BY CHARINDEX(Permissions, 'AMV'))"

    ''' <summary>The lists the user can reach: one list, or every list when the ID is empty.</summary>
    Public Shared Function QueryPasswordListAccess(ByVal PasswordListIDs As String()) As DataTable
        ' The inner select adds each list's Permissions from the Permission subquery, and the
        ' outer select keeps only lists where it is not NULL, meaning some ACL row names the user
        ' or one of their groups. The wrapper is needed because SQL cannot filter on an alias in
        ' the same SELECT. CHARINDEX ranks A 1, M 2 and V 3, so V given directly plus M through a
        ' group gives M. ForUser puts the user at @p0, so the list ID is @p1, and an empty ID
        ' returns every reachable list.
        Return Database.Query("SELECT * FROM (SELECT PasswordLists.*, " & Permission & " AS Permissions FROM [PasswordLists] WHERE (@p1 = 0 OR PasswordLists.PasswordListID = @p1)) AS Lists WHERE Permissions IS NOT NULL ORDER BY TreePath, PasswordList", Database.ForUser(CInt(Val(PasswordListIDs(0)))))
    End Function

    ''' <summary>For a security administrator with the password-lists role, every list (or one) with administrator rights.</summary>
    Public Shared Function QueryPasswordListAccess_Admin(ByVal PasswordListIDs As String()) As DataTable
        ' Without ForUser, the list ID is @p0 and the role flag is @p1. When the session's
        ' Role_PasswordLists is not True, the flag binds false and no rows return.
        Return Database.Query("SELECT PasswordLists.*, 'A' AS Permissions FROM [PasswordLists] WHERE @p1 = 1 AND (@p0 = 0 OR PasswordListID = @p0) ORDER BY TreePath, PasswordList", CInt(Val(PasswordListIDs(0))), HttpContext.Current.Session("Role_PasswordLists") = True)
    End Function

    ''' <summary>The list with this ID (none when the ID is empty), with its encrypted settings in plain text.</summary>
    Public Shared Function QueryPasswordLists(ByVal PasswordListIDs As String()) As DataTable
        ' Val turns an empty or non-numeric ID into 0 for @p0. The four named columns are written
        ' encrypted by UpdatePasswordList and come back in plain text.
        Return Crypto.Decrypted(Database.Query("SELECT * FROM [PasswordLists] WHERE PasswordListID = @p0", CInt(Val(PasswordListIDs(0)))), "APIKey", "APIAllowedIPRanges", "AuthenticationPassword", "AuthorisedAPICalls")
    End Function

    ''' <summary>All shared (or all private) password lists, for administrators.</summary>
    Public Shared Function QueryPasswordLists_Admin(ByVal ListType As String) As DataTable
        ' Any ListType other than exactly "Shared" binds true and so selects private lists, and
        ' Folder = 0 leaves folders out.
        Return Database.Query("SELECT * FROM [PasswordLists] WHERE Folder = 0 AND PrivatePasswordList = @p0 ORDER BY TreePath, PasswordList", ListType <> "Shared")
    End Function

    ''' <summary>The lists a search covers, comma-separated: all the user can reach on the home view, else the current folder and everything under it (the API's).</summary>
    Public Shared Function DetermineAllPasswordListIDValues() As String
        Dim session = HttpContext.Current.Session
        ' Appending "" turns a missing UserID into an empty string, and CInt(Val(...)) turns a
        ' missing or non-numeric PasswordListID into "0", the home view.
        Return PasswordstateAPI.WebChartsController.DetermineAllPasswordListIDValues(session("UserID") & "", CStr(CInt(Val(session("PasswordListID")))))
    End Function

    ''' <summary>The user's visible columns of a home-page grid (S = search results); no row keeps the grid's own columns.</summary>
    Public Shared Function QueryHomePageColumns(ByVal GridType As String) As DataTable
        ' The grid type is bound as @p1, after the user at @p0.
        Return Database.Query("SELECT * FROM [HomePageColumns] WHERE UserID = @p0 AND GridType = @p1", Database.ForUser(GridType))
    End Function

    Public Shared Function QueryFavoritePasswordLists() As DataTable
        ' The inner join returns only lists that have both a PasswordLists row and a favourite row
        ' for this user, ordered by list name.
        Return Database.Query("SELECT PasswordLists.* FROM [PasswordLists] INNER JOIN [FavoritePasswordLists] ON FavoritePasswordLists.PasswordListID = PasswordLists.PasswordListID WHERE FavoritePasswordLists.UserID = @p0 ORDER BY PasswordLists.PasswordList", Database.ForUser())
    End Function

    Public Shared Sub ToggleFavoriteStatus(ByVal PasswordListID As String, ByVal Favorite As Boolean)
        ' Deleting first and inserting only when Favorite is True keeps at most one row per user
        ' and list. Calling twice with True leaves one row, and calling with False leaves none.
        Database.Execute("DELETE FROM [FavoritePasswordLists] WHERE UserID = @p0 AND PasswordListID = @p1", Database.ForUser(CInt(PasswordListID)))
        If Favorite Then Database.Execute("INSERT INTO [FavoritePasswordLists] (UserID, PasswordListID) VALUES (@p0, @p1)", Database.ForUser(CInt(PasswordListID)))
    End Sub

    ''' <summary>The topmost folder above a list: the API's Common.QueryTopFolderPropagatingPermissions.</summary>
    Public Shared Function QueryTopFolderPropagatingPermissions(ByVal PasswordListID As Integer) As DataTable
        Return PasswordstateAPI.Common.QueryTopFolderPropagatingPermissions(PasswordListID)
    End Function

    ''' <summary>The navigation tree: the lists and folders the user can reach, with their parents.</summary>
    Public Shared Function QueryPasswordListsNavTree(ByVal SearchText As String, ByVal FoldersOnly As Boolean, ByVal IncludeHidden As String, ByVal NodeLimit As Object) As DataTable
        ' Folders pass regardless of ACL, so the tree has the parents of reachable lists, and
        ' DISTINCT removes rows repeated by the TreeViewState join. An empty SearchText makes @p1
        ' = '' true and matches every name; otherwise @p2 wraps it in % for a contains match.
        ' FoldersOnly True keeps only folders.
        Return Database.Query("SELECT DISTINCT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Description, PasswordLists.Folder, PasswordLists.TreePath, PasswordLists.ImageFileName, TreeViewState.ParentListID, TreeViewState.Expanded FROM [PasswordLists] INNER JOIN [TreeViewState] ON TreeViewState.PasswordListID = PasswordLists.PasswordListID " &
            "WHERE (PasswordLists.PasswordListID IN (SELECT PasswordListID FROM [PasswordListsACL] WHERE UserID = @p0 OR SecurityGroupID IN " & Database.UserGroups & ") OR PasswordLists.Folder = 1) AND (@p1 = '' OR PasswordLists.PasswordList LIKE @p2) AND (@p3 = 0 OR PasswordLists.Folder = 1) ORDER BY PasswordLists.PasswordList",
            Database.ForUser(SearchText, "%" & SearchText & "%", FoldersOnly))
    End Function

    Public Shared Sub UpdatePasswordList(ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean,
                                         ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As Integer, ByVal PasswordGeneratorID As Integer, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As String, ByVal AuthenticationPerSession As Boolean,
                                         ByVal AuthenticationPassword As String, ByVal PreventExpiryDateModification As Boolean, ByVal SetExpiryDate As String, ByVal ResetExpiryDate As String, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean,
                                         ByVal ShowActiveDirectoryActions As Boolean, ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As String, ByVal APIKey As String, ByVal AuthorisedAPICalls As String, ByVal PasswordResetEnabled As Boolean,
                                         ByVal ForcePasswordGenerator As Boolean, ByVal HidePasswords As Boolean, ByVal ShowGuide As Boolean, ByVal APIAllowedIPRanges As String)
        ' The list ID and "¿" go in front of AuthenticationPassword, APIKey and AuthorisedAPICalls
        ' before AES encryption, while APIAllowedIPRanges is encrypted bare. An empty
        ' AuthenticationPassword or APIKey is stored as NULL, but AuthorisedAPICalls is encrypted
        ' even when empty. Val turns empty day counts such as SetExpiryDate into 0, and each
        ' argument's position fixes its @pN marker.
        Database.Execute("UPDATE [PasswordLists] SET PasswordList = @p1, Description = @p2, ImageFileName = @p3, Guide = @p4, AllowExport = @p5, TimeBasedAccessRequired = @p6, HandshakeApprovalRequired = @p7, PrivatePasswordList = @p8, PasswordStrengthPolicyID = @p9, PasswordGeneratorID = @p10, " &
            "CodePage = @p11, PreventPasswordReuse = @p12, AuthenticationType = @p13, AuthenticationPerSession = @p14, AuthenticationPassword = @p15, PreventExpiryDateModification = @p16, SetExpiryDate = @p17, ResetExpiryDate = @p18, PreventDragDrop = @p19, PreventBadPasswordUse = @p20, " &
            "ProvideAccessReason = @p21, ShowActiveDirectoryActions = @p22, EnablePasswordResetSchedule = @p23, PasswordResetSchedule = @p24, AddDaysToExpiryDate = @p25, APIKey = @p26, AuthorisedAPICalls = @p27, PasswordResetEnabled = @p28, ForcePasswordGenerator = @p29, HidePasswords = @p30, ShowGuide = @p31, APIAllowedIPRanges = @p32 WHERE PasswordListID = @p0",
            PasswordListID, PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession,
            If(AuthenticationPassword = "", Nothing, Crypto.AES_Encrypt(PasswordListID & "¿" & AuthenticationPassword)), PreventExpiryDateModification, CInt(Val(SetExpiryDate)), CInt(Val(ResetExpiryDate)), PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetSchedule, CInt(Val(AddDaysToExpiryDate)),
            If(APIKey = "", Nothing, Crypto.AES_Encrypt(PasswordListID & "¿" & APIKey)), Crypto.AES_Encrypt(PasswordListID & "¿" & AuthorisedAPICalls), PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide, Crypto.AES_Encrypt(APIAllowedIPRanges))
        ' Password ID 0 records this as a list-level change.
        Audit.AddAuditing("Password List Updated", "The settings of the password list '" & PasswordList & "' were updated.", PasswordListID, 0)
    End Sub

    Public Shared Sub UpdatePasswordListColumnsSettings(ByVal PasswordListID As Integer, ByVal UserName_Settings As String, ByVal Description_Settings As String, ByVal AccountType_Settings As String, ByVal URL_Settings As String, ByVal Password_Settings As String, ByVal PasswordStrength_Settings As String, ByVal ExpiryDate_Settings As String, ByVal Notes_Settings As String,
                                                        ByVal GenericField1_Settings As String, ByVal GenericField2_Settings As String, ByVal GenericField3_Settings As String, ByVal GenericField4_Settings As String, ByVal GenericField5_Settings As String, ByVal GenericField6_Settings As String, ByVal GenericField7_Settings As String, ByVal GenericField8_Settings As String, ByVal GenericField9_Settings As String, ByVal GenericField10_Settings As String)
        ' Only an existing PasswordListColumnSettings row is changed, and with none for this list
        ' nothing is written. Each string is stored as given, in the ";"-separated form that
        ' QueryGenericFieldSettings splits into eight parts.
        Database.Execute("UPDATE [PasswordListColumnSettings] SET UserName_Settings = @p1, Description_Settings = @p2, AccountType_Settings = @p3, URL_Settings = @p4, Password_Settings = @p5, PasswordStrength_Settings = @p6, ExpiryDate_Settings = @p7, Notes_Settings = @p8, GenericField1_Settings = @p9, GenericField2_Settings = @p10, GenericField3_Settings = @p11, " &
            "GenericField4_Settings = @p12, GenericField5_Settings = @p13, GenericField6_Settings = @p14, GenericField7_Settings = @p15, GenericField8_Settings = @p16, GenericField9_Settings = @p17, GenericField10_Settings = @p18 WHERE PasswordListID = @p0",
            PasswordListID, UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, GenericField1_Settings, GenericField2_Settings, GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings)
    End Sub

    ''' <summary>Links a list to a template (the API's Common.LinkPasswordListToTemplate) and, unless the list is private, copies the template's permissions to it.</summary>
    Public Shared Sub LinkPasswordListToTemplate(ByVal PasswordListTemplateID As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal CopyPermissions As Boolean, ByVal PrivatePasswordList As Boolean)
        PasswordstateAPI.Common.LinkPasswordListToTemplate(PasswordListTemplateID, PasswordListID)
        ' Permissions are copied only when asked for and the list is not private, after the API
        ' call has made the link.
        If CopyPermissions AndAlso Not PrivatePasswordList Then PasswordListTemplate.CopyTemplatePermissions(PasswordListTemplateID, PasswordListID, PasswordList)
    End Sub

    Public Shared Sub DisableResetsAndHeartbeat(ByVal PasswordListID As Integer)
        ' Only the three flags change for every password in the list, and schedules, scripts and
        ' host IDs are left as stored.
        Database.Execute("UPDATE [Passwords] SET PasswordResetEnabled = 0, EnablePasswordResetSchedule = 0, HeartbeatEnabled = 0 WHERE PasswordListID = @p0", PasswordListID)
    End Sub

    ''' <summary>Adds another list's permissions to this one (those it does not have yet).</summary>
    Public Shared Sub CopyPermissions(ByVal FromPasswordListID As String, ByVal ToPasswordListID As String, ByVal PasswordList As String)
        ' NOT EXISTS skips any user or group that already has a row on the target, with ISNULL
        ' making two missing IDs compare equal. If the source has user 7 with M and group 3 with
        ' V, and the target has group 3 with A, only user 7's row is inserted and group 3 keeps A.
        Database.Execute("INSERT INTO [PasswordListsACL] (PasswordListID, UserID, SecurityGroupID, Permissions, MobileAccess, AccessExpiresAt, AccessNotes) SELECT @p1, UserID, SecurityGroupID, Permissions, MobileAccess, AccessExpiresAt, AccessNotes FROM [PasswordListsACL] AS A " &
            "WHERE A.PasswordListID = @p0 AND NOT EXISTS (SELECT 1 FROM [PasswordListsACL] AS B WHERE B.PasswordListID = @p1 AND ISNULL(B.UserID, '') = ISNULL(A.UserID, '') AND ISNULL(B.SecurityGroupID, 0) = ISNULL(A.SecurityGroupID, 0))", CInt(FromPasswordListID), CInt(ToPasswordListID))
        Audit.AddAuditing("Permissions Copied", "Permissions were copied to the password list '" & PasswordList & "'.", CInt(ToPasswordListID), 0)
    End Sub

    ''' <summary>Empties a generic field of every password in the list (its field type changed).</summary>
    Public Shared Sub ResetGenericFieldValues(ByVal PasswordListID As Integer, ByVal GenericField As String)
        ' A column name cannot be a SQL parameter, so GenericFieldColumn checks it before it is
        ' joined into the statement. Values become NULL, not an empty string.
        Database.Execute("UPDATE [Passwords] SET " & GenericFieldColumn(GenericField) & " = NULL WHERE PasswordListID = @p0", PasswordListID)
    End Sub

    Public Shared Sub EncryptGenericFieldValues(ByVal PasswordListID As Integer, ByVal GenericField As String)
        ' Both public entry points share RewriteGenericField and differ only in the direction
        ' flag.
        RewriteGenericField(PasswordListID, GenericField, True)
    End Sub

    Public Shared Sub DecryptGenericFieldValues(ByVal PasswordListID As Integer, ByVal GenericField As String)
        RewriteGenericField(PasswordListID, GenericField, False)
    End Sub

    Private Shared Function GenericFieldColumn(ByVal GenericField As String) As String
        ' Only the exact names GenericField1 through GenericField10 pass, and the name comes back
        ' unchanged. Anything else throws ArgumentException before any SQL runs.
        If Not Enumerable.Range(1, 10).Any(Function(i) GenericField = "GenericField" & i) Then Throw New ArgumentException("Not a generic field: " & GenericField)
        Return GenericField
    End Function

    ''' <summary>
    ''' Stores the field of each password in the list encrypted, as the API reads it (the hex of
    ''' AES_Encrypt("PasswordID¿value")), or in plain text; values already in that form are left alone.
    ''' </summary>
    Private Shared Sub RewriteGenericField(ByVal PasswordListID As Integer, ByVal GenericField As String, ByVal Encrypt As Boolean)
        Dim column As String = GenericFieldColumn(GenericField)
        ' Only non-empty values are read, and each row is tested on its own, so a list can hold a
        ' mix of encrypted and plain values.
        For Each row As DataRow In Database.Query("SELECT PasswordID, " & column & " FROM [Passwords] WHERE PasswordListID = @p0 AND " & column & " IS NOT NULL AND " & column & " <> ''", PasswordListID).Rows
            ' plain stays Nothing unless the value decrypts to text starting with this password's
            ' "ID¿" prefix, so Nothing means the value is stored in plain text.
            Dim prefix As String = row("PasswordID").ToString() & "¿", plain As String = Nothing
            Try
                Dim hex As String = row(1).ToString()
                ' Each pair of characters is read as one hex byte, and with an odd length the
                ' integer division drops the last character. Non-hex text raises FormatException
                ' and a failed decryption raises CryptographicException; both are caught, so the
                ' value counts as plain.
                plain = Crypto.AES_Decrypt(Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(i * 2, 2), 16)).ToArray())
                ' A value that decrypts but carries another password's prefix is also treated as
                ' plain text.
                If Not plain.StartsWith(prefix) Then plain = Nothing
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is Security.Cryptography.CryptographicException OrElse TypeOf ex Is ArgumentException
            End Try
            ' Rows already in the wanted form are skipped: encrypting when plain is set, or
            ' decrypting when it is Nothing. So a second run of either method changes nothing.
            If Encrypt = (plain IsNot Nothing) Then Continue For
            ' Encrypting prefixes the stored text and writes the bytes as hex without dashes, so
            ' {&HAB, &H0C} gives "AB-0C" and then "AB0C". Decrypting drops the prefix, so for
            ' password 42, "42¿secret" becomes "secret".
            Dim value As String = If(Encrypt, BitConverter.ToString(Crypto.AES_Encrypt(prefix & row(1).ToString())).Replace("-", ""), plain.Substring(prefix.Length))
            ' Each changed row gets its own UPDATE keyed by password ID, so a failure part way
            ' leaves the earlier rows already rewritten.
            Database.Execute("UPDATE [Passwords] SET " & column & " = @p1 WHERE PasswordID = @p0", row("PasswordID"), value)
        Next
    End Sub

    ''' <summary>Rewrites the tree path of a list and everything under it: the API's Common.UpdateTreePath.</summary>
    Public Shared Sub UpdateTreePath(ByVal PasswordListID As Integer)
        PasswordstateAPI.Common.UpdateTreePath(PasswordListID)
    End Sub

End Class
