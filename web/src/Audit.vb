''' <summary>The audit trail, as the API's Common.AddAuditing writes it; the web site is platform 0.</summary>
Partial Public Class Audit

    Public Shared Sub AddAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
        AddHostAuditing(strActivity, strDescription, PasswordListID, PasswordID, "")
    End Sub

    Public Shared Sub AddHostAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer, ByVal HostID As String)
        Dim context As HttpContext = HttpContext.Current
        Dim address As String = context.Request.ServerVariables("HTTP_X_FORWARDED_FOR")
        Database.Execute("INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform, HostID) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, 0, @p9)",
                         Now, context.Session("UserID"), context.Session("FirstName"), context.Session("Surname"), Left(strActivity, 50), Left(strDescription, 1000),
                         If(String.IsNullOrEmpty(address), context.Request.UserHostAddress, address.Split(","c)(0)), If(PasswordListID = 0, Nothing, CObj(PasswordListID)), If(PasswordID = 0, Nothing, CObj(PasswordID)), If(HostID = "", Nothing, HostID))
    End Sub

End Class
