''' <summary>The audit trail, written by the API's Common (034) for the signed-in user; the web site is platform 0.</summary>
Partial Public Class Audit

    Public Shared Sub AddAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
        Dim session = HttpContext.Current.Session
        ' Site calls pass platform 0 with an empty string after it. Appending "" turns a missing
        ' session value into an empty string rather than Nothing.
        PasswordstateAPI.Common.AddAuditing(strActivity, strDescription, PasswordListID, PasswordID, 0, "", session("UserID") & "", session("FirstName") & "", session("Surname") & "")
    End Sub

    Public Shared Sub AddHostAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer, ByVal HostID As String)
        Dim session = HttpContext.Current.Session
        ' The user fields are the same as in AddAuditing, with the host ID placed before platform
        ' 0.
        PasswordstateAPI.Common.AddHostAuditing(strActivity, strDescription, PasswordListID, PasswordID, HostID, 0, session("UserID") & "", session("FirstName") & "", session("Surname") & "")
    End Sub

End Class
