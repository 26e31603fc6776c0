' Checks candidate passwords against password policy data in the Passwordstate database:
' bad-password lists, earlier passwords of the same record, and weighted strength rules. It also
' picks random heartbeat times per operating system. Each database method opens its own SqlClient
' or OleDb connection from the PasswordstateConnectionString setting and closes it before
' returning, so no connection or cached data is shared between calls. Bad passwords can be tested
' row by row with QueryBadPassword, or loaded once by ReturnBadPasswordsArray and passed to
' CheckForBadPasswords; both follow SystemSettings.UseRegExMatchingBadPasswords.
' GetPasswordStrength counts characters through getRegexCount, and the PasswordStrengthPolicy
' objects built by the two policy queries carry fields named like its parameters.
Imports System.Web
Imports System.Text.RegularExpressions
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Security.Cryptography

Partial Public Class Common


#Region "Background Queries"

    ''' <summary>
    ''' Scans every row of BadPasswords on each call and returns True when no entry matches the
    ''' password, False when at least one does; an empty table gives True. The loop has no early
    ''' exit, so all rows are read even after a hit. SystemSettings.UseRegExMatchingBadPasswords
    ''' picks substring or whole-string comparison, the same switch CheckForBadPasswords uses.
    ''' </summary>
    Public Shared Function QueryBadPassword(ByVal Password As String) As Boolean

        ' Declare and Initialize variables
        Dim strSQL As String = ""
        ' Starts as acceptable, so only a matching row can turn it to False.
        Dim boolResult As Boolean = True

        Using sqlConnection1 As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
            ' Open the connection
            sqlConnection1.Open()

            ' Select Password from the Database
            strSQL = "SELECT BadPassword FROM [BadPasswords]"

            ' Build the SqlCommand object
            Dim sqlCmd As New SqlClient.SqlCommand(strSQL, sqlConnection1)

            ' Execute the DataReader and check for a row count ...
            Dim sqlReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows() Then

                While sqlReader.Read()

                    If SystemSettings.UseRegExMatchingBadPasswords = True Then

                        ' Matching is case-insensitive. In this mode a row matches when the password
                        ' contains the stored entry text. An empty entry therefore matches
                        ' any password.
                        If (LCase(Password).IndexOf(LCase(sqlReader("BadPassword").ToString)) <> -1) Then
                            boolResult = False
                        End If

                    Else

                        ' Whole-string comparison after lower-casing both sides, so an entry
                        ' "Summer" rejects "SUMMER" but not "Summer1".
                        If LCase(sqlReader("BadPassword").ToString) = LCase(Password) Then
                            boolResult = False
                        End If

                    End If

                End While

            End If
            sqlReader.Dispose()
        End Using

        Return boolResult

    End Function

    ''' <summary>
    ''' Returns the 1-based position of the new password among the distinct earlier passwords of
    ''' PasswordID, counting back from the newest, or 0 when it is not among the first
    ''' PreventPasswordReuse of them. Each stored value is decrypted with
    ''' Passwordstate.Crypto.AES_Decrypt and passed through ExtractPasswordValue before comparison.
    ''' Comparisons here are case-sensitive, unlike the bad-password checks.
    ''' </summary>
    Public Shared Function OldPasswordMatch(ByVal PreventPasswordReuse As Integer, ByVal PasswordID As String, ByVal Password As String) As Integer

        ' Declare and initialize variables
        Dim HistoryLevel As Integer = 1
        Dim MatchFound As Integer = 0
        ' Stays False while the newest rows equal the new password; the first row that differs
        ' flips it, and that row is only remembered in ThisPassword, not added to Results.
        Dim blnLastPasswordStored As Boolean = False
        Dim strSQL As String = ""
        Dim ThisPassword As String = ""

        ' Holds the compared history, newest first, with runs of the same value collapsed to one
        ' entry.
        Dim Results As New DataTable
        Results.Columns.Add("Password")

        Using sqlConnection1 As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
            ' Open the connection
            sqlConnection1.Open()

            strSQL = "SELECT * "
            strSQL += "FROM [PasswordHistory] "
            strSQL += "WHERE (PasswordID = @PasswordID) "
            ' Newest first, so HistoryLevel 1 below is the most recent entry in Results.
            strSQL += "ORDER BY PasswordHistoryID DESC "

            ' Build the SqlCommand object
            Dim sqlCmd As New SqlClient.SqlCommand(strSQL, sqlConnection1)
            sqlCmd.Parameters.AddWithValue("@PasswordID", PasswordID)
            ' Execute the DataReader and check for a row count ...
            Dim sqlReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows() Then

                While sqlReader.Read()
                    ' and output the database results ...
                    If blnLastPasswordStored = True Then

                        ' A row is added only when it differs from the row just before it, so
                        ' repeated saves of one value count as a single history level.
                        If ExtractPasswordValue("PasswordHistory", "PasswordID", CStr(sqlReader("PasswordID")), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password")))) <> ThisPassword Then
                            Results.Rows.Add(ExtractPasswordValue("PasswordHistory", "PasswordID", CStr(sqlReader("PasswordID")), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password")))))
                        End If

                        ThisPassword = ExtractPasswordValue("PasswordHistory", "PasswordID", CStr(sqlReader("PasswordID")), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password"))))

                    Else

                        ' Trace with new password "c" and stored rows newest first "b", "b", "a",
                        ' "c": the first "b" sets the flag, the second "b" equals ThisPassword and
                        ' is dropped, then "a" and "c" are added, giving level 1 = "a" and level 2
                        ' = "c".
                        If ExtractPasswordValue("PasswordHistory", "PasswordID", CStr(sqlReader("PasswordID")), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password")))) <> Password Then
                            ' Password in the database is different to what is being updated, so this password has been changed before
                            blnLastPasswordStored = True
                        End If
                        ThisPassword = ExtractPasswordValue("PasswordHistory", "PasswordID", CStr(sqlReader("PasswordID")), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlReader("Password"))))

                    End If

                End While

            End If
            sqlReader.Dispose()
        End Using

        HistoryLevel = 1

        ' With the trace above, PreventPasswordReuse 2 returns 2, while 1 returns 0 because "c"
        ' sits beyond the limit. A limit of zero or less always gives 0.
        For Each DataRow In Results.Rows

            ' HistoryLevel stops rising once past the limit, so the remaining rows are skipped.
            If HistoryLevel <= PreventPasswordReuse Then

                If Password = DataRow.Item("Password") Then
                    ' We have found a match
                    If MatchFound = 0 Then
                        MatchFound = HistoryLevel
                    End If
                End If

                HistoryLevel = HistoryLevel + 1

            End If

        Next
        Results = Nothing

        Return MatchFound

    End Function

    ''' <summary>
    ''' Picks a random time of day as "H:M" for a heartbeat, inside the hour window stored for
    ''' OperatingSystem in the OperatingSystems table, or anywhere in the day when no window
    ''' applies. Neither part is zero-padded, so 3 hours 7 minutes comes back as "3:7".
    ''' </summary>
    Public Shared Function GenerateRandomHeartbeatTime(ByVal OperatingSystem As String) As String

        Dim HoursResult As Integer = 0
        Dim MinutesResult As Integer = 0
        Dim HeartbeatStartHour As Integer = 0
        Dim HeartbeatEndHour As Integer = 0
        Dim strSQL As String = ""
        Dim rnd As Random = New Random()

        If OperatingSystem <> "" Then

            ' OleDb with the SQLOLEDB provider prefixed to the same connection string the
            ' SqlClient methods use.
            Using sqlConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
                ' Open the connection
                sqlConnection.Open()

                strSQL = "SELECT HeartbeatStartHour, HeartbeatEndHour "
                strSQL += "FROM [OperatingSystems] "
                ' OleDb placeholders are positional, so the "?" is bound by the order of
                ' Parameters, not by the name given below.
                strSQL += "WHERE (OperatingSystem = ?)"

                ' Build the SqlCommand object
                Dim oleDbCmd As New OleDb.OleDbCommand(strSQL, sqlConnection)
                oleDbCmd.Parameters.AddWithValue("OperatingSystem", OperatingSystem)

                ' Execute the DataReader and check for a row count ...
                Dim OleDbReader As OleDb.OleDbDataReader = oleDbCmd.ExecuteReader()
                If OleDbReader.HasRows() Then

                    ' When several rows share the operating system, the last one read sets the
                    ' window.
                    While OleDbReader.Read
                        HeartbeatStartHour = CInt(OleDbReader("HeartbeatStartHour"))
                        HeartbeatEndHour = CInt(OleDbReader("HeartbeatEndHour"))
                    End While

                End If

                oleDbCmd.Dispose()
            End Using

        End If

        ' An empty OperatingSystem, an unknown one and a stored 0 to 0 window all land here and
        ' use hours 0 to 23.
        If HeartbeatStartHour = 0 And HeartbeatEndHour = 0 Then

            ' No operating system specified, so use the whole day
            HoursResult = rnd.Next(0, 24)

        Else

            ' A start hour above the end hour means the window wraps past midnight, e.g. 22 to 2.
            If HeartbeatStartHour > HeartbeatEndHour Then

                ' This is a scenario where we cross over midnight

                If rnd.Next(0, 2) = 0 Then

                    ' Random.Next excludes its upper bound, so 24 allows 23 as the highest hour.
                    HoursResult = rnd.Next(HeartbeatStartHour, 24)

                Else

                    ' The +1 lets the end hour itself be drawn; the adjustment further down then
                    ' moves it back.
                    HoursResult = rnd.Next(0, HeartbeatEndHour + 1)


                End If

            Else

                ' A window of 8 to 17 draws 8 through 17 inclusive.
                HoursResult = rnd.Next(HeartbeatStartHour, HeartbeatEndHour + 1)

            End If

        End If

        ' Generate minutes
        MinutesResult = rnd.Next(0, 60)

        ' Adjust the hour value if the minutes value picks a time that falls outside the specified time
        If HoursResult = HeartbeatEndHour And HoursResult <> HeartbeatStartHour Then
            ' Picking the end hour itself would let the minutes run past it, so that hour moves
            ' back one. For a window of 22 to 2, a pick of 2 becomes 1. When start and end are the
            ' same, as in the whole-day case, the pick is kept.
            HoursResult = HoursResult - 1

            ' Wraps an end hour of 0, e.g. window 22 to 0, where a pick of 0 would otherwise
            ' become -1.
            If HoursResult = -1 Then HoursResult = 23
        End If

        Return HoursResult.ToString & ":" & CStr(MinutesResult)

    End Function

    ''' <summary>
    ''' Scores a password by adding four weighted parts: length, digits, letter case and symbols;
    ''' with weightings totalling 100 the result runs from 0 to 4. strWeightings must hold at least
    ''' four integers separated by semicolons in that order. A part earns its full weight when the
    ''' policy sets a minimum and the password meets it, nothing when it misses, and a share scaled
    ''' by the length ratio when the policy sets no minimum. Example: weightings "25;25;25;25",
    ''' preferred length 12, minimums of 1 with mixed case required, password "Abc12345!": 9/12
    ''' gives 18.75, digits, case and symbol add 25 each for 93.75, and Floor(93.75 / 100 * 4)
    ''' returns 3.
    ''' </summary>
    Public Shared Function GetPasswordStrength(ByVal strPassword As String, ByVal strWeightings As String, ByVal intPreferredPasswordLength As Integer, ByVal intMinLowerCaseChars As Integer, ByVal intMinimumNumericCharacters As Integer, ByVal intMinimumSymbolCharacters As Integer, ByVal intMinUpperCaseChars As Integer, ByVal boolRequiresUpperAndLowerCaseCharacters As Boolean) As Integer

        Dim intPasswordStrength As Integer
        Dim decPasswordStrength As Decimal
        decPasswordStrength = 0.0

        Dim arrWeightings As String() = strWeightings.Split(";"c)
        '// Columns definitions
        Dim colPasswordLength As Integer = CInt(arrWeightings(0))
        Dim colNumericCharacters As Integer = CInt(arrWeightings(1))
        Dim colUpperLower As Integer = CInt(arrWeightings(2))
        Dim colSymbolCharacters As Integer = CInt(arrWeightings(3))

        '// Column #1 ratio
        Dim iCol1Ratio As Double = (strPassword.Length / intPreferredPasswordLength)
        If (iCol1Ratio > 1) Then
            iCol1Ratio = 1
        End If

        '// Multiply ratio by its column value
        Dim iCol1Value As Decimal = CType(iCol1Ratio * colPasswordLength, Decimal)

        '// Add the value
        decPasswordStrength += iCol1Value

        ' regEx definitions
        Dim regex1 As String = "[0-9]"
        Dim Col2DefaultRatio As Double

        If intMinimumNumericCharacters > 0 Then

            If Common.getRegexCount(regex1, strPassword) >= intMinimumNumericCharacters Then
                decPasswordStrength += colNumericCharacters
            End If

        Else
            ' With no digit minimum, the digit weight follows length instead, e.g. ratio 0.5 and
            ' weight 25 adds 12.5.
            Col2DefaultRatio = (iCol1Ratio * colNumericCharacters)
            decPasswordStrength += Col2DefaultRatio

        End If

        If boolRequiresUpperAndLowerCaseCharacters = True Then
            Dim regex2 As String = "[a-z]"
            Dim regex3 As String = "[A-Z]"

            Dim colLowerCase As Integer = Common.getRegexCount(regex2, strPassword)
            Dim colUpperCase As Integer = Common.getRegexCount(regex3, strPassword)

            ' At least one letter of either case must be present, so a password without letters
            ' earns nothing here even when both minimums are 0.
            If colLowerCase > 0 Or colUpperCase > 0 Then
                If colLowerCase >= intMinLowerCaseChars And colUpperCase >= intMinUpperCaseChars Then
                    decPasswordStrength += colUpperLower
                End If
            End If

        Else

            Col2DefaultRatio = (iCol1Ratio * colUpperLower)
            decPasswordStrength += Col2DefaultRatio
        End If


        If intMinimumSymbolCharacters > 0 Then
            ' Anything other than ASCII letters, digits and spaces counts as a symbol.
            ' Non-ASCII letters therefore count as symbols.
            Dim col3Value As Double = Common.getRegexCount("[^a-zA-Z0-9\x20]", strPassword)
            If col3Value >= intMinimumSymbolCharacters Then
                decPasswordStrength += colSymbolCharacters
            End If

        Else

            Dim Col2DefaultRatio2 As Double = (iCol1Ratio * colSymbolCharacters)
            decPasswordStrength += Col2DefaultRatio2

        End If

        ' Scales the total to quarters of 100 and rounds down, so 74.99 gives 2 and 75 gives 3.
        Dim Col2DefaultRatio3 As Double = Math.Floor(decPasswordStrength / 100 * 4)
        intPasswordStrength = CInt(Col2DefaultRatio3)

        Return intPasswordStrength

    End Function

    ''' <summary>
    ''' Counts non-overlapping matches of regex in testString, returning 0 for Nothing or an empty
    ''' string. With the single-character classes GetPasswordStrength passes, this is the number of
    ''' such characters.
    ''' </summary>
    Public Shared Function getRegexCount(ByVal regex As String, ByVal testString As String) As Integer

        Dim returnVal As Integer = 0

        ' In Visual Basic a string compared with Nothing is treated as empty, so both tests reject
        ' the same inputs.
        If testString <> Nothing And testString <> "" Then
            ' String has to contain characters, or we shoulde get in recursion
            Dim m As MatchCollection = System.Text.RegularExpressions.Regex.Matches(testString, regex, RegexOptions.Compiled)

            If m.Count <> 0 Then
                returnVal = m.Count
            End If

        End If

        Return returnVal

    End Function

    ''' <summary>
    ''' Loads every BadPasswords entry once, longest first, as strings for CheckForBadPasswords, so
    ''' a caller checking many passwords reads the table only once.
    ''' </summary>
    Public Shared Function ReturnBadPasswordsArray() As ArrayList

        Dim badPasswordsArray As New ArrayList

        Using sqlConnection1 As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
            ' Open the connection
            sqlConnection1.Open()

            Dim strSQL As String = "SELECT BadPassword FROM [BadPasswords] ORDER BY LEN(BadPassword) DESC"

            ' Build the SqlCommand object
            Dim sqlCmd As New SqlClient.SqlCommand(strSQL, sqlConnection1)

            ' Execute the DataReader and check for a row count ...
            Dim sqlReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows() Then

                While sqlReader.Read()
                    ' Add all of the bad passwords to the array list
                    badPasswordsArray.Add(sqlReader("BadPassword").ToString)
                End While

            End If

            sqlReader.Dispose()
        End Using

        Return badPasswordsArray

    End Function

    ''' <summary>
    ''' Loads the policy with the given ID into a list, one object per returned row. When no row
    ''' matches, ShowHttpResponseMessage is asked for a 404 and the list stays empty.
    ''' </summary>
    Public Shared Function QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer) As IEnumerable(Of PasswordStrengthPolicy)
        Dim strSQL As String = ""
        Dim PasswordStrengthPolicies As New List(Of PasswordStrengthPolicy)

        Using sqlConnection1 As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
            ' Open the connection
            sqlConnection1.Open()

            strSQL = "SELECT * FROM [PasswordStrengthPolicies] WHERE PasswordStrengthPolicyID = @PasswordStrengthPolicyID"

            ' Build the SqlCommand object
            Dim sqlCmd As New SqlClient.SqlCommand(strSQL, sqlConnection1)
            sqlCmd.Parameters.AddWithValue("@PasswordStrengthPolicyID", PasswordStrengthPolicyID)

            ' Execute the DataReader and check for a row count ...
            Dim sqlReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows() Then

                While sqlReader.Read()
                    ' and output the database results ...
                    Dim PasswordStrengthPolicy As New PasswordStrengthPolicy()

                    PasswordStrengthPolicy.PasswordStrengthPolicyID = CInt(sqlReader("PasswordStrengthPolicyID"))
                    PasswordStrengthPolicy.PolicyName = sqlReader("PolicyName").ToString
                    PasswordStrengthPolicy.PolicyDescription = sqlReader("PolicyDescription").ToString
                    ' Numeric columns go through ToString before CInt, so a NULL becomes an empty
                    ' string and CInt raises an InvalidCastException.
                    PasswordStrengthPolicy.MinimumLowerCaseCharacters = CInt(sqlReader("MinimumLowerCaseCharacters").ToString)
                    PasswordStrengthPolicy.MinimumNumericCharacters = CInt(sqlReader("MinimumNumericCharacters").ToString)
                    PasswordStrengthPolicy.MinimumSymbolCharacters = CInt(sqlReader("MinimumSymbolCharacters").ToString)
                    PasswordStrengthPolicy.MinimumUpperCaseCharacters = CInt(sqlReader("MinimumUpperCaseCharacters").ToString)
                    PasswordStrengthPolicy.PreferredPasswordLength = CInt(sqlReader("PreferredPasswordLength").ToString)
                    ' A bit column's ToString gives "True" or "False", which CBool reads back.
                    PasswordStrengthPolicy.RequiresUpperAndLowerCase = CBool(sqlReader("RequiresUpperAndLowerCase").ToString)
                    PasswordStrengthPolicy.PasswordStrengthPolicyID = CInt(sqlReader("PasswordStrengthPolicyID").ToString)
                    PasswordStrengthPolicy.CalculationWeightings = sqlReader("CalculationWeightings").ToString
                    PasswordStrengthPolicy.PasswordStrengthCompliance = CInt(sqlReader("PasswordStrengthCompliance").ToString)
                    PasswordStrengthPolicy.ComplianceMandatory = CBool(sqlReader("ComplianceMandatory").ToString)
                    PasswordStrengthPolicies.Add(PasswordStrengthPolicy)

                End While
            Else
                ' Return a 404 (Not Found) error to the API caller
                ShowHttpResponseMessage(System.Net.HttpStatusCode.NotFound, String.Format("PasswordStrengthPolicyID '{0}' Not Found in the Database.", PasswordStrengthPolicyID), True)
            End If
            sqlReader.Dispose()
        End Using

        Return PasswordStrengthPolicies
    End Function

    ''' <summary>
    ''' Same mapping as QueryPasswordStrengthPolicy, reached through the list's
    ''' PasswordStrengthPolicyID; a missing list or policy returns an empty list with no 404.
    ''' </summary>
    Public Shared Function QueryPasswordStrengthPolicyByPasswordListID(ByVal PasswordListID As Integer) As IEnumerable(Of PasswordStrengthPolicy)

        Dim strSQL As String = ""
        Dim PasswordStrengthPolicies As New List(Of PasswordStrengthPolicy)

        Using sqlConnection1 As New SqlClient.SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings.Item("PasswordstateConnectionString").ConnectionString)
            ' Open the connection
            sqlConnection1.Open()

            strSQL = "SELECT * FROM [PasswordStrengthPolicies] "
            ' SELECT * over the join returns PasswordStrengthPolicyID from both tables; reading by
            ' name takes the first, and the join condition makes both equal.
            strSQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordStrengthPolicyID = PasswordStrengthPolicies.PasswordStrengthPolicyID "
            strSQL += "WHERE PasswordLists.PasswordListID = @PasswordListID"

            ' Build the SqlCommand object
            Dim sqlCmd As New SqlClient.SqlCommand(strSQL, sqlConnection1)
            sqlCmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            ' Execute the DataReader and check for a row count ...
            Dim sqlReader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows() Then

                While sqlReader.Read()
                    ' and output the database results ...
                    Dim PasswordStrengthPolicy As New PasswordStrengthPolicy()

                    PasswordStrengthPolicy.PasswordStrengthPolicyID = CInt(sqlReader("PasswordStrengthPolicyID"))
                    PasswordStrengthPolicy.PolicyName = sqlReader("PolicyName").ToString
                    PasswordStrengthPolicy.PolicyDescription = sqlReader("PolicyDescription").ToString
                    PasswordStrengthPolicy.MinimumLowerCaseCharacters = CInt(sqlReader("MinimumLowerCaseCharacters").ToString)
                    PasswordStrengthPolicy.MinimumNumericCharacters = CInt(sqlReader("MinimumNumericCharacters").ToString)
                    PasswordStrengthPolicy.MinimumSymbolCharacters = CInt(sqlReader("MinimumSymbolCharacters").ToString)
                    PasswordStrengthPolicy.MinimumUpperCaseCharacters = CInt(sqlReader("MinimumUpperCaseCharacters").ToString)
                    PasswordStrengthPolicy.PreferredPasswordLength = CInt(sqlReader("PreferredPasswordLength").ToString)
                    PasswordStrengthPolicy.RequiresUpperAndLowerCase = CBool(sqlReader("RequiresUpperAndLowerCase").ToString)
                    PasswordStrengthPolicy.PasswordStrengthPolicyID = CInt(sqlReader("PasswordStrengthPolicyID").ToString)
                    PasswordStrengthPolicy.CalculationWeightings = sqlReader("CalculationWeightings").ToString
                    PasswordStrengthPolicy.PasswordStrengthCompliance = CInt(sqlReader("PasswordStrengthCompliance").ToString)
                    PasswordStrengthPolicy.ComplianceMandatory = CBool(sqlReader("ComplianceMandatory").ToString)
                    PasswordStrengthPolicies.Add(PasswordStrengthPolicy)

                End While

            End If

            sqlReader.Dispose()
        End Using

        Return PasswordStrengthPolicies

    End Function

    ''' <summary>
    ''' Returns the string "True" when the password hits an entry in badPasswordsArray and an empty
    ''' string otherwise, the opposite polarity of QueryBadPassword's Boolean. The same
    ''' SystemSettings flag picks whole-string or substring comparison, both case-insensitive.
    ''' </summary>
    Public Shared Function CheckForBadPasswords(ByVal badPasswordsArray As System.Collections.ArrayList, ByVal strPassword As String) As String

        Dim boolResult As String = ""

        ' Lowercased once here so each entry only needs its own LCase.
        strPassword = LCase(strPassword)

        If SystemSettings.UseRegExMatchingBadPasswords = False Then

            For Each item As String In badPasswordsArray

                If LCase(item) = strPassword Then
                    ' Check if the password matches 1 of the bad passwords specified
                    boolResult = "True"
                    ' Stops at the first hit, since one is enough to decide the result.
                    Exit For
                End If

            Next

        Else

            For Each item As String In badPasswordsArray

                ' An empty entry is contained in every string, so it flags any password; the
                ' longest-first order from ReturnBadPasswordsArray does not change the outcome.
                If strPassword.Contains(LCase(item)) = True Then
                    ' Check if the password matches 1 of the bad passwords specified
                    boolResult = "True"
                    Exit For
                End If

            Next

        End If

        Return boolResult

    End Function

#End Region

End Class
