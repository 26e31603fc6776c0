''' <summary>
''' Describes one password list by its ID, name, description and TreePath.
''' </summary>
Public Class BEPasswordList
    Public Property PasswordListID As String
    Public Property PasswordList As String
    Public Property Description As String
    Public Property TreePath As String
End Class
