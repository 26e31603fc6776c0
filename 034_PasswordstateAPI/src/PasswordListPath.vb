''' <summary>
''' Uses public fields rather than properties to link a list's ID and name to its parent list ID.
''' </summary>
Public Class PasswordListPath
    Public PasswordListID As Integer
    Public PasswordList As String
    Public ParentListID As Integer
End Class
