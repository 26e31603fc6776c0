Partial Public Class Email

    ''' <summary>Queues a template e-mail to a user, with no password or list details.</summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal AdditionalBodyText As String)
        QueueEmail(Category, UserID, ToAddress, ToFirstName, "", "", "", "", "", AdditionalBodyText, "", "")
    End Sub

    ''' <summary>Queues an e-mail of a template category for the service to send, from the signed-in user (the API's Common.QueueEmail).</summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal PasswordList As String, ByVal PasswordTitle As String, ByVal PermissionType As String,
                                 ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As String, ByVal AdditionalBodyText As String, ByVal PasswordListID As String, ByVal PasswordID As String)
        Crypto.LoadApiSettings()
        Dim session = HttpContext.Current.Session
        PasswordstateAPI.Common.QueueEmail(Category, UserID, ToAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, PasswordListID, PasswordID, session("FirstName") & "", session("Surname") & "")
    End Sub

    ''' <summary>Mails everyone with access to the password list or the password, from the signed-in user (the API's Common.NotifySubscribers); the pages add no body text.</summary>
    Public Shared Sub NotifySubscribers(ByVal Category As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal Title As String, ByVal AdditionalBodyText As String)
        Crypto.LoadApiSettings()
        Dim session = HttpContext.Current.Session
        PasswordstateAPI.Common.NotifySubscribers(Category, PasswordListID, PasswordList, PasswordID, Title, session("FirstName") & "", session("Surname") & "")
    End Sub

End Class
