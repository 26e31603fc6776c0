''' <summary>
''' Plain data holders with only auto-implemented properties and no logic; each field stays at its
''' language default (0, Nothing or False) until a caller or serializer sets it. PasswordsAll
''' carries every Password field plus list ID, list name and tree path, so each record also says
''' where it sits, while PasswordHistory adds change and user details.
''' </summary>
Public Class PasswordsAll

    ''' <summary>
    ''' These three fields are what Password lacks; from PasswordID down, names and types match
    ''' Password one for one.
    ''' </summary>
    Public Property PasswordListID() As Integer
    Public Property PasswordList() As String
    Public Property TreePath() As String
    Public Property PasswordID() As Integer
    Public Property Title() As String
    Public Property Domain() As String
    Public Property HostName() As String
    Public Property UserName() As String
    Public Property Description() As String
    Public Property GenericField1() As String
    Public Property GenericField2() As String
    Public Property GenericField3() As String
    Public Property GenericField4() As String
    Public Property GenericField5() As String
    Public Property GenericField6() As String
    Public Property GenericField7() As String
    Public Property GenericField8() As String
    Public Property GenericField9() As String
    Public Property GenericField10() As String
    Public Property AccountTypeID() As Integer
    Public Property Notes() As String
    Public Property URL() As String
    Public Property Password() As String
    ''' <summary>
    ''' Held as text, so no date parsing or range check happens here, and an empty or malformed
    ''' value passes through unchanged.
    ''' </summary>
    Public Property ExpiryDate() As String
    Public Property AllowExport() As Boolean
    Public Property AccountType() As String

End Class
''' <summary>
''' One chart point whose Value is an integer; month and year are strings kept beside the DateTime
''' in LastDateMonth, and nothing here keeps the three consistent.
''' </summary>
Public Class HomePageChart

    Public Property LastDateMonth() As DateTime
    Public Property MonthValue() As String
    Public Property YearValue() As String
    Public Property Value() As Integer
    Public Property QueryType() As String

End Class

''' <summary>
''' Pairs a strength label with an integer value.
''' </summary>
Public Class PasswordStrengthChart

    Public Property StrengthType() As String
    Public Property Value() As Integer

End Class

''' <summary>
''' Wraps a single password string.
''' </summary>
Public Class GeneratePassword

    Public Property Password() As String

End Class

''' <summary>
''' Domain, HostName and AllowExport appear here but not in PasswordHistory.
''' </summary>
Public Class Password

    Public Property PasswordID() As Integer
    Public Property Title() As String
    Public Property Domain() As String
    Public Property HostName() As String
    Public Property UserName() As String
    Public Property Description() As String
    Public Property GenericField1() As String
    Public Property GenericField2() As String
    Public Property GenericField3() As String
    Public Property GenericField4() As String
    Public Property GenericField5() As String
    Public Property GenericField6() As String
    Public Property GenericField7() As String
    Public Property GenericField8() As String
    Public Property GenericField9() As String
    Public Property GenericField10() As String
    Public Property AccountTypeID() As Integer
    Public Property Notes() As String
    Public Property URL() As String
    Public Property Password() As String
    Public Property ExpiryDate() As String
    Public Property AllowExport() As Boolean
    Public Property AccountType() As String

End Class

Public Class PasswordHistory

    Public Property PasswordHistoryID() As Integer
    Public Property Title() As String
    Public Property UserName() As String
    Public Property Description() As String
    Public Property GenericField1() As String
    Public Property GenericField2() As String
    Public Property GenericField3() As String
    Public Property GenericField4() As String
    Public Property GenericField5() As String
    Public Property GenericField6() As String
    Public Property GenericField7() As String
    Public Property GenericField8() As String
    Public Property GenericField9() As String
    Public Property GenericField10() As String
    Public Property AccountTypeID() As Integer
    Public Property Notes() As String
    Public Property URL() As String
    Public Property Password() As String
    Public Property ExpiryDate() As String
    ''' <summary>
    ''' Text like ExpiryDate, so ordering entries by this value compares strings, not dates.
    ''' </summary>
    Public Property DateChanged() As String
    Public Property PasswordList() As String
    ''' <summary>
    ''' A String, unlike the Integer IDs elsewhere in these classes, so no numeric conversion
    ''' applies.
    ''' </summary>
    Public Property UserID() As String
    Public Property FirstName() As String
    Public Property Surname() As String
    ''' <summary>
    ''' Same name and Integer type as Password.PasswordID, separate from PasswordHistoryID.
    ''' </summary>
    Public Property PasswordID() As Integer
    Public Property AccountType() As String

End Class
