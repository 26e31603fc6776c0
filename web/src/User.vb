''' <summary>The signed-in user's own settings, in UserAccounts and in the session.</summary>
Partial Public Class User

    ''' <summary>Session names of the user's columns where the site's settings already use the column's name.</summary>
    Private Shared ReadOnly SessionNames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"CultureInfo", "UserCultureInfo"}, {"BaseColor", "UserBaseColor"}, {"BackgroundColor", "UserBackgroundColor"},
        {"NavigationMenuType", "UserNavigationMenuType"}, {"BEAutoLogoutIdle", "User_BEAutoLogoutIdle"}, {"BEAutoLogoutAfterClose", "User_BEAutoLogoutAfterClose"}}

    ''' <summary>Secrets stored encrypted as "UserID¿value".</summary>
    Private Shared ReadOnly SecretColumns As String() = {"OTPSecretKey", "MobileAccessPin", "RemoteSessionAPIKey", "SeparatePassword", "ScramblePadPin", "TempPinCodeEmailAddress", "GoogleTFSecretKey"}

    ''' <summary>Loads the user's UserAccounts row (all but the encrypted columns) into the session.</summary>
    Public Shared Sub QueryUserSettings()
        ' Expects the query to return the user's row, since Rows(0) throws when there is none.
        Dim session = HttpContext.Current.Session
        ' Selects every column, so a column added to UserAccounts reaches the session with no
        ' change here.
        Dim users As DataTable = Database.Query("SELECT * FROM [UserAccounts] WHERE UserID = @p0", Database.ForUser())
        For Each column As DataColumn In users.Columns
            ' Byte() columns are the encrypted secrets that Secret writes, so they are skipped and
            ' left to QueryUsersPasswordsKeys. A column named in SessionNames goes in under its
            ' mapped key, and any other keeps its own name. For example, BaseColor is stored as
            ' session("UserBaseColor") so the site's own BaseColor entry is not overwritten, while
            ' PagerStyle is stored as session("PagerStyle"). The lookup ignores case.
            If column.DataType IsNot GetType(Byte()) Then session(If(SessionNames.ContainsKey(column.ColumnName), SessionNames(column.ColumnName), column.ColumnName)) = users.Rows(0)(column)
        Next
    End Sub

    ''' <summary>The user's secrets in plain text in the session; the Google Authenticator key as its bytes (Nothing when none).</summary>
    Public Shared Sub QueryUsersPasswordsKeys(ByVal UserID As String)
        Dim session = HttpContext.Current.Session
        ' Reads the row for the UserID passed in, not the session's user, and hands it to
        ' Crypto.Decrypted with SecretColumns.
        Dim keys As DataTable = Crypto.Decrypted(Database.Query("SELECT * FROM [UserAccounts] WHERE UserID = @p0", UserID), SecretColumns)
        ' Only secrets present in the result are copied, so a column missing from the table is
        ' skipped rather than throwing.
        For Each name As String In SecretColumns.Where(Function(c) keys.Columns.Contains(c))
            ' Every secret is stored as text, which is the form the Base64 step below expects.
            session(name) = keys.Rows(0)(name).ToString()
        Next
        ' UpdateUserPreferences saves the Google key as Base64 text, and this reverses it. An
        ' empty value becomes Nothing, and anything else is decoded back to the raw key bytes.
        If keys.Columns.Contains("GoogleTFSecretKey") Then session("GoogleTFSecretKey") = If(session("GoogleTFSecretKey") = "", Nothing, Convert.FromBase64String(session("GoogleTFSecretKey")))
    End Sub

    ''' <summary>
    ''' Prefixes the value with the user ID and "¿" before AES encryption. For example, user "42"
    ''' and PIN "1234" encrypt "42¿1234". An empty or Nothing value encrypts "" with no prefix.
    ''' </summary>
    Private Shared Function Secret(ByVal UserID As String, ByVal value As String) As Byte()
        Return Crypto.AES_Encrypt(If(value = "", "", UserID & "¿" & value))
    End Function

    Public Shared Sub UpdateScramblePadPin(ByVal ScramblePadPin As String, ByVal UserID As String)
        ' Changes only this column and does not refresh the session, so session("ScramblePadPin")
        ' keeps its old value until QueryUsersPasswordsKeys runs again.
        Database.Execute("UPDATE [UserAccounts] SET ScramblePadPin = @p1 WHERE UserID = @p0", UserID, Secret(UserID, ScramblePadPin))
    End Sub

    ''' <summary>Saves the Preferences screen, then reloads the user's settings and secrets into the session.</summary>
    Public Shared Sub UpdateUserPreferences(ByVal HP_PasswordListID As String, ByVal PasswordVisibility As Boolean, ByVal AutoGeneratePasswords As Boolean, ByVal CultureInfo As String, ByVal ShowActionsToolbar As Integer, ByVal DefaultPasswordListTemplate As Integer,
                                            ByVal EnableSearchStickiness As String, ByVal AuthenticationOption As String, ByVal SeparatePassword As String, ByVal ClickToOpenNavMenu As String, ByVal GoogleTFSecretKey As Object, ByVal MobileHomePage As String,
                                            ByVal MobileMaxRecords As Integer, ByVal MobileAccessPin As String, ByVal SecurIDUserID As String, ByVal TempPinCodeEmailAddress As String, ByVal SortPasswordListGrids As String, ByVal SortHomeFolderGrids As String,
                                            ByVal DefaultPasswordListTemplatePermissions As Integer, ByVal AuthAnvilUsername As String, ByVal NavigationMenuType As String, ByVal BaseColor As String, ByVal BackgroundColor As String, ByVal RemoteSessionAPIKey As String,
                                            ByVal DuoUserName As String, ByVal BEAutoLogoutAfterClose As String, ByVal BEAutoLogoutIdle As String, ByVal RememberLastPasswordList As String, ByVal SafeNetUsername As String, ByVal CollapseTree As String, ByVal HideNodes As String,
                                            ByVal OTPType As String, ByVal TOTPTimeStep As String, ByVal TOTPClockDrift As String, ByVal HOTPUserCounter As String, ByVal HOTPOTPDigits As String, ByVal OTPSecretKey As String, ByVal RADIUSUserName As String, ByVal NavTreeNodeLimit As String)
        ' The session's user ID is used both in the WHERE clause and as the prefix that Secret
        ' adds to each secret.
        Dim userID As String = HttpContext.Current.Session("UserID")
        ' Only a Byte() key is kept, as Base64 so that it can pass through the string-based
        ' Secret. Nothing or any other type saves an empty key.
        Dim googleKey As String = If(TypeOf GoogleTFSecretKey Is Byte(), Convert.ToBase64String(CType(GoogleTFSecretKey, Byte())), "")
        ' Arguments fill @p0 to @p39 by position, so adding a column means inserting its argument
        ' at the same place. CInt(Val(...)) turns text into numbers: "" gives 0 and "15min" gives
        ' 15. Six values go through Secret: SeparatePassword, GoogleTFSecretKey, MobileAccessPin,
        ' TempPinCodeEmailAddress, RemoteSessionAPIKey and OTPSecretKey.
        Database.Execute("UPDATE [UserAccounts] SET HP_PasswordListID = @p1, PasswordVisibility = @p2, AutoGeneratePasswords = @p3, CultureInfo = @p4, ShowActionsToolbar = @p5, DefaultPasswordListTemplate = @p6, EnableSearchStickiness = @p7, AuthenticationOption = @p8, SeparatePassword = @p9, " &
            "ClickToOpenNavMenu = @p10, GoogleTFSecretKey = @p11, MobileHomePage = @p12, MobileMaxRecords = @p13, MobileAccessPin = @p14, SecurIDUserID = @p15, TempPinCodeEmailAddress = @p16, SortPasswordListGrids = @p17, SortHomeFolderGrids = @p18, DefaultPasswordListTemplatePermissions = @p19, " &
            "AuthAnvilUsername = @p20, NavigationMenuType = @p21, BaseColor = @p22, BackgroundColor = @p23, RemoteSessionAPIKey = @p24, DuoUserName = @p25, BEAutoLogoutAfterClose = @p26, BEAutoLogoutIdle = @p27, RememberLastPasswordList = @p28, SafeNetUsername = @p29, CollapseTree = @p30, " &
            "HideNodes = @p31, OTPType = @p32, TOTPTimeStep = @p33, TOTPClockDrift = @p34, HOTPUserCounter = @p35, HOTPOTPDigits = @p36, OTPSecretKey = @p37, RADIUSUserName = @p38, NavTreeNodeLimit = @p39 WHERE UserID = @p0",
            userID, CInt(Val(HP_PasswordListID)), PasswordVisibility, AutoGeneratePasswords, CultureInfo, ShowActionsToolbar, DefaultPasswordListTemplate, EnableSearchStickiness, AuthenticationOption, Secret(userID, SeparatePassword), ClickToOpenNavMenu, Secret(userID, googleKey), MobileHomePage,
            MobileMaxRecords, Secret(userID, MobileAccessPin), SecurIDUserID, Secret(userID, TempPinCodeEmailAddress), SortPasswordListGrids, SortHomeFolderGrids, DefaultPasswordListTemplatePermissions, AuthAnvilUsername, NavigationMenuType, BaseColor, BackgroundColor, Secret(userID, RemoteSessionAPIKey),
            DuoUserName, BEAutoLogoutAfterClose, CInt(Val(BEAutoLogoutIdle)), RememberLastPasswordList, SafeNetUsername, CollapseTree, HideNodes, OTPType, CInt(Val(TOTPTimeStep)), CInt(Val(TOTPClockDrift)), CInt(Val(HOTPUserCounter)), CInt(Val(HOTPOTPDigits)), Secret(userID, OTPSecretKey), RADIUSUserName, CInt(Val(NavTreeNodeLimit)))
        ' Reloads the session from the saved row. Plain settings come first, then the decrypted
        ' secrets that QueryUserSettings skips.
        QueryUserSettings()
        QueryUsersPasswordsKeys(userID)
    End Sub

    ''' <summary>Remembers the list the user last had open (0 = Passwords Home).</summary>
    Public Shared Sub UpdateHPPasswordListID(ByVal PasswordListID As Object)
        ' The database gets the integer from Val, for example "17" gives 17 and "" gives 0. The
        ' session keeps the value exactly as passed.
        Database.Execute("UPDATE [UserAccounts] SET HP_PasswordListID = @p1 WHERE UserID = @p0", Database.ForUser(CInt(Val(PasswordListID))))
        HttpContext.Current.Session("HP_PasswordListID") = PasswordListID
    End Sub

    ''' <summary>Whether the user returns to the Remote Session Launcher screen on the next visit.</summary>
    Public Shared Sub UpdateReturnRSLScreen(ByVal ReturnRSLScreen As Boolean)
        ' Saved to the database only; no session entry is updated.
        Database.Execute("UPDATE [UserAccounts] SET ReturnRSLScreen = @p1 WHERE UserID = @p0", Database.ForUser(ReturnRSLScreen))
    End Sub

    Public Shared Sub UpdateHomePageScreenOptions(ByVal HomePage_Records As String, ByVal PagerStyle As String, ByVal Statistics_Visible As String, ByVal StatisticsGraphType As String, ByVal StatisticsGraphStacked As String, ByVal StatisticsGraphTheme As String, ByVal DockSettings As String)
        ' The two visibility and stacking flags arrive as text and are stored as the Boolean
        ' result of comparing them with "True". HomePage_Records goes through Val, so "" saves 0.
        Database.Execute("UPDATE [UserAccounts] SET HomePage_Records = @p1, PagerStyle = @p2, Statistics_Visible = @p3, StatisticsGraphType = @p4, StatisticsGraphStacked = @p5, StatisticsGraphTheme = @p6, DockSettings = @p7 WHERE UserID = @p0",
                         Database.ForUser(CInt(Val(HomePage_Records)), PagerStyle, Statistics_Visible = "True", StatisticsGraphType, StatisticsGraphStacked = "True", StatisticsGraphTheme, DockSettings))
        ' Only the four graph and dock values are copied to the session. Records, pager style and
        ' visibility are stored only in the database, and StatisticsGraphStacked stays a string in
        ' the session.
        Dim session = HttpContext.Current.Session
        session("StatisticsGraphType") = StatisticsGraphType
        session("StatisticsGraphStacked") = StatisticsGraphStacked
        session("StatisticsGraphTheme") = StatisticsGraphTheme
        session("DockSettings") = DockSettings
    End Sub

    ''' <summary>The columns the user shows in a home-page grid (S = search results).</summary>
    Public Shared Sub UpdateHomePageColumns(ByVal GridType As String, ByVal UserName_Visible As Boolean, ByVal Description_Visible As Boolean, ByVal AccountType_Visible As Boolean, ByVal URL_Visible As Boolean, ByVal Password_Visible As Boolean, ByVal PasswordStrength_Visible As Boolean, ByVal ExpiryDate_Visible As Boolean, ByVal TreePath_Visible As Boolean)
        ' Deleting first leaves exactly one row per user and grid type after the insert below.
        Database.Execute("DELETE FROM [HomePageColumns] WHERE UserID = @p0 AND GridType = @p1", Database.ForUser(GridType))
        ' As in the delete, the user fills @p0 and the arguments fill @p1 onward in the order of
        ' the column list.
        Database.Execute("INSERT INTO [HomePageColumns] (UserID, GridType, UserName_Visible, Description_Visible, AccountType_Visible, URL_Visible, Password_Visible, PasswordStrength_Visible, ExpiryDate_Visible, TreePath_Visible) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                         Database.ForUser(GridType, UserName_Visible, Description_Visible, AccountType_Visible, URL_Visible, Password_Visible, PasswordStrength_Visible, ExpiryDate_Visible, TreePath_Visible))
    End Sub

End Class
