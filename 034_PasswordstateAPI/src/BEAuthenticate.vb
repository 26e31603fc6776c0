''' <summary>
''' Holds a BrowserExtensionURL and a BuildNo, both kept as plain strings.
''' </summary>
Public Class BEAuthenticate
    Public Property BrowserExtensionURL As String
    Public Property BuildNo As String
End Class
