''' <summary>
''' Holds password list settings plus an API key; IDs are strings, Permission starts empty rather
''' than Nothing, NestUnderFolderID starts as "0", and PrivatePasswordList and LinkToTemplate start
''' False; settings and permissions each take a copy-from list ID and a template ID.
''' </summary>
Public Class PasswordListPost
    Public Property PasswordList As String
    Public Property Description As String
    Public Property PrivatePasswordList As Boolean = False
    Public Property CopySettingsFromPasswordListID As String
    Public Property CopySettingsFromTemplateID As String
    Public Property LinkToTemplate As Boolean = False
    Public Property CopyPermissionsFromPasswordListID As String
    Public Property CopyPermissionsFromTemplateID As String
    Public Property ApplyPermissionsForUserID As String
    Public Property ApplyPermissionsForSecurityGroupID As String
    Public Property Permission As String = ""
    Public Property NestUnderFolderID As String = "0"
    Public Property APIKey As String
End Class
