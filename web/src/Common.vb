Imports System.Globalization
Imports System.IO

Partial Public Class Common

    ''' <summary>The site's colour styling; the custom error page holds it.</summary>
    Public Shared Function ReturnCSSStyling() As String
        Return selfdestruct_customerror.ReturnCSSStyling()
    End Function

    ''' <summary>
    ''' Sets up the session of the signed-in Windows user (LOGON_USER, as the host hands it over) on the
    ''' first page of a session: the user's UserAccounts row, roles, notification and account-policy
    ''' settings, and the SystemSettings values. A user who is not there, or is disabled, is sent to the
    ''' custom error page with the reason. Every call refreshes the activity time and the node's passive state.
    ''' </summary>
    Public Shared Sub QuerySessionStatus(ByVal PageURL As String)
        Dim context As HttpContext = HttpContext.Current, session = context.Session
        session("LastActiveSessionTime") = Now
        session("PassiveNode") = Not {"", "false", "active"}.Contains(LCase(If(ConfigurationManager.AppSettings("PassiveNode"), "")))
        If CStr(session("UserID")) <> "" Then Exit Sub

        Dim logonUser As String = context.Request.ServerVariables("LOGON_USER")
        Dim users As DataTable = Database.Query("SELECT * FROM [UserAccounts] WHERE UserID = @p0", logonUser)
        If users.Rows.Count = 0 OrElse Not CBool(users.Rows(0)("Enabled")) Then
            session("ErrorCode") = "The user account '" & logonUser & "' " & If(users.Rows.Count = 0, "does not exist in Passwordstate.", "has been disabled.")
            session("FunctionCall") = "Page = " & PageURL & ", Method = QuerySessionStatus"
            context.Response.Redirect("/customerror.aspx", True)
        End If

        Dim settings As DataRow = SystemSetting.Settings()
        For Each column As DataColumn In settings.Table.Columns
            If column.DataType IsNot GetType(Byte()) AndAlso Not column.ColumnName.StartsWith("Secret", StringComparison.OrdinalIgnoreCase) Then session(column.ColumnName) = settings(column)
        Next
        session("ProxyPassword") = Crypto.AES_Decrypt(TryCast(settings("ProxyPassword"), Byte()))
        session("PasswordGeneratorAPIKey") = Crypto.AES_Decrypt(TryCast(settings("PasswordGeneratorAPIKey"), Byte()))

        Dim userID As String = users.Rows(0)("UserID").ToString()
        Dim roles As DataTable = Database.Query("SELECT * FROM [SecurityAdmins] WHERE UserID = @p0 OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = @p0)", userID)
        For Each column As DataColumn In roles.Columns
            If column.ColumnName.StartsWith("Role_", StringComparison.OrdinalIgnoreCase) Then session(column.ColumnName) = roles.Rows.Cast(Of DataRow)().Any(Function(r) Not IsDBNull(r(column)) AndAlso CBool(r(column)))
        Next
        session("UserIsAdministrator") = roles.Rows.Count > 0

        ' NotifySubscribers mails a category only to users who have not blocked it.
        For Each template As DataRow In Database.Query("SELECT Category, (SELECT COUNT(*) FROM [BlockedNotifications] WHERE BlockedNotifications.Category = EmailTemplates.Category AND UserID = @p0) AS Blocked FROM [EmailTemplates]", userID).Rows
            session(template("Category").ToString()) = CInt(template("Blocked")) = 0
        Next

        ' The first enabled account policy that applies to the user, its settings joined with ¿ (empty when none applies).
        Dim policy As DataTable = Database.Query("SELECT TOP 1 * FROM [UserAccountPolicies] WHERE Enabled = 1 AND UserAccountPolicyID IN (SELECT UserAccountPolicyID FROM [UserAccountPoliciesACL] WHERE UserID = @p0 OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = @p0))", userID)
        Dim values As New List(Of String)
        For Each column As DataColumn In policy.Columns
            If Not {"UserAccountPolicyID", "Enabled", "PolicyName", "Description"}.Contains(column.ColumnName, StringComparer.OrdinalIgnoreCase) Then values.Add(If(policy.Rows.Count = 0, "", policy.Rows(0)(column).ToString()))
        Next
        Do While values.Count < 40
            values.Add("")
        Loop
        session("UserAccountPolicyValues") = String.Join("¿", values)

        session("UserID") = userID
        User.QueryUserSettings()
        context.Application.Lock()
        Dim activeUsers = TryCast(context.Application("ActiveUsers"), List(Of String))
        If activeUsers IsNot Nothing AndAlso Not activeUsers.Contains(userID) Then activeUsers.Add(userID)
        context.Application.UnLock()
    End Sub

    ''' <summary>Records an event for the logging screen (Error, Warning or Information).</summary>
    Public Shared Sub AddDebugInfoData(ByVal Category As String, ByVal DebugInformation As String, ByVal EventType As String)
        Database.Execute("INSERT INTO [DebugInfo] (DebugDateTime, Category, DebugInformation, EventType) VALUES (@p0, @p1, @p2, @p3)", Now, Category, DebugInformation, EventType)
    End Sub

    ''' <summary>Event-log entries go to the site's own event log (the logging screen).</summary>
    Public Shared Sub WriteToEventLog(ByVal Message As String, ByVal EntryType As EventLogEntryType)
        AddDebugInfoData("Event Log", Message, EntryType.ToString())
    End Sub

    ''' <summary>A numeric switch of the site's settings (for example EncryptionType), 0 when not set.</summary>
    Public Shared Function GetGlobalSwitchType(ByVal SwitchName As String) As Integer
        Dim settings As DataRow = SystemSetting.Settings()
        Return If(settings.Table.Columns.Contains(SwitchName), CInt(Val(settings(SwitchName).ToString())), 0)
    End Function

    ''' <summary>Whether the text is written only in hexadecimal digits.</summary>
    Public Shared Function IsHex(ByVal Text As String) As Boolean
        Return Regex.IsMatch(Text, "\A[0-9a-fA-F]+\z")
    End Function

    ''' <summary>Reads a date as written in the user's culture, or the site's when the user has none.</summary>
    Public Shared Function ConvertDate(ByVal DateText As String, ByVal CultureName As String) As Date
        If CultureName = "" Then CultureName = CStr(HttpContext.Current.Session("CultureInfo"))
        Return Date.Parse(DateText, New CultureInfo(CultureName, False))
    End Function

    ''' <summary>
    ''' Writes a table as a CSV download: passwords only when ExportPasswords is set, the excluded
    ''' columns left out, and a non-empty label replacing the header of PasswordList and GenericField1-10.
    ''' </summary>
    Public Shared Sub CreateCSVfile(ByVal ExportPasswords As Boolean, ByVal dt As DataTable, ByVal ExportType As String, ByVal PasswordListLabel As String,
                                    ByVal GenericField1Label As String, ByVal GenericField2Label As String, ByVal GenericField3Label As String, ByVal GenericField4Label As String, ByVal GenericField5Label As String,
                                    ByVal GenericField6Label As String, ByVal GenericField7Label As String, ByVal GenericField8Label As String, ByVal GenericField9Label As String, ByVal GenericField10Label As String,
                                    ByVal Output As TextWriter, ByVal IncludeHeader As Boolean, ByVal ExcludedColumns As String())
        Dim labels As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"PasswordList", PasswordListLabel}, {"GenericField1", GenericField1Label}, {"GenericField2", GenericField2Label}, {"GenericField3", GenericField3Label}, {"GenericField4", GenericField4Label},
            {"GenericField5", GenericField5Label}, {"GenericField6", GenericField6Label}, {"GenericField7", GenericField7Label}, {"GenericField8", GenericField8Label}, {"GenericField9", GenericField9Label}, {"GenericField10", GenericField10Label}}
        Dim columns = dt.Columns.Cast(Of DataColumn)().Where(Function(c) Not ExcludedColumns.Contains(c.ColumnName, StringComparer.OrdinalIgnoreCase) AndAlso (ExportPasswords OrElse Not c.ColumnName.Equals("Password", StringComparison.OrdinalIgnoreCase))).ToList()
        Dim quote = Function(v As Object) """" & v.ToString().Replace("""", """""") & """"
        Dim response As HttpResponse = HttpContext.Current.Response
        response.Clear()
        response.ContentType = "text/csv"
        response.AddHeader("Content-Disposition", "attachment; filename=" & If(ExportType = "G", "Export", ExportType) & ".csv")
        If IncludeHeader Then Output.WriteLine(String.Join(",", columns.Select(Function(c) quote(If(labels.ContainsKey(c.ColumnName) AndAlso labels(c.ColumnName) <> "", labels(c.ColumnName), c.ColumnName)))))
        For Each row As DataRow In dt.Rows
            Output.WriteLine(String.Join(",", columns.Select(Function(c) quote(row(c)))))
        Next
        response.Flush()
        response.SuppressContent = True
        HttpContext.Current.ApplicationInstance.CompleteRequest()
    End Sub

    ''' <summary>Strength 0 (very poor) to 4 (excellent) against a strength policy: the API's Common.GetPasswordStrength.</summary>
    Public Shared Function GetPasswordStrength(ByVal strPassword As String, ByVal strWeightings As String, ByVal intPreferredPasswordLength As Integer, ByVal intMinLowerCaseChars As Integer, ByVal intMinimumNumericCharacters As Integer, ByVal intMinimumSymbolCharacters As Integer, ByVal intMinUpperCaseChars As Integer, ByVal boolRequiresUpperAndLowerCaseCharacters As Boolean) As Integer
        Return PasswordstateAPI.Common.GetPasswordStrength(strPassword, strWeightings, intPreferredPasswordLength, intMinLowerCaseChars, intMinimumNumericCharacters, intMinimumSymbolCharacters, intMinUpperCaseChars, boolRequiresUpperAndLowerCaseCharacters)
    End Function

    ''' <summary>The strength policy of a password list, as the API's Common reads it, in the site's copy of its class (RandomPassword.Generate takes that).</summary>
    Public Shared Function QueryPasswordStrengthPolicyByPasswordListID(ByVal PasswordListID As Integer) As List(Of PasswordStrengthPolicy)
        Return PasswordstateAPI.Common.QueryPasswordStrengthPolicyByPasswordListID(PasswordListID).Select(Function(p) New PasswordStrengthPolicy With {.PasswordStrengthPolicyID = p.PasswordStrengthPolicyID, .PolicyName = p.PolicyName, .PolicyDescription = p.PolicyDescription,
            .MinimumLowerCaseCharacters = p.MinimumLowerCaseCharacters, .MinimumNumericCharacters = p.MinimumNumericCharacters, .MinimumSymbolCharacters = p.MinimumSymbolCharacters, .MinimumUpperCaseCharacters = p.MinimumUpperCaseCharacters,
            .PreferredPasswordLength = p.PreferredPasswordLength, .RequiresUpperAndLowerCase = p.RequiresUpperAndLowerCase, .CalculationWeightings = p.CalculationWeightings, .PasswordStrengthCompliance = p.PasswordStrengthCompliance, .ComplianceMandatory = p.ComplianceMandatory}).ToList()
    End Function

End Class
