''' <summary>
''' Holds the settings and summary values of one password list as auto-implemented properties with
''' no logic, validation or links between them, so any value can be set in any order and unset
''' members keep their Visual Basic defaults of 0, False or Nothing. The first group carries
''' identifiers, text fields, access and expiry flags and numeric policy and generator IDs. The
''' second adds the tree path, a password count, generator and policy names, and reset-schedule
''' settings.
''' </summary>
Public Class PasswordList
    Public Property PasswordListID() As Integer
    Public Property PasswordList() As String
    Public Property Description() As String
    Public Property ImageFileName() As String
    Public Property Guide() As String
    Public Property AllowExport() As Boolean
    Public Property PrivatePasswordList() As Boolean
    Public Property TimeBasedAccessRequired() As Boolean
    Public Property HandshakeApprovalRequired() As Boolean
    Public Property PasswordStrengthPolicyID() As Integer
    Public Property PasswordGeneratorID() As Integer
    Public Property CodePage() As String
    Public Property PreventPasswordReuse() As Integer
    Public Property AuthenticationType() As String
    Public Property AuthenticationPerSession() As Boolean
    Public Property PreventExpiryDateModification() As Boolean
    Public Property SetExpiryDate() As Integer
    Public Property ResetExpiryDate() As Integer
    Public Property PreventDragDrop() As Boolean
    Public Property PreventBadPasswordUse() As Boolean
    Public Property ProvideAccessReason() As Boolean

    Public Property TreePath() As String
    Public Property TotalPasswords() As Integer
    Public Property GeneratorName() As String
    Public Property PolicyName() As String
    Public Property PasswordResetEnabled() As Boolean
    Public Property ForcePasswordGenerator() As Boolean
    Public Property HidePasswords() As Boolean
    Public Property ShowGuide() As Boolean
    Public Property EnablePasswordResetSchedule() As Boolean
    Public Property PasswordResetSchedule() As String
    Public Property AddDaysToExpiryDate() As Integer

End Class
