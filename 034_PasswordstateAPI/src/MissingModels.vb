' Models the controllers use that no file of the part held; members are those the callers set.

Public Class DocumentProperties
    Public Property DocumentID() As String
    Public Property DocumentName() As String
End Class

Public Class Folder
    Public Property FolderID() As String
    Public Property FolderName() As String
    Public Property Description() As String
    Public Property TreePath() As String
End Class

Public Class TopActivityChart
    Public Property UserID() As String
    Public Property FirstName() As String
    Public Property Surname() As String
    Public Property Value() As Integer
End Class

Public Class PasswordQueued
    Public Property PasswordID() As Integer
    Public Property Status() As String
    Public Property CurrentPassword() As String
    Public Property NewPassword() As String
End Class
