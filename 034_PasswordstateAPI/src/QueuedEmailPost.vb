''' <summary>
''' Holds the fields of a queued email about password access, as fifteen String properties with no
''' logic. Recipient, sender, dates, expiry settings and IDs are all plain text that stays Nothing
''' until set.
''' </summary>
Public Class QueuedEmailPost
    Public Property Category As String
    Public Property ToEmailAddress As String
    Public Property ToFirstName As String
    Public Property PasswordList As String
    Public Property PasswordTitle As String
    Public Property PermissionType As String
    Public Property AccessExpiresAt As String
    Public Property AccessExpiresOnPasswordChange As String
    Public Property AdditionalBodyText As String
    Public Property FromFirstName As String
    Public Property FromSurname As String
    Public Property EmailDate As String
    Public Property PasswordListID As String
    Public Property PasswordID As String
    Public Property ToUserID As String
End Class
