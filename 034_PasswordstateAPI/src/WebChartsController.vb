Imports System.Data.SqlClient
Imports System.Web.Http
Imports PasswordstateAPI.Passwordstate
Imports System.Net
Imports System.Net.Http
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.Data
Imports System.Data.OleDb

''' <summary>
''' Web API controller whose fourteen actions each return a list of chart points built from SQL
''' Server queries, plus shared helpers that work out which password lists a user can see. Every
''' action first turns each ¿ in the caller id back into a backslash. The first four actions always
''' compare the APIKey header with the user's stored key; the other ten skip that check for one
''' fixed emergency-access identifier. Each action opens its own connection from the configured
''' connection string, lets Using close it, and then shapes and returns the series.
''' </summary>
Public Class WebChartsController
    Inherits System.Web.Http.ApiController

    ''' <summary>
    ''' Routed by the action name PasswordStrength. It decrypts every non-deleted password in one
    ''' list, places each in one of five strength bands, and returns each band's share as a whole
    ''' percentage, leaving out bands at zero percent. id is the user whose key and list access are
    ''' checked, and PasswordListID selects the list.
    ''' </summary>
    <ActionName("PasswordStrength")>
    Public Function GetPasswordStrengthChart(id As String, PasswordListID As String) As IEnumerable(Of PasswordStrengthChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")

        ' Score from Common.GetPasswordStrength for the current password. Only the values 0 to 4
        ' are counted below; any other score adds to no band.
        Dim Result As Integer = 0
        ' Raw per-band counts. Each is incremented once for every password that lands in its band,
        ' and they persist across rows, so the sums below reflect every row read so far.
        Dim PasswordScoreVeryPoor As Integer = 0
        Dim PasswordScoreWeak As Integer = 0
        Dim PasswordScoreAverage As Integer = 0
        Dim PasswordScoreStrong As Integer = 0
        Dim PasswordScoreExcellent As Integer = 0
        Dim strPasswordTemp As String = ""

        ' Band percentages. They are recomputed after every row, so after the loop they hold the
        ' shares for the whole list, and they stay 0 when the query returns no rows.
        Dim TotalPasswords As Integer = 0
        Dim TotalVeryPoorPasswords As Integer = 0
        Dim TotalWeakPasswords As Integer = 0
        Dim TotalAveragePasswords As Integer = 0
        Dim TotalStrongPasswords As Integer = 0
        Dim TotalExcellentPasswords As Integer = 0
        ' Filled only when the bad-password setting is anything other than "5"; otherwise it stays
        ' empty and is never consulted.
        Dim BadPasswordPolicyMatch As ArrayList = New ArrayList()


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If Not Request.Headers.Contains("APIKey") Then
            ' When no APIKey header is present, a 401 with the generic message is raised through
            ' Common.ShowHttpResponseMessage.
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
        End If
        ' HttpHeaders.GetValues throws InvalidOperationException for a header name that is absent,
        ' so this line depends on the header existing. FirstOrDefault keeps only the first value
        ' when the header was sent more than once.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        ' The key stored for the user named by id (after the backslash restore) is compared with
        ' the header value. A mismatch sends a 401 whose message ends with the id.
        If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct." & id), False)
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        If Not UserCanAccessPasswordList(id, PasswordListID) Then
            ' Access is decided by UserCanAccessPasswordList, which counts ACL rows granting the
            ' list to the user directly or through a security group. With none, the caller gets a
            ' 403 and an empty series.
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, "You do not have access to the specified Password List.", False)
            Return New List(Of PasswordStrengthChart)
        End If

        ' Policies that apply to this list; only element 0 is read below. Once any password
        ' reaches GetPasswordStrength the list must hold at least one entry, since indexing an
        ' empty List throws ArgumentOutOfRangeException.
        Dim PasswordStrengthPolicies As New List(Of PasswordStrengthPolicy)
        PasswordStrengthPolicies = Common.QueryPasswordStrengthPolicyByPasswordListID(PasswordListID)

        ' The setting is compared as text against "5". Any other value loads the bad-password
        ' entries here and turns on the per-password check inside the loop.
        If SystemSettings.BadPasswordStrengthIndicator <> "5" Then
            BadPasswordPolicyMatch = Common.ReturnBadPasswordsArray()
        End If

        ' Connection used only for the password query; Using closes it even when decryption or
        ' scoring throws part way through.
        Using cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cn.Open()

            Dim SqlQuery As String = ""
            ' Selects the id and stored value of each password in the list whose Deleted flag is
            ' 0. The inner join drops passwords whose list row is absent from PasswordLists.
            SqlQuery = "SELECT Passwords.PasswordID, Passwords.Password "
            SqlQuery += "FROM [Passwords] "
            SqlQuery += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SqlQuery += "WHERE (Passwords.PasswordListID = @PasswordListID) AND (Passwords.Deleted = 0)"

            Dim cmd As New SqlCommand(SqlQuery, cn)
            ' A CommandTimeout of 0 makes ADO.NET wait without limit, so a slow read of a large
            ' list is not cut off.
            cmd.CommandTimeout = 0
            ' The list id travels as a bound parameter, not as part of the SQL text.
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            ' Rows are read forward-only while the connection stays open; the reader is disposed
            ' explicitly once the loop ends.
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            If reader.HasRows Then
                Do While reader.Read

                    ' Each stored value goes through Common.CheckNullByte and then
                    ' Crypto.AES_Decrypt. The result is passed, with the table name, key column,
                    ' row id and column name, to Common.ExtractPasswordValue, and what comes back
                    ' is the text both the bad-password check and the scorer work on.
                    strPasswordTemp = Common.ExtractPasswordValue("Passwords", "PasswordID", reader.Item("PasswordID"), "Password", Crypto.AES_Decrypt(Common.CheckNullByte(reader.Item("Password"))))

                    ' Taken when the bad-password check is on; the outer Else scores every
                    ' password from the policy alone.
                    If SystemSettings.BadPasswordStrengthIndicator <> "5" Then

                        ' A non-empty string back from Common.CheckForBadPasswords counts as a
                        ' match. The password then skips strength scoring and goes into whichever
                        ' band the setting names.
                        If Common.CheckForBadPasswords(BadPasswordPolicyMatch, strPasswordTemp.ToString()) <> "" Then
                            ' The text setting is converted to a number for these Case values: "0"
                            ' sends every matched password to Very Poor and "1" to Weak. A value
                            ' outside 0 to 4 puts it in no band, so it is left out of
                            ' TotalPasswords as well.
                            Select Case SystemSettings.BadPasswordStrengthIndicator
                                Case 0
                                    PasswordScoreVeryPoor = PasswordScoreVeryPoor + 1
                                Case 1
                                    PasswordScoreWeak = PasswordScoreWeak + 1
                                Case 2
                                    PasswordScoreAverage = PasswordScoreAverage + 1
                                Case 3
                                    PasswordScoreStrong = PasswordScoreStrong + 1
                                Case 4
                                    PasswordScoreExcellent = PasswordScoreExcellent + 1
                            End Select

                        Else
                            ' Strength is computed from the password and the first policy's
                            ' weightings, preferred length, minimum lower-case, numeric, symbol
                            ' and upper-case counts, and mixed-case requirement. The 0 to 4 result
                            ' maps to the bands below.
                            Result = Common.GetPasswordStrength(strPasswordTemp.ToString(), _
                                                                PasswordStrengthPolicies(0).CalculationWeightings, _
                                                                PasswordStrengthPolicies(0).PreferredPasswordLength, _
                                                                PasswordStrengthPolicies(0).MinimumLowerCaseCharacters, _
                                                                PasswordStrengthPolicies(0).MinimumNumericCharacters, _
                                                                PasswordStrengthPolicies(0).MinimumSymbolCharacters, _
                                                                PasswordStrengthPolicies(0).MinimumUpperCaseCharacters, _
                                                                PasswordStrengthPolicies(0).RequiresUpperAndLowerCase)

                            ' Same score-to-band mapping as the other two Select blocks in this
                            ' loop, so a change to the band scale has to be made in all three.
                            Select Case Result
                                Case 0
                                    PasswordScoreVeryPoor = PasswordScoreVeryPoor + 1
                                Case 1
                                    PasswordScoreWeak = PasswordScoreWeak + 1
                                Case 2
                                    PasswordScoreAverage = PasswordScoreAverage + 1
                                Case 3
                                    PasswordScoreStrong = PasswordScoreStrong + 1
                                Case 4
                                    PasswordScoreExcellent = PasswordScoreExcellent + 1
                            End Select
                        End If
                    Else
                        ' Path taken when the setting is "5": there is no bad-password lookup, so
                        ' each password's band comes only from its policy score.
                        Result = Common.GetPasswordStrength(strPasswordTemp.ToString(), _
                                                            PasswordStrengthPolicies(0).CalculationWeightings, _
                                                            PasswordStrengthPolicies(0).PreferredPasswordLength, _
                                                            PasswordStrengthPolicies(0).MinimumLowerCaseCharacters, _
                                                            PasswordStrengthPolicies(0).MinimumNumericCharacters, _
                                                            PasswordStrengthPolicies(0).MinimumSymbolCharacters, _
                                                            PasswordStrengthPolicies(0).MinimumUpperCaseCharacters, _
                                                            PasswordStrengthPolicies(0).RequiresUpperAndLowerCase)

                        Select Case Result
                            Case 0
                                PasswordScoreVeryPoor = PasswordScoreVeryPoor + 1
                            Case 1
                                PasswordScoreWeak = PasswordScoreWeak + 1
                            Case 2
                                PasswordScoreAverage = PasswordScoreAverage + 1
                            Case 3
                                PasswordScoreStrong = PasswordScoreStrong + 1
                            Case 4
                                PasswordScoreExcellent = PasswordScoreExcellent + 1
                        End Select
                    End If
                    '' End of Bad Password Check'

                    TotalPasswords = PasswordScoreVeryPoor + PasswordScoreWeak + PasswordScoreAverage + PasswordScoreStrong + PasswordScoreExcellent

                    ' Example: after three rows with one Weak and two Strong, TotalPasswords is 3,
                    ' Weak becomes CInt(33.33) = 33 and Strong becomes CInt(66.67) = 67. CInt
                    ' rounds halves to even, so 1 of 8 gives 12.5 and then 12. Three equal bands
                    ' give 33 each, which sums to 99, not 100.
                    TotalVeryPoorPasswords = CInt((PasswordScoreVeryPoor / TotalPasswords) * 100)
                    TotalWeakPasswords = CInt((PasswordScoreWeak / TotalPasswords) * 100)
                    TotalAveragePasswords = CInt((PasswordScoreAverage / TotalPasswords) * 100)
                    TotalStrongPasswords = CInt((PasswordScoreStrong / TotalPasswords) * 100)
                    TotalExcellentPasswords = CInt((PasswordScoreExcellent / TotalPasswords) * 100)

                Loop
            End If
            ' Disposing the reader ends the result set before the Using block closes the
            ' connection.
            reader.Dispose()

        End Using

        ' Result series. It stays empty when every band rounds to 0 percent, which includes a list
        ' with no passwords.
        Dim charts As New List(Of PasswordStrengthChart)
        ' The empty Then branch adds nothing when all five percentages are 0; only the Else fills
        ' the chart.
        If TotalVeryPoorPasswords = 0 And TotalWeakPasswords = 0 And TotalAveragePasswords = 0 And TotalStrongPasswords = 0 And TotalExcellentPasswords = 0 Then
        Else
            ' This first instance is used only by Very Poor. Every later band creates a fresh
            ' object before filling it, so an entry already added is never changed afterwards.
            Dim paired As New PasswordStrengthChart()
            ' A band appears only when its rounded share is non-zero. One Very Poor password among
            ' 300 gives CInt(0.33) = 0, so that band is omitted even though such a password
            ' exists.
            If TotalVeryPoorPasswords <> 0 Then
                paired.StrengthType = "Very Poor"
                paired.Value = CInt(TotalVeryPoorPasswords)
                charts.Add(paired)
            End If
            If TotalWeakPasswords <> 0 Then
                paired = New PasswordStrengthChart()
                paired.StrengthType = "Weak"
                paired.Value = CInt(TotalWeakPasswords)
                charts.Add(paired)
            End If
            If TotalAveragePasswords <> 0 Then
                paired = New PasswordStrengthChart()
                paired.StrengthType = "Average"
                paired.Value = CInt(TotalAveragePasswords)
                charts.Add(paired)
            End If
            If TotalStrongPasswords <> 0 Then
                paired = New PasswordStrengthChart()
                paired.StrengthType = "Strong"
                paired.Value = CInt(TotalStrongPasswords)
                charts.Add(paired)
            End If
            If TotalExcellentPasswords <> 0 Then
                paired = New PasswordStrengthChart()
                paired.StrengthType = "Excellent"
                paired.Value = CInt(TotalExcellentPasswords)
                charts.Add(paired)
            End If

        End If

        ' Bands come back in fixed order from Very Poor to Excellent, each Value a whole
        ' percentage.
        Return charts
    End Function

    ''' <summary>
    ''' Routed as TopActivity. It lists up to five users with the most audit records against one
    ''' password list over the last 30 days, highest count first, after the same key and list-access
    ''' checks as the strength chart.
    ''' </summary>
    <ActionName("TopActivity")>
    Public Function GetTopActivityChart(id As String, PasswordListID As String) As IEnumerable(Of TopActivityChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If Not Request.Headers.Contains("APIKey") Then
            ' If the APIKey header is missing, the 401 goes out through the shared helper before
            ' any key is read.
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
        End If
        ' Needs the header to exist, because GetValues throws for an absent name; only the first
        ' value of a repeated header is used.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        ' The stored key for the restored id is compared with the header. Unlike the strength
        ' action, this 401 message does not carry the id.
        If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        If Not UserCanAccessPasswordList(id, PasswordListID) Then
            ' 403 when no ACL row grants the list to the user or to any group the user belongs to;
            ' the caller receives an empty series.
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, "You do not have access to the specified Password List.", False)
            Return New List(Of TopActivityChart)
        End If

        ' Filled in the order SQL Server returns rows, so the busiest user comes first.
        Dim chart As New List(Of TopActivityChart)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            Dim SqlQuery As String = ""
            ' TOP 5 together with ORDER BY ActivityCount DESC keeps the five largest counts. There
            ' is no further sort key, so SQL Server settles ties at fifth place in no fixed order.
            SqlQuery = "SELECT TOP 5 UserID, FirstName, Surname, COUNT(UserID) As ActivityCount "
            SqlQuery += "FROM [Auditing] "
            ' The 30-day window is measured back from GETDATE(), the database server's clock, and
            ' includes the time of day.
            SqlQuery += "WHERE (PasswordListID = @PasswordListID) AND (AuditDate >= DATEADD(day, -30, GetDate())) "
            ' Names are grouped along with UserID, so one user appears twice if their audit rows
            ' carry two different spellings of their name.
            SqlQuery += "GROUP BY UserID, FirstName, Surname "
            SqlQuery += "ORDER BY ActivityCount DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0
            command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim reader As SqlDataReader = command.ExecuteReader()
            If reader.HasRows Then
                While reader.Read
                    Dim pair As New TopActivityChart()
                    ' Id and names are copied as text; a database NULL becomes an empty string
                    ' through DBNull.ToString.
                    pair.UserID = reader.Item("UserID").ToString()
                    pair.FirstName = reader.Item("FirstName").ToString()
                    pair.Surname = reader.Item("Surname").ToString()
                    ' ActivityCount comes straight from COUNT over grouped rows, so it is at least
                    ' 1 for every returned user.
                    pair.Value = reader.Item("ActivityCount")
                    chart.Add(pair)
                End While
            End If
            reader.Dispose()

        End Using

        ' Up to five entries; none when the list had no audit records in the window.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as HomePageStatistics. It returns monthly audit counts for the caller's visible lists
    ''' as two series: all users, and the caller alone as "My Events". When there is too little data
    ''' it returns a single "No Data" point instead. PasswordListID "0" means every list the user
    ''' can see; any other id means that list and the lists nested beneath it.
    ''' </summary>
    <ActionName("HomePageStatistics")>
    Public Function GetHomePageChart(id As String, PasswordListID As String) As IEnumerable(Of HomePageChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If Not Request.Headers.Contains("APIKey") Then
            ' A missing APIKey header is answered with a 401 through the shared helper.
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
        End If
        ' GetValues throws if the header is absent; the first value is taken when it repeats.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        ' The header must equal the key stored for the restored id, or a 401 is sent.
        If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        PasswordListsToSearch = DetermineAllPasswordListIDValues(id, PasswordListID)

        ' Reused for both queries; each block below replaces the whole text before executing it.
        Dim SqlQuery As String = ""
        ' Columns added without a type default to String, so dates, years and counts are held as
        ' text. The merge below compares LastDateMonth through these text forms.
        Dim ChartResultsTable As New DataTable
        ChartResultsTable.Columns.Add("LastDateMonth")
        ChartResultsTable.Columns.Add("Year")
        ChartResultsTable.Columns.Add("Month")
        ChartResultsTable.Columns.Add("Count")
        ChartResultsTable.Columns.Add("QueryType")

        ' Same five columns as ChartResultsTable, so rows can be copied across with a zero count.
        Dim ChartResultsTableMyAuditLogs As New DataTable
        ChartResultsTableMyAuditLogs.Columns.Add("LastDateMonth")
        ChartResultsTableMyAuditLogs.Columns.Add("Year")
        ChartResultsTableMyAuditLogs.Columns.Add("Month")
        ChartResultsTableMyAuditLogs.Columns.Add("Count")
        ChartResultsTableMyAuditLogs.Columns.Add("QueryType")

        ' Receives the sorted table produced by Common.SortDataTable.
        Dim OutputDataTable As DataTable
        Dim paired As HomePageChart

        ' Gets the all-users points first, in query order, and then the sorted "My Events" points,
        ' so a client can split the list by QueryType.
        Dim chart As New List(Of HomePageChart)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' TOP 12 over rows sorted newest first keeps the twelve most recent year-month groups
            ' that have any audit record. Months with no activity are absent rather than zero.
            SqlQuery = "SELECT TOP 12 YEAR(AuditDate) AS 'Year', MONTH(AuditDate) AS 'Month', COUNT(AuditID) AS Count "
            SqlQuery += "FROM [Auditing] "
            SqlQuery += "WHERE (Auditing.PasswordListID IN "
            ' PasswordListsToSearch is a comma-separated id list such as "4,7,9", or "0" when
            ' nothing matched, assembled by DetermineAllPasswordListIDValues from ids its query
            ' returned. It is inserted into the SQL text directly.
            SqlQuery = SqlQuery + "(" + PasswordListsToSearch + ") "
            SqlQuery += ") "
            SqlQuery += "GROUP BY YEAR(AuditDate), MONTH(AuditDate) "
            SqlQuery += "ORDER BY YEAR(AuditDate) DESC, MONTH(AuditDate) DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0
            ' This command has no parameters; everything variable is already in the text.
            Dim reader As SqlDataReader = command.ExecuteReader()
            If reader.HasRows Then
                While reader.Read
                    ' Builds the month's last day as year-month-day text and converts it to Date
                    ' under the current culture. Month 2 of a leap year gives day 29 and month 4
                    ' gives day 30, since DaysInMonth supplies the day.
                    Dim tempDate As Date = reader.Item("Year") & "-" & reader.Item("Month") & "-" & DateTime.DaysInMonth(reader.Item("Year"), reader.Item("Month"))
                    ' "MMM" yields the current culture's abbreviated month name, for example Feb
                    ' in English.
                    Dim tempMonth As String = tempDate.ToString("MMM")
                    Dim tempYear As String = reader.Item("Year").ToString()
                    Dim tempCount As String = reader.Item("Count").ToString()

                    paired = New HomePageChart()
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = tempMonth
                    paired.YearValue = tempYear
                    paired.Value = tempCount
                    ' Points from this query are tagged as the all-users series and added to the
                    ' result straight away.
                    paired.QueryType = "All Users Events"
                    chart.Add(paired)

                    ' The same month is also kept in ChartResultsTable, so the merge can add a
                    ' zero "My Events" entry for any month in which the caller had no activity.
                    ChartResultsTable.Rows.Add(New Object() {tempDate, tempYear, tempMonth, tempCount, "All Users Events"})
                End While
            End If
            reader.Dispose()

        End Using


        ' Second connection, for the caller-only query; the first was closed when its Using block
        ' ended.
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Same monthly grouping, narrowed by UserID. TOP 12 here picks the caller's own twelve
            ' most recent active months, which need not be the months the all-users query kept.
            SqlQuery = "SELECT TOP 12 YEAR(AuditDate) AS 'Year', MONTH(AuditDate) AS 'Month', COUNT(AuditID) AS Count "
            SqlQuery += "FROM [Auditing] "
            SqlQuery += "WHERE (Auditing.PasswordListID In "
            SqlQuery = SqlQuery + "(" + PasswordListsToSearch + ") "
            SqlQuery += ") "
            ' Unlike the list ids, the user filter is bound as @UserID and receives the id after
            ' the backslash restore.
            SqlQuery += "AND (Auditing.UserID = @UserID) "
            SqlQuery += "GROUP BY YEAR(AuditDate), MONTH(AuditDate) "
            SqlQuery += "ORDER BY YEAR(AuditDate) DESC, MONTH(AuditDate) DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0
            command.Parameters.AddWithValue("@UserID", id)

            Dim reader As SqlDataReader = command.ExecuteReader()
            If reader.HasRows Then
                While reader.Read
                    Dim tempDate As Date = reader.Item("Year") & "-" & reader.Item("Month") & "-" & DateTime.DaysInMonth(reader.Item("Year"), reader.Item("Month"))
                    Dim tempMonth As String = tempDate.ToString("MMM")
                    Dim tempYear As String = reader.Item("Year").ToString()
                    Dim tempCount As String = reader.Item("Count").ToString()

                    ' Caller rows go only into the table, not straight into chart, because they
                    ' are merged and sorted first.
                    ChartResultsTableMyAuditLogs.Rows.Add(New Object() {tempDate, tempYear, tempMonth, tempCount, "My Events"})
                End While
            End If
            reader.Dispose()

        End Using

        ' For each all-users month whose LastDateMonth text is absent from the caller's table, a
        ' row with Count "0" is added. Example: all users were active in months 3 and 4 but the
        ' caller only in 4, so a zero entry for month 3 appears.
        For Each objResult As DataRow In ChartResultsTable.Rows
            ' The lookup compares the ToString of the stored text. Both tables received dates
            ' built by the same expression, so the same month gives the same string.
            If Common.QueryValueExistsInDataTable(ChartResultsTableMyAuditLogs, "LastDateMonth", objResult.Item("LastDateMonth").ToString()) = False Then
                ChartResultsTableMyAuditLogs.Rows.Add(New Object() {objResult.Item("LastDateMonth"), objResult.Item("Year"), objResult.Item("Month"), "0", "My Events"})
            End If
        Next

        ' Sorting is delegated to Common.SortDataTable on LastDateMonth, descending, and its
        ' result is what the next loop reads.
        OutputDataTable = Common.SortDataTable(ChartResultsTableMyAuditLogs, "LastDateMonth", "DESC")

        ' Each sorted row becomes a "My Events" point, with the text columns converted into the
        ' HomePageChart properties by implicit VB conversion.
        For Each objResult As DataRow In OutputDataTable.Rows
            paired = New HomePageChart()
            paired.LastDateMonth = objResult.Item("LastDateMonth")
            paired.MonthValue = objResult.Item("Month")
            paired.YearValue = objResult.Item("Year")
            paired.Value = objResult.Item("Count")
            paired.QueryType = "My Events"
            chart.Add(paired)
        Next

        ' The three tables are released here, as none is needed once the points are copied out.
        OutputDataTable.Dispose()
        ChartResultsTable.Dispose()
        ChartResultsTableMyAuditLogs.Dispose()


        ' With n all-users months the list holds n points, plus at least n caller points after the
        ' merge. So two or fewer means at most one month of activity: activity in a single month
        ' gives 1 + 1 = 2, and the whole list is replaced.
        If chart.Count <= 2 Then
            chart.Clear()
            Dim paired1 As New HomePageChart()
            ' The single replacement point carries a fixed placeholder date, empty month and year,
            ' Value "1" and QueryType "No Data", in place of a sparse chart.
            paired1.LastDateMonth = "2013-01-30"
            paired1.MonthValue = ""
            paired1.YearValue = ""
            paired1.Value = "1"
            paired1.QueryType = "No Data"
            chart.Add(paired1)

        End If

        ' Either the merged two-series list or the lone "No Data" point.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as RemoteSessionStatistics. It counts audit records whose Activity is exactly 'Remote
    ''' Session Connection', grouped per minute across the whole Auditing table, and keeps the
    ''' twelve most recent minutes. It takes no list id and checks only the API key.
    ''' </summary>
    <ActionName("RemoteSessionStatistics")>
    Public Function GetRemoteSessionChart(id As String) As IEnumerable(Of RemoteSessionChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If Not Request.Headers.Contains("APIKey") Then
            ' The header presence check works as in the other actions: a 401 goes out through the
            ' shared helper.
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An Error has occurred trying To validate the API Key required To retrieve charting data. Please check If the user's API Key value has been specified, and is correct."), False)
        End If
        ' Reading the header depends on it being present; only its first value counts.
        Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

        ' A mismatch between the header and the key stored for the restored id yields a 401.
        If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim chart As New List(Of RemoteSessionChart)
        ' One connection for the single query, closed by Using after the reader is disposed.
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            Dim SqlQuery As String = ""
            ' DATEDIFF(minute, 0, AuditDate) counts whole minutes from the base date and DATEADD
            ' adds them back, truncating to the minute. A time of 14:07:45 becomes 14:07:00, so
            ' every session started in that minute shares one Interval.
            SqlQuery = "SELECT TOP 12 DATEADD(minute, DateDiff(minute, 0, Auditing.AuditDate), 0) AS Interval, MONTH(Auditing.AuditDate) AS 'Month', Count(Auditing.AuditID) AS RemoteSessionCount "
            SqlQuery += "FROM [Auditing] "
            ' Only exact matches on this Activity text are counted.
            SqlQuery += "WHERE (Auditing.Activity = 'Remote Session Connection') "
            ' The month is grouped alongside the minute; it follows from the minute, so it never
            ' splits a group.
            SqlQuery += "GROUP BY DateAdd(minute, DateDiff(minute, 0, Auditing.AuditDate), 0), MONTH(Auditing.AuditDate)  "
            ' Ordering by Interval descending makes TOP 12 keep the latest minutes and lists them
            ' newest first.
            SqlQuery += "ORDER BY Interval DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0

            Dim reader As SqlDataReader = command.ExecuteReader()

            If reader.HasRows Then
                While reader.Read
                    Dim pair As New RemoteSessionChart()
                    ' Interval holds the minute-truncated date and time read from the row.
                    pair.Interval = reader.Item("Interval")
                    ' The text fields are derived from Interval: "MMM" gives the month
                    ' abbreviation, "dd" a two-digit day, and "H:mm" a 24-hour time without a
                    ' leading zero on the hour, such as 9:05 or 14:07.
                    pair.MonthValue = pair.Interval.ToString("MMM")
                    pair.DayValue = pair.Interval.ToString("dd")
                    pair.TimeValue = pair.Interval.ToString("H:mm")
                    ' Number of sessions in that minute, as text.
                    pair.Value = reader.Item("RemoteSessionCount").ToString()
                    chart.Add(pair)
                End While
            End If
            reader.Dispose()

        End Using

        ' Two or fewer minutes with sessions are replaced by one placeholder point, for instance
        ' when sessions were only ever logged in two distinct minutes.
        If chart.Count <= 2 Then
            chart.Clear()
            Dim paired As New RemoteSessionChart()
            ' Fixed placeholder date converted from text into Interval; the text fields stay blank
            ' and Value is "1".
            paired.Interval = "2013-01-30"
            paired.MonthValue = ""
            paired.DayValue = ""
            paired.TimeValue = ""
            paired.Value = "1"
            chart.Add(paired)

        End If

        ' Up to twelve points newest first, or the lone placeholder.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as AuditingChart. It returns monthly audit counts over the last Duration months,
    ''' optionally filtered by Platform and Activity, as Duration points from the current month
    ''' backwards. Months without records get zero, and Duration of 0 or less gives no points. The
    ''' values "All Platforms" and "All Activities" turn their filters off.
    ''' </summary>
    <ActionName("AuditingChart")>
    Public Function GetAuditingChart(id As String, Platform As String, ActivityType As String, Duration As Int32) As IEnumerable(Of HomePageChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If id.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Reached only when id, lowered, differs from the fixed emergency-access identifier.
            ' For that identifier neither the header's presence nor its value is checked.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Depends on the header existing, since GetValues throws otherwise; the first value is
            ' used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The stored key for the restored id must match the header, or a 401 is sent.
            If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Filled with one zero point per month before the query results are applied.
        Dim chart As New List(Of HomePageChart)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Counts audit records per year-month with no TOP, so every month touched by the
            ' window is returned.
            SqlQuery = "SELECT YEAR(AuditDate) AS 'Year', MONTH(AuditDate) AS 'Month', COUNT(AuditID) AS Count "
            SqlQuery += "FROM [Auditing] "
            ' The window starts Duration months before the database clock. For Duration 3 it
            ' reaches into the month three back, whose records match none of the three slots (the
            ' current month and the two before) and are dropped.
            SqlQuery += "WHERE (AuditDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
            ' The platform clause and its parameter are added under the same condition, so the
            ' text and the parameter collection always agree.
            If Platform <> "All Platforms" Then
                SqlQuery += "AND (Platform = @Platform) "
            End If
            ' Activity filter, compared exactly; the text "All Activities" leaves it out.
            If ActivityType <> "All Activities" Then
                SqlQuery += "AND (Auditing.Activity = @ActivityType) "
            End If
            SqlQuery += "GROUP BY YEAR(AuditDate), MONTH(AuditDate) "
            SqlQuery += "ORDER BY YEAR(AuditDate) DESC, MONTH(AuditDate) DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0
            ' Duration is bound as a number and negated inside DATEADD by the query itself.
            command.Parameters.AddWithValue("@Duration", Duration)
            If Platform <> "All Platforms" Then
                command.Parameters.AddWithValue("@Platform", Platform)
            End If
            If ActivityType <> "All Activities" Then
                command.Parameters.AddWithValue("@ActivityType", ActivityType)
            End If

            ' The reader is opened before the month slots are built; its rows are consumed only
            ' once the slots exist.
            Dim reader As SqlDataReader = command.ExecuteReader()

            ' Text for the last day of the current month, converted to Date inside the loop; month
            ' 4 gives day 30.
            Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

            ' Builds the slot for the month i months back. With Duration 0 or negative this loop
            ' and the matching loop below run zero times, and the chart comes back empty.
            For i = 0 To (Duration - 1)
                Dim pair As New HomePageChart
                ' Text-to-Date conversion under the current culture. The text starts in
                ' year-month-day form and later comes from Date.ToString, so parsing relies on the
                ' culture reading its own output.
                pair.LastDateMonth = CType(tempDate, Date)
                pair.MonthValue = pair.LastDateMonth.ToString("MMM")
                ' The slot's year and "MMM" abbreviation are the keys that query rows are matched
                ' on.
                pair.YearValue = Year(pair.LastDateMonth)
                pair.Value = 0
                ' Every slot carries the requested ActivityType as its label, including the text
                ' "All Activities".
                pair.QueryType = ActivityType
                chart.Add(pair)

                ' DateAdd steps back one calendar month and clamps the day to the shorter month.
                ' Day 31 of month 5 gives day 30 of month 4, then day 30 of month 3, so only the
                ' first slot is certain to be a month end, while month and year still step
                ' correctly.
                tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
            Next

            ' Each grouped row overwrites the count of the slot that has its year and month; rows
            ' outside the slots change nothing.
            If reader.HasRows Then
                While reader.Read
                    Dim MonthYear As String = reader.Item("Year") & "-" & reader.Item("Month") & "-" & DateTime.DaysInMonth(reader.Item("Year"), reader.Item("Month"))

                    For i = 0 To (Duration - 1)
                        ' The row's month number becomes a full name through MonthName, and its
                        ' first three letters are compared with the slot's "MMM" text. A match
                        ' needs the culture's abbreviation to equal those three letters, as with
                        ' Jan and Feb in English.
                        If reader.Item("Year") = chart(i).YearValue And Left(MonthName(reader.Item("Month")), 3) = chart(i).MonthValue Then
                            ' The count, as text, replaces the zero in the matching slot.
                            chart(i).Value = reader.Item("Count").ToString()
                        End If
                    Next
                End While
            End If
            reader.Dispose()

        End Using

        ' Slots come back newest first, one per requested month.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as AuditingChartSelfService. It builds the same monthly slot chart as AuditingChart,
    ''' but reads SS_Auditing instead of Auditing, with the same handling of Platform, ActivityType
    ''' and Duration.
    ''' </summary>
    <ActionName("AuditingChartSelfService")>
    Public Function GetAuditingChartSelfService(id As String, Platform As String, ActivityType As String, Duration As Int32) As IEnumerable(Of HomePageChart)

        '' Fix for domain\username
        id = id.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If id.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Skipped entirely for the fixed emergency-access identifier; otherwise a missing
            ' header leads to a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Requires the header, as GetValues throws when it is absent.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' A key mismatch for the restored id is answered with a 401.
            If Common.QueryUsersAPIKey(id) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' One zero-valued slot per month is added first, then overwritten by matching query rows.
        Dim chart As New List(Of HomePageChart)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            SqlQuery = "SELECT YEAR(AuditDate) AS 'Year', MONTH(AuditDate) AS 'Month', COUNT(AuditID) AS Count "
            ' Records are counted from SS_Auditing, with the same column names used against
            ' Auditing.
            SqlQuery += "FROM [SS_Auditing] "
            ' Window of Duration months back from the database clock; records from the partial
            ' oldest month fall outside every slot.
            SqlQuery += "WHERE (AuditDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
            ' The clause and its parameter share one condition, so the command never refers to an
            ' unbound name.
            If Platform <> "All Platforms" Then
                SqlQuery += "AND (Platform = @Platform) "
            End If
            ' Activity is matched exactly unless "All Activities" was requested.
            If ActivityType <> "All Activities" Then
                SqlQuery += "AND (Activity = @ActivityType) "
            End If
            SqlQuery += "GROUP BY YEAR(AuditDate), MONTH(AuditDate) "
            SqlQuery += "ORDER BY YEAR(AuditDate) DESC, MONTH(AuditDate) DESC"

            Dim command As New SqlCommand(SqlQuery, connection)
            command.CommandTimeout = 0
            ' The month count is bound as a number and negated inside DATEADD.
            command.Parameters.AddWithValue("@Duration", Duration)
            If Platform <> "All Platforms" Then
                command.Parameters.AddWithValue("@Platform", Platform)
            End If
            If ActivityType <> "All Activities" Then
                command.Parameters.AddWithValue("@ActivityType", ActivityType)
            End If

            Dim reader As SqlDataReader = command.ExecuteReader()

            ' Month-end text for the current month, the starting point for the newest slot.
            Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

            ' Duration slots, newest first; there are none when Duration is 0 or less.
            For i = 0 To (Duration - 1)
                Dim pair As New HomePageChart
                pair.LastDateMonth = CType(tempDate, Date)
                pair.MonthValue = pair.LastDateMonth.ToString("MMM")
                pair.YearValue = Year(pair.LastDateMonth)
                pair.Value = 0
                pair.QueryType = ActivityType
                chart.Add(pair)

                ' One calendar month back per slot, with the day clamped to the shorter month.
                tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
            Next

            If reader.HasRows Then
                While reader.Read
                    Dim MonthYear As String = reader.Item("Year") & "-" & reader.Item("Month") & "-" & DateTime.DaysInMonth(reader.Item("Year"), reader.Item("Month"))

                    ' Every slot is tested against each returned row.
                    For i = 0 To (Duration - 1)
                        ' Year plus three-letter month name decide the slot, which depends on the
                        ' culture's abbreviations being those three letters.
                        If reader.Item("Year") = chart(i).YearValue And Left(MonthName(reader.Item("Month")), 3) = chart(i).MonthValue Then
                            chart(i).Value = reader.Item("Count").ToString()
                        End If
                    Next
                End While
            End If
            reader.Dispose()

        End Using

        ' Duration points newest first, zero where no row matched.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as TotalUsersVSEnrolled. It reads daily snapshots from SS_Statistics and returns two
    ''' series, "Enrolled Users" and "Total Users". Duration 0 means the current month day by day, 1
    ''' the last 30 days day by day, and anything above 1 one point per month for Duration months; a
    ''' negative Duration matches no branch and returns an empty list.
    ''' </summary>
    <ActionName("TotalUsersVSEnrolledUsers")>
    Public Function GetTotalUsersVSEnrolledUsersReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Checked only for ids other than the fixed emergency-access identifier; a missing
            ' header leads to a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Requires the header to exist; the first value is used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The stored key for the restored ID must equal the header, or a 401 is sent.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' For Duration 0 and 1 the two series are interleaved snapshot by snapshot. For larger
        ' values all Enrolled points come first and then all Total points.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current-month branch; the three Duration branches are mutually exclusive.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, TotalUsers, TotalEnrolledUsers "
                SqlQuery += "FROM [SS_Statistics] "
                ' DATEDIFF(month, 0, GETDATE()) counts whole months since the base date and
                ' DATEADD adds them back to it, giving midnight on the first day of the current
                ' month.
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        ' Each snapshot yields two points with the same date: enrolled users
                        ' first, then total users.
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        ' Daily points are labelled with the month abbreviation and two-digit day.
                        ' YearValue is the text "0" because the label already identifies the day.
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("TotalEnrolledUsers").ToString()
                        paired.QueryType = "Enrolled Users"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("TotalUsers").ToString()
                        paired2.QueryType = "Total Users"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' 30-day branch; the window starts 30 days before the database clock, so it can span
            ' two calendar months.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, TotalUsers, TotalEnrolledUsers "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("TotalEnrolledUsers").ToString()
                        paired.QueryType = "Enrolled Users"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("TotalUsers").ToString()
                        paired2.QueryType = "Total Users"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch: pre-filled zero slots for both series, then overwritten by one
            ' snapshot per month.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.TotalUsers, st.TotalEnrolledUsers, "
                ' ROW_NUMBER restarts for each year-month and numbers newest first, so RowRank 1
                ' marks the latest snapshot of each month.
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                ' The date filter applies after ranking, so a month contributes only its latest
                ' snapshot, and only if that snapshot falls inside the window.
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' Bound as Duration - 1. For Duration 6 the window starts 5 months back, which
                    ' together with the current month covers the six slots.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                ' Last day of the current month as text; it starts the Enrolled Users half.
                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Slots 0 to Duration - 1 form the Enrolled Users half, newest month first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    ' The text converts to LastDateMonth's date type by implicit VB conversion.
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Enrolled Users"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                ' Reset so the Total Users half walks the same months in the same order.
                tempDate = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Slots Duration to 2*Duration - 1 form the Total Users half; slot Duration + k
                ' covers the same month as slot k.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Total Users"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                ' Rows arrive oldest first, but each is matched by year and month, so their order
                ' does not affect the result.
                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        For i = 0 To (Duration - 1)
                            ' The first half receives TotalEnrolledUsers for the row's month,
                            ' matched on year and three-letter month name.
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("TotalEnrolledUsers").ToString()
                            End If
                        Next

                        ' The same test over the second half, which receives TotalUsers; with
                        ' Duration 3 the indexes checked are 3, 4 and 5.
                        For i = Duration To ((Duration * 2) - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("TotalUsers").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Interleaved daily pairs for Duration 0 or 1, two halves of Duration points for larger
        ' values.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as UnlocksPortalVSAdmin. It follows the same three-way Duration scheme as
    ''' TotalUsersVSEnrolled, with AccountUnlocksPortal reported as "Portal Unlocks" and
    ''' AccountUnlocksAdmin as "Admin Unlocks".
    ''' </summary>
    <ActionName("UnlocksPortalVSAdmin")>
    Public Function GetUnlocksPortalVSAdminReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Only for ids other than the fixed emergency-access identifier; a missing header
            ' leads to a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' GetValues needs the header to be present; the first value is used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' A header that does not match the stored key yields a 401.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Portal and admin points share this list; their arrangement depends on the Duration
        ' branch.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current month day by day, portal point before admin point for each snapshot.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountUnlocksPortal, AccountUnlocksAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                ' Start of the current calendar month on the database clock.
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Portal unlock count for the snapshot date, as text.
                        paired.Value = reader.Item("AccountUnlocksPortal").ToString()
                        paired.QueryType = "Portal Unlocks"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("AccountUnlocksAdmin").ToString()
                        ' Admin unlock count for the same date, added right after the portal
                        ' point.
                        paired2.QueryType = "Admin Unlocks"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' Rolling 30-day branch, laid out like the current-month branch.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountUnlocksPortal, AccountUnlocksAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountUnlocksPortal").ToString()
                        paired.QueryType = "Portal Unlocks"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("AccountUnlocksAdmin").ToString()
                        paired2.QueryType = "Admin Unlocks"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch: Duration portal slots followed by Duration admin slots.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountUnlocksPortal, st.AccountUnlocksAdmin, "
                ' Ranking keeps each month's latest snapshot.
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' Duration - 1 months back; with Duration 2 the window starts one month back
                    ' and covers both slots.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Portal half, slots 0 to Duration - 1, newest first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Portal Unlocks"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                tempDate = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Admin half, walking the same months again from the current month.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Admin Unlocks"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' Portal counts land in the first half by year and three-letter month.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountUnlocksPortal").ToString()
                            End If
                        Next

                        ' Admin counts land in the second half, offset by Duration.
                        For i = Duration To ((Duration * 2) - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountUnlocksAdmin").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Series laid out as described for the chosen Duration.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as ResetsPortalVSAdmin. It uses the same layout as UnlocksPortalVSAdmin, with
    ''' AccountResetsPortal as "Portal Resets" and AccountResetsAdmin as "Admin Resets".
    ''' </summary>
    <ActionName("ResetsPortalVSAdmin")>
    Public Function GetResetsPortalVSAdminReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Applies unless the id is the fixed emergency-access identifier; with no header, a
            ' 401 is sent.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Header presence is required before GetValues; the first value counts.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The stored key for the restored ID has to equal the header value.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Holds both reset series.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current month, two points per daily snapshot.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountResetsPortal, AccountResetsAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                ' Midnight on the first of the current month, per the database server.
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Portal reset count as text.
                        paired.Value = reader.Item("AccountResetsPortal").ToString()
                        paired.QueryType = "Portal Resets"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("AccountResetsAdmin").ToString()
                        ' Admin reset count for the same snapshot date.
                        paired2.QueryType = "Admin Resets"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' Last 30 days from the database clock, day by day.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountResetsPortal, AccountResetsAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountResetsPortal").ToString()
                        paired.QueryType = "Portal Resets"
                        chart.Add(paired)

                        Dim paired2 As New ChartUsersVsEnrolled
                        paired2.LastDateMonth = reader.Item("StatDate")
                        paired2.MonthValue = paired2.LastDateMonth.ToString("MMM dd")
                        paired2.YearValue = "0"
                        paired2.Value = reader.Item("AccountResetsAdmin").ToString()
                        paired2.QueryType = "Admin Resets"
                        chart.Add(paired2)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch with two pre-filled halves.
            If Duration > 1 Then   ' 1- n months 

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountResetsPortal, st.AccountResetsAdmin, "
                ' RowRank 1 is the newest snapshot within each year-month.
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' One month fewer than Duration, so the window lines up with the current month
                    ' plus Duration - 1 earlier months.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Portal half first, newest month first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Portal Resets"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                ' Restarts the month walk so the admin half mirrors the portal half slot for slot.
                tempDate = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Admin half occupies indexes Duration to 2*Duration - 1.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Admin Resets"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' Fills portal slots whose year and month abbreviation match the row.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountResetsPortal").ToString()
                            End If
                        Next

                        ' Fills admin slots the same way, offset by Duration.
                        For i = Duration To ((Duration * 2) - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountResetsAdmin").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Reset series in the layout chosen by Duration.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as EnrolledUsersTrend. It returns the single "Enrolled Users" series from
    ''' SS_Statistics, daily for Duration 0 (current month) and 1 (last 30 days), and one point per
    ''' month for larger values.
    ''' </summary>
    <ActionName("EnrolledUsersTrend")>
    Public Function GetEnrolledUsersTrendReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Skipped for the fixed emergency-access identifier; otherwise a missing header leads
            ' to a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Depends on the header existing; the first value is used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The header must match the key stored for the restored ID.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' One point per snapshot or per month; no second series.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current-month snapshots, oldest first.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, TotalEnrolledUsers "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Enrolled user count for the day, as text.
                        paired.Value = reader.Item("TotalEnrolledUsers").ToString()
                        paired.QueryType = "Enrolled Users"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' 30-day rolling window on the database clock.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, TotalEnrolledUsers "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("TotalEnrolledUsers").ToString()
                        paired.QueryType = "Enrolled Users"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch with Duration slots only.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                ' Only TotalEnrolledUsers is carried through the ranking subquery.
                SqlQuery += "FROM (SELECT st.StatDate, st.TotalEnrolledUsers, "
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' Window of Duration - 1 months back from now.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Zero slots for the current month and the Duration - 1 before it.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Enrolled Users"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                ' Each ranked snapshot updates the slot for its month, if one exists.
                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        For i = 0 To (Duration - 1)
                            ' Match by year and three-letter month name; only indexes 0 to
                            ' Duration - 1 exist here.
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("TotalEnrolledUsers").ToString()
                            End If
                        Next
                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Daily points, or Duration monthly points newest first.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as UnlocksPortal. It is the single "Portal Unlocks" series built from
    ''' AccountUnlocksPortal, with the same Duration branches as EnrolledUsersTrend.
    ''' </summary>
    <ActionName("UnlocksPortal")>
    Public Function GetUnlocksPortalTrendReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Checked for every id except the fixed emergency-access identifier; a missing header
            ' gives a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Requires the header; the first value is taken.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' A mismatch with the stored key for the restored ID gives a 401.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Single-series result.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current calendar month, one point per snapshot.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountUnlocksPortal "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Portal unlock count, as text.
                        paired.Value = reader.Item("AccountUnlocksPortal").ToString()
                        paired.QueryType = "Portal Unlocks"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Last 30 days, one point per snapshot.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountUnlocksPortal "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountUnlocksPortal").ToString()
                        paired.QueryType = "Portal Unlocks"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch using the latest snapshot of each month.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountUnlocksPortal, "
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' Duration - 1 months back, matching the slot count.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Zero-filled monthly slots, newest first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Portal Unlocks"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' The matching slot receives the month's portal unlock count.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountUnlocksPortal").ToString()
                            End If
                        Next
                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Daily points or Duration monthly slots.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as UnlocksAdmin. It is the single "Admin Unlocks" series from AccountUnlocksAdmin,
    ''' following the same Duration branches as the other trend reports.
    ''' </summary>
    <ActionName("UnlocksAdmin")>
    Public Function GetUnlocksAdminTrendReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Header check skipped only for the fixed emergency-access identifier; a missing
            ' header produces a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' GetValues needs the header present; the first value is used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The header must match the user's stored key.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Single-series result.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Snapshots since the first day of the current month.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountUnlocksAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Admin unlock count, as text.
                        paired.Value = reader.Item("AccountUnlocksAdmin").ToString()
                        paired.QueryType = "Admin Unlocks"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Snapshots from the last 30 days.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountUnlocksAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountUnlocksAdmin").ToString()
                        paired.QueryType = "Admin Unlocks"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch: one latest snapshot per month fills pre-built slots.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountUnlocksAdmin, "
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' The window spans Duration - 1 months back from now.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Slots for the current month and the Duration - 1 before it.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Admin Unlocks"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' Slot chosen by year and three-letter month name.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountUnlocksAdmin").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Daily points, or monthly slots newest first.
        Return chart
    End Function


    ''' <summary>
    ''' Routed as ResetsPortal. It is the single "Portal Resets" series from AccountResetsPortal,
    ''' using the same Duration branches as the other trend reports.
    ''' </summary>
    <ActionName("ResetsPortal")>
    Public Function GetResetsPortalTrendReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' Unless the id is the fixed emergency-access identifier, a missing header yields a
            ' 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' The header has to exist for GetValues; the first value is read.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' A mismatch with the key stored for the restored ID yields a 401.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Single-series result.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Current month, day by day.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountResetsPortal "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Portal reset count, as text.
                        paired.Value = reader.Item("AccountResetsPortal").ToString()
                        paired.QueryType = "Portal Resets"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Rolling 30 days, day by day.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountResetsPortal "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountResetsPortal").ToString()
                        paired.QueryType = "Portal Resets"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch using each month's newest snapshot.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountResetsPortal, "
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' Duration - 1 months back, so the window matches the slots.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Zero slots, newest month first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Portal Resets"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' The matching month's slot takes the portal reset count.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountResetsPortal").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Daily points or Duration monthly slots.
        Return chart
    End Function

    ''' <summary>
    ''' Routed as ResetsAdmin. It is the single "Admin Resets" series from AccountResetsAdmin, with
    ''' the same Duration branches as the other trend reports.
    ''' </summary>
    <ActionName("ResetsAdmin")>
    Public Function GetResetsAdminTrendReport(ByVal ID As String, ByVal Duration As Int32) As IEnumerable(Of ChartUsersVsEnrolled)

        '' Fix for domain\username
        ID = ID.Replace("¿", "\")


        '' ******************************************************************************************
        '' Validate received request headers - if they are not valid, return no page data
        '' ******************************************************************************************
        If ID.ToString.ToLower <> "passwordstate\emergencyaccess" Then
            ' For ids other than the fixed emergency-access identifier, a missing header produces
            ' a 401.
            If Not Request.Headers.Contains("APIKey") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value has been specified, and is correct."), False)
            End If
            ' Requires the header to be present; the first value is used.
            Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

            ' The header must equal the key stored for the restored ID.
            If Common.QueryUsersAPIKey(ID) <> APIKey.ToString Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key required to retrieve charting data. Please check if the user's API Key value is correct."), False)
            End If
        End If
        '' ******************************************************************************************
        '' End Validation of received request headers
        '' ******************************************************************************************


        Dim SqlQuery As String = ""
        ' Single-series result.
        Dim chart As New List(Of ChartUsersVsEnrolled)

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            ' Snapshots from the start of the current month.
            If Duration = 0 Then   '' Current month
                SqlQuery = "SELECT StatDate, AccountResetsAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE StatDate >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        ' Admin reset count, as text.
                        paired.Value = reader.Item("AccountResetsAdmin").ToString()
                        paired.QueryType = "Admin Resets"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Snapshots from the last 30 days.
            If Duration = 1 Then   '' 30 days
                SqlQuery = "SELECT StatDate, AccountResetsAdmin "
                SqlQuery += "FROM [SS_Statistics] "
                SqlQuery += "WHERE (StatDate >=  DATEADD(DAY, -30, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                Dim reader As SqlDataReader = command.ExecuteReader()

                If reader.HasRows Then
                    While reader.Read
                        Dim paired As New ChartUsersVsEnrolled
                        paired.LastDateMonth = reader.Item("StatDate")
                        paired.MonthValue = paired.LastDateMonth.ToString("MMM dd")
                        paired.YearValue = "0"
                        paired.Value = reader.Item("AccountResetsAdmin").ToString()
                        paired.QueryType = "Admin Resets"
                        chart.Add(paired)

                    End While
                End If
                reader.Dispose()

            End If

            ' Monthly branch: newest snapshot per month, matched into slots.
            If Duration > 1 Then   ' 1- n months

                SqlQuery = "SELECT * "
                SqlQuery += "FROM (SELECT st.StatDate, st.AccountResetsAdmin, "
                SqlQuery += "          ROW_NUMBER() OVER (PARTITION BY YEAR(StatDate), Month(StatDate) ORDER BY StatDate DESC) 'RowRank' "
                SqlQuery += "      FROM [SS_Statistics] st "
                SqlQuery += "     )sub "
                SqlQuery += "WHERE (RowRank = 1) AND (StatDate >=  DATEADD(MONTH, -@Duration, GETDATE())) "
                SqlQuery += "ORDER BY StatDate ASC "

                Dim command As New SqlCommand(SqlQuery, connection)
                command.CommandTimeout = 0
                If Duration > 1 Then
                    ' The window starts Duration - 1 months back.
                    command.Parameters.AddWithValue("@Duration", Duration - 1)
                End If
                Dim reader As SqlDataReader = command.ExecuteReader()

                Dim tempDate As String = Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month)

                ' Zero slots, one per month, newest first.
                For i = 0 To (Duration - 1)
                    Dim paired As New ChartUsersVsEnrolled
                    paired.LastDateMonth = tempDate
                    paired.MonthValue = paired.LastDateMonth.ToString("MMM")
                    paired.YearValue = Year(paired.LastDateMonth)
                    paired.Value = 0                   '' This could be left out for the bar charts
                    paired.QueryType = "Admin Resets"
                    chart.Add(paired)

                    tempDate = DateAdd(DateInterval.Month, -1, CType(tempDate, Date)).ToString
                Next

                If reader.HasRows Then
                    While reader.Read
                        Dim MonthYear As String = reader.Item("StatDate").Year & "-" & reader.Item("StatDate").Month & "-" & DateTime.DaysInMonth(reader.Item("StatDate").Year, reader.Item("StatDate").Month)

                        ' Slot chosen by year and month abbreviation receives the admin reset
                        ' count.
                        For i = 0 To (Duration - 1)
                            If reader.Item("StatDate").Year = chart(i).YearValue And Left(MonthName(reader.Item("StatDate").Month), 3) = chart(i).MonthValue Then
                                chart(i).Value = reader.Item("AccountResetsAdmin").ToString()
                            End If
                        Next

                    End While
                End If
                reader.Dispose()

            End If

        End Using

        ' Daily points, or Duration monthly slots.
        Return chart
    End Function



    ''' <summary>
    ''' Returns the password list ids a user can reach as one comma-separated string for an SQL IN
    ''' clause. PasswordListID "0" selects every accessible non-folder list; any other value selects
    ''' accessible non-folder lists at or beneath that node in TreeViewState. It returns "0" when
    ''' nothing matches.
    ''' </summary>
    Public Shared Function DetermineAllPasswordListIDValues(ByVal UserID As String, ByVal PasswordListID As String) As String
        Dim retNestedPasswordListIDs As String = ""
        Dim ls_SQL As String = ""

        ' "0" chooses the flat query over all accessible lists; any other id chooses the recursive
        ' tree query.
        If PasswordListID = "0" Then
            ' "Provider=SQLOLEDB;" is prepended so the same configured connection string drives an
            ' OLE DB connection.
            Dim oledbConn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' Opened without Using; the reader, command and connection are disposed explicitly
            ' after reading.
            oledbConn.Open()

            ' Non-folder lists with an ACL row naming the user directly or through security-group
            ' membership. DISTINCT removes the repeats that several matching ACL or group rows
            ' would produce.
            ls_SQL = "SELECT DISTINCT PasswordLists.PasswordListID "
            ls_SQL += "FROM [PasswordLists] "
            ls_SQL += "INNER JOIN PasswordListsACL ON PasswordListsACL.PasswordListID = PasswordLists.PasswordListID "
            ls_SQL += "LEFT OUTER JOIN SecurityGroupsMembership ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            ls_SQL += "LEFT OUTER JOIN SecurityGroups ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            ' OLE DB uses positional ? markers, so values bind in the order they are added, not by
            ' name.
            ls_SQL += "WHERE (PasswordLists.Folder = 0) AND ((PasswordListsACL.UserID = ?) OR (SecurityGroupsMembership.UserID = ?))"

            Dim command As New OleDbCommand(ls_SQL, oledbConn)
            command.CommandTimeout = 0
            ' Added twice because the text has two ? markers for the user; the names given are
            ' ignored by OLE DB.
            command.Parameters.AddWithValue("@UserID", UserID)
            command.Parameters.AddWithValue("@UserID", UserID)
            Dim reader As OleDbDataReader = command.ExecuteReader()

            Dim data As List(Of PasswordListPath) = New List(Of PasswordListPath)()
            If reader.HasRows Then
                While reader.Read
                    ' Each id is appended with a trailing comma, so rows 4, 7 and 9 build
                    ' "4,7,9,".
                    retNestedPasswordListIDs += reader.Item("PasswordListID") & ","
                End While
            End If
            ' Released in reverse order of creation, since no Using block covers them.
            reader.Dispose()
            command.Dispose()
            oledbConn.Dispose()
        Else
            Dim oledbConn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oledbConn.Open()

            ' The CTE's anchor takes the given list's TreeViewState row, and its recursive part
            ' adds every row whose ParentListID is a list already found, collecting descendants at
            ' any depth. They are then filtered to non-folders the user can access, so a folder
            ' given here is itself left out while the lists under it are included. OPTION
            ' (MAXRECURSION 0) lifts SQL Server's default limit of 100 recursion levels.
            ls_SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID) AS ( SELECT PasswordListID, ParentListID FROM [TreeViewState] WHERE (TreeViewState.PasswordListID = ?) UNION ALL SELECT n.PasswordListID, n.ParentListID FROM [TreeViewState] AS n INNER JOIN cteTreeViewState AS a ON n.ParentListID = a.PasswordListID ) SELECT DISTINCT cteTreeViewState.PasswordListID FROM [cteTreeViewState]LEFT OUTER JOIN [PasswordLists] ON cteTreeViewState.PasswordListID = PasswordLists.PasswordListID INNER JOIN PasswordListsACL ON PasswordListsACL.PasswordListID = PasswordLists.PasswordListID LEFT OUTER JOIN SecurityGroupsMembership ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID LEFT OUTER JOIN SecurityGroups ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID WHERE (PasswordLists.Folder = 0) AND ((PasswordListsACL.UserID = ?) OR (SecurityGroupsMembership.UserID = ?)) OPTION (MAXRECURSION 0);"

            Dim command As New OleDbCommand(ls_SQL, oledbConn)
            command.CommandTimeout = 0
            ' The order of Add calls matches the ? order in the text: list id first, then the user
            ' id for each of the two user markers.
            command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            command.Parameters.AddWithValue("@UserID", UserID)
            command.Parameters.AddWithValue("@UserID", UserID)
            Dim reader As OleDbDataReader = command.ExecuteReader()

            Dim data As List(Of PasswordListPath) = New List(Of PasswordListPath)()
            If reader.HasRows Then
                While reader.Read
                    retNestedPasswordListIDs += reader.Item("PasswordListID") & ","
                End While
            End If
            reader.Dispose()
            command.Dispose()
            oledbConn.Dispose()
        End If

        ' An empty result becomes "0", so callers building IN (...) still get valid SQL.
        If retNestedPasswordListIDs = "" Then
            retNestedPasswordListIDs = "0"
        Else
            ' TrimEnd removes the trailing comma: "4,7,9," becomes "4,7,9".
            retNestedPasswordListIDs = retNestedPasswordListIDs.TrimEnd(",")    '' We don't want the last comma
        End If

        ' Ids in the order the reader returned them, comma-separated without spaces.
        Return retNestedPasswordListIDs
    End Function

    ''' <summary>
    ''' Returns the direct children of one tree node that the user can access, as a DataTable of id,
    ''' name and folder flag, sorted by name.
    ''' </summary>
    Public Shared Function QueryNestedNodes(ByVal UserID As String, ByVal PasswordListID As String) As DataTable
        Dim ls_SQL As String = ""
        Dim data As DataTable = New DataTable()
        ' Typed columns make Rows.Add convert the reader values to Integer, String and Boolean.
        data.Columns.Add("PasswordListID").DataType = GetType(Integer)
        data.Columns.Add("PasswordList")
        data.Columns.Add("Folder").DataType = GetType(Boolean)

        Using cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cn.Open()

            ' The WHERE test on TreeViewState.ParentListID discards rows with no TreeViewState
            ' match, so despite the outer join only lists recorded under the given parent remain.
            ls_SQL = "SELECT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Folder "
            ls_SQL += "FROM [PasswordLists] "
            ls_SQL += "LEFT OUTER JOIN [TreeViewState] ON PasswordLists.PasswordListID = TreeViewState.PasswordListID "
            ls_SQL += "INNER JOIN PasswordListsACL ON PasswordListsACL.PasswordListID = PasswordLists.PasswordListID "
            ls_SQL += "LEFT OUTER JOIN SecurityGroupsMembership ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            ls_SQL += "LEFT OUTER JOIN SecurityGroups ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            ' Access follows the same rule as elsewhere in this class: a direct user ACL row or
            ' membership of a group in the ACL.
            ls_SQL += "WHERE (TreeViewState.ParentListID = @PasswordListID) AND ((PasswordListsACL.UserID = @UserID) OR (SecurityGroupsMembership.UserID = @UserID)) "
            ' GROUP BY collapses the duplicate rows that several matching ACL or group entries
            ' would otherwise produce.
            ls_SQL += "GROUP BY PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Folder "
            ls_SQL += "ORDER BY PasswordLists.PasswordList"

            Dim cmd As New SqlCommand(ls_SQL, cn)
            cmd.CommandTimeout = 0
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            ' SqlClient binds by name, so one @UserID value serves both places it appears, unlike
            ' the positional markers in DetermineAllPasswordListIDValues.
            cmd.Parameters.AddWithValue("@UserID", UserID)
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            If reader.HasRows Then
                While reader.Read
                    ' One row per child list, in the ORDER BY name order.
                    data.Rows.Add(reader.Item("PasswordListID"), reader.Item("PasswordList"), reader.Item("Folder"))
                End While
            End If
            reader.Dispose()
        End Using

        ' Empty table with its three typed columns when the node has no accessible children.
        Return data
    End Function


    ''' <summary>
    ''' True when at least one ACL row for the list names the user directly or names a security
    ''' group containing the user. It is called before the strength and top-activity queries.
    ''' </summary>
    Private Shared Function UserCanAccessPasswordList(ByVal UserID As String, ByVal PasswordListID As String) As Boolean
        Using cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cn.Open()

            ' COUNT(*) always produces exactly one row, so ExecuteScalar returns a number even
            ' when nothing matches.
            Dim ls_SQL As String = "SELECT COUNT(*) FROM [PasswordListsACL] "
            ls_SQL += "LEFT OUTER JOIN SecurityGroupsMembership ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            ' The LEFT OUTER JOIN keeps ACL rows that have no group, so a direct user grant still
            ' matches through the first half of the OR.
            ls_SQL += "WHERE (PasswordListsACL.PasswordListID = @PasswordListID) AND ((PasswordListsACL.UserID = @UserID) OR (SecurityGroupsMembership.UserID = @UserID))"

            Dim cmd As New SqlCommand(ls_SQL, cn)
            cmd.CommandTimeout = 0
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            cmd.Parameters.AddWithValue("@UserID", UserID)
            ' Any positive count grants access; the connection is closed by Using after the value
            ' is computed.
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    '' Global Variables
    Private PasswordListsToSearch As String = ""
    ''' <summary>
    ''' In VB, New String(0) {} gives a one-element array, because 0 is the upper bound, not the
    ''' length.
    ''' </summary>
    Private PasswordFoldersToSearch As String() = New String(0) {}
    Private PasswordListCounter As Integer = 0

End Class
