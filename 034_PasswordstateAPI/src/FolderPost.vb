''' <summary>
''' Holds folder settings plus an API key; NestUnderFolderID starts as the string "0", and
''' PropagatePermissions starts False like any unset Boolean.
''' </summary>
Public Class FolderPost
    Public Property FolderName As String
    Public Property Description As String
    Public Property CopyPermissionsFromPasswordListID As String
    Public Property CopyPermissionsFromTemplateID As String
    Public Property NestUnderFolderID As String = "0"
    Public Property APIKey As String
    Public Property PropagatePermissions As Boolean
End Class
