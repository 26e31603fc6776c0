''' <summary>
''' Holds the fields for creating a password record in a password list, as a plain bag of
''' auto-implemented properties with no logic or validation. Every value is a String except
''' GeneratePassword and GenerateGenFieldPassword, which are Boolean and default to False, while
''' unset strings stay Nothing. Dates, day counts, IDs and on/off flags such as AllowExport or
''' HeartbeatEnabled are kept as text, so callers must format and parse them. The target list is
''' named by PasswordListID, and AccountType is carried alongside AccountTypeID.
''' </summary>
Public Class PasswordPost
    Public Property PasswordListID As String
    Public Property Title As String
    Public Property UserName As String
    Public Property Description As String
    Public Property GenericField1 As String
    Public Property GenericField2 As String
    Public Property GenericField3 As String
    Public Property GenericField4 As String
    Public Property GenericField5 As String
    Public Property GenericField6 As String
    Public Property GenericField7 As String
    Public Property GenericField8 As String
    Public Property GenericField9 As String
    Public Property GenericField10 As String
    Public Property AccountTypeID As String
    Public Property Notes As String
    Public Property URL As String
    Public Property Password As String
    Public Property ExpiryDate As String
    Public Property AllowExport As String
    Public Property APIKey As String
    Public Property GeneratePassword As Boolean
    Public Property GenerateGenFieldPassword As Boolean
    Public Property PasswordResetEnabled As String
    Public Property EnablePasswordResetSchedule As String
    Public Property PasswordResetSchedule As String
    Public Property AddDaysToExpiryDate As String
    Public Property ScriptID As String
    Public Property ValidationScriptID As String
    Public Property HeartbeatEnabled As String
    Public Property HeartbeatSchedule As String
    Public Property PrivilegedAccountID As String
    Public Property HostName As String
    Public Property ADDomainNetBIOS As String
    Public Property AccountType As String
End Class
