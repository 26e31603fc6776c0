''' <summary>
''' Holds the fields for updating an existing password record, as a plain bag of auto-implemented
''' properties with no logic or validation. It mirrors PasswordPost, except that the record is
''' picked by PasswordID instead of PasswordListID and there is no AccountType beside AccountTypeID.
''' GeneratePassword and GenerateGenFieldPassword are the only Boolean values and default to False.
''' Every other value, including dates, schedules and flags, is a String that stays Nothing until
''' set.
''' </summary>
Public Class PasswordPut
    Public Property PasswordID As String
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
End Class
