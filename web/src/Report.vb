''' <summary>Scheduled reports, which the service runs and e-mails.</summary>
Partial Public Class Report

    ''' <summary>
    ''' Only the first element of ReportIDs is read, so the array needs at least one. Val turns an
    ''' empty or non-numeric ID into 0, which is then matched as ReportID 0. Unlike the
    ''' strength-policy query, 0 does not mean all rows.
    ''' </summary>
    Public Shared Function QueryScheduledReports(ByVal ReportIDs As String()) As DataTable
        Return Database.Query("SELECT * FROM [ScheduledReports] WHERE ReportID = @p0", CInt(Val(ReportIDs(0))))
    End Function

    ''' <summary>Saves a report's settings (a new report when there is no ID); no activity ticked is stored as "All Activities", as the edit page reads it.</summary>
    Public Shared Sub UpdateReport(ByVal ReportID As String, ByVal ReportName As String, ByVal Description As String, ByVal ReportType As String, ByVal FileName As String, ByVal AppendDate As Boolean, ByVal ExpiringPasswordsPeriod As String, ByVal AuditingPasswordListID As String, ByVal AuditingActivity As String,
                                   ByVal AuditingQueryLastDays As String, ByVal AuditingPlatform As String, ByVal ReportHour As String, ByVal ReportMinute As String, ByVal Interval As String, ByVal DayOfWeek As String, ByVal DayOfMonth As String, ByVal UserID As String, ByVal AuditingHAInstance As String,
                                   ByVal DoNotSendEmailNoResults As Boolean, ByVal CCEmailAddresses As String, ByVal QueryExpiredPasswords As Boolean, ByVal RepeatReport As Boolean, ByVal RepeatReportHour As String, ByVal RepeatReportMinute As String, ByVal AuditingQueryLastHours As String, ByVal AuditingQueryLastMins As String)
        ' Each column's position in this list is its marker index, and that index also picks its
        ' value from the values array below. The two must stay in step: 25 columns at indices 0 to
        ' 24.
        Const Columns As String = "ReportName, Description, ReportType, FileName, AppendDate, ExpiringPasswordsPeriod, AuditingPasswordListID, AuditingActivity, AuditingQueryLastDays, AuditingPlatform, ReportHour, ReportMinute, Interval, DayOfWeek, DayOfMonth, UserID, AuditingHAInstance, DoNotSendEmailNoResults, CCEmailAddresses, QueryExpiredPasswords, RepeatReport, RepeatReportHour, RepeatReportMinute, AuditingQueryLastHours, AuditingQueryLastMins"
        ' Numeric fields go through CInt(Val(...)), so blank text is stored as 0; for example,
        ' ReportHour "" gives 0. ReportID is placed last, at index 25, so the UPDATE can match it
        ' as @p25.
        Dim values As Object() = {ReportName, Description, CInt(Val(ReportType)), FileName, AppendDate, CInt(Val(ExpiringPasswordsPeriod)), CInt(Val(AuditingPasswordListID)), If(AuditingActivity = "", "All Activities", AuditingActivity), CInt(Val(AuditingQueryLastDays)), AuditingPlatform, CInt(Val(ReportHour)), CInt(Val(ReportMinute)), Interval, DayOfWeek, DayOfMonth, UserID, AuditingHAInstance,
                                  DoNotSendEmailNoResults, CCEmailAddresses, QueryExpiredPasswords, RepeatReport, CInt(Val(RepeatReportHour)), CInt(Val(RepeatReportMinute)), CInt(Val(AuditingQueryLastHours)), CInt(Val(AuditingQueryLastMins)), CInt(Val(ReportID))}
        ' An empty ReportID means the report is new.
        If ReportID = "" Then
            Database.Execute("INSERT INTO [ScheduledReports] (" & Columns & ") VALUES (" & Database.Markers(0, 25) & ")", values)
        Else
            ' Builds the SET list by splitting Columns on commas, trimming the leading spaces and
            ' pairing each name with its position. For example, the eleventh name gives
            ' "ReportHour = @p10".
            Database.Execute("UPDATE [ScheduledReports] SET " & String.Join(", ", Columns.Split(","c).Select(Function(c, i) c.Trim() & " = @p" & i)) & " WHERE ReportID = @p25", values)
        End If
        ' The action text follows the same empty-ID test as the branch above. The entry is tied to
        ' the auditing list ID, which is 0 when none was given.
        Audit.AddAuditing(If(ReportID = "", "Report Added", "Report Updated"), "The scheduled report '" & ReportName & "' was saved.", CInt(Val(AuditingPasswordListID)), 0)
    End Sub

End Class
