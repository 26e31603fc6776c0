' Loads the live (non-deleted) password record with a given ID so it can be edited, and returns it
' as a list of Password objects. It first finds the password list the record belongs to and reads
' that list's settings for the ten generic fields. Each setting string is split on semicolons into
' an array. It then reads the password row joined to its list. Generic fields whose setting at
' index 3 is "6" are parsed as dates and rewritten as short dates in the configured culture, and
' the stored password is decrypted. When no row matches, a NotFound message is sent through
' ShowHttpResponseMessage.
Imports System.Web
Imports System.Web.Mvc
Imports System.Security.Cryptography
Imports System.Data.SqlTypes
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Net
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Configuration

Partial Public Class Common

    ' API SPECIFIC FUNCTIONS ONLY BELOW


    Public Shared Function QueryPasswordForPasswordUpdate(ByVal PasswordID As Integer) As IEnumerable(Of Password)

        ' The same SQL string is rebuilt for each of the two queries below.
        Dim SQL As String = ""
        ' The list ID has to be found first because the column settings are stored per password
        ' list, not per password, and the first query filters on it.
        Dim PasswordListID As Integer = QueryPasswordListID(PasswordID)

        ' Stays empty when the second query finds no matching row, and is returned empty in that
        ' case.
        Dim _passwordlist As New List(Of Password)

        ' Generic Field config
        Dim aGenericField1Settings() As String = {"", "", "", "", "", "", "", ""}
        ' Each settings array starts as eight empty strings so that indexes 3 and 7 can still be
        ' read when the list has no PasswordListColumnSettings row. Without these defaults, every
        ' non-empty generic field would fail with an index error.
        Dim aGenericField2Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField3Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField4Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField5Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField6Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField7Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField8Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField9Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim aGenericField10Settings() As String = {"", "", "", "", "", "", "", ""}

        ' Each query opens its own connection, and the Using block closes it when the block ends.
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            connection.Open()

            ' All columns are selected, but only the ten GenericFieldN_Settings columns are read
            ' below.
            SQL = "SELECT * "
            SQL &= "FROM [PasswordListColumnSettings] "
            SQL &= "WHERE (PasswordListID = @PasswordListID)"

            Dim command As New SqlCommand(SQL, connection)
            ' The list ID is passed as a parameter rather than joined into the SQL text.
            command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim reader As SqlDataReader = command.ExecuteReader()

            ' If more than one settings row matched, each pass overwrites the arrays, so the last
            ' row read wins. A stored setting must split into at least eight parts, or reading
            ' index 7 below throws. For example, "a;b;c;6;e;f;g;h" splits into eight items: index
            ' 3 is "6", which selects date handling, and index 7 is "h".
            If reader.HasRows Then
                While reader.Read()

                    ' Generic Field config
                    aGenericField1Settings = reader("GenericField1_Settings").Split(New Char() {CChar(";")})
                    aGenericField2Settings = reader("GenericField2_Settings").Split(New Char() {CChar(";")})
                    aGenericField3Settings = reader("GenericField3_Settings").Split(New Char() {CChar(";")})
                    aGenericField4Settings = reader("GenericField4_Settings").Split(New Char() {CChar(";")})
                    aGenericField5Settings = reader("GenericField5_Settings").Split(New Char() {CChar(";")})
                    aGenericField6Settings = reader("GenericField6_Settings").Split(New Char() {CChar(";")})
                    aGenericField7Settings = reader("GenericField7_Settings").Split(New Char() {CChar(";")})
                    aGenericField8Settings = reader("GenericField8_Settings").Split(New Char() {CChar(";")})
                    aGenericField9Settings = reader("GenericField9_Settings").Split(New Char() {CChar(";")})
                    aGenericField10Settings = reader("GenericField10_Settings").Split(New Char() {CChar(";")})

                End While
            End If

            ' The reader is disposed before the connection closes. The second query then runs on a
            ' fresh connection.
            reader.Dispose()

        End Using

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            connection.Open()

            ' The join adds the list name to the row. The Deleted = 0 filter means a record moved
            ' to the recycle bin returns no row and goes to the not-found branch.
            SQL = "SELECT Passwords.*, PasswordLists.PasswordList "
            SQL &= "FROM [Passwords] "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "WHERE (Passwords.PasswordID = @PasswordID) AND (Passwords.Deleted = 0)"

            Dim command As New SqlCommand(SQL, connection)
            command.Parameters.AddWithValue("@PasswordID", PasswordID)

            Dim reader As SqlDataReader = command.ExecuteReader()

            ' With no rows, ShowHttpResponseMessage is called with NotFound and True. If that call
            ' returns, the code falls through and returns the empty list.
            If reader.HasRows Then
                While reader.Read()
                    ' The culture comes from SystemSettings.CultureInfo for each row, whatever the
                    ' variable name suggests. It sets the short-date pattern used for every date
                    ' written out below.
                    Dim usCultureInfo As New CultureInfo(SystemSettings.CultureInfo)
                    Dim objPassword As New Password

                    ' Calling ToString on the text columns turns database nulls into empty
                    ' strings.
                    objPassword.PasswordID = reader("PasswordID")
                    objPassword.Title = reader("Title").ToString()
                    objPassword.UserName = reader("UserName").ToString()
                    objPassword.Description = reader("Description").ToString()

                    ' Generic Field Text values
                    If reader("GenericField1").ToString() <> "" Then
                        ' Index 3 of the field's settings decides whether the value is treated as
                        ' a date ("6") or passed through as text. Index 7 is given to
                        ' ExtractGenericFieldValue in both cases.
                        If aGenericField1Settings(3) = "6" Then
                            ' CDate parses the extracted string using the current thread culture
                            ' and throws if it is not a date. The result is then rewritten with
                            ' the "d" short-date pattern, for example month/day/year when the
                            ' configured culture is en-US.
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField1").ToString(), "Generic Field 1", aGenericField1Settings(7)))
                            objPassword.GenericField1 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField1 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField1").ToString(), "Generic Field 1", aGenericField1Settings(7))
                        End If
                    Else
                        ' Empty or null fields are set straight to "" without calling
                        ' ExtractGenericFieldValue or parsing a date.
                        objPassword.GenericField1 = ""
                    End If
                    ' Fields 2 to 10 repeat the pattern of field 1, each with its own settings
                    ' array and label. A change to one branch usually needs the same change in all
                    ' ten.
                    If reader("GenericField2").ToString() <> "" Then
                        If aGenericField2Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField2").ToString(), "Generic Field 2", aGenericField2Settings(7)))
                            objPassword.GenericField2 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField2 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField2").ToString(), "Generic Field 2", aGenericField2Settings(7))
                        End If
                    Else
                        objPassword.GenericField2 = ""
                    End If
                    If reader("GenericField3").ToString() <> "" Then
                        If aGenericField3Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField3").ToString(), "Generic Field 3", aGenericField3Settings(7)))
                            objPassword.GenericField3 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField3 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField3").ToString(), "Generic Field 3", aGenericField3Settings(7))
                        End If
                    Else
                        objPassword.GenericField3 = ""
                    End If
                    If reader("GenericField4").ToString() <> "" Then
                        If aGenericField4Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField4").ToString(), "Generic Field 4", aGenericField4Settings(7)))
                            objPassword.GenericField4 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField4 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField4").ToString(), "Generic Field 4", aGenericField4Settings(7))
                        End If
                    Else
                        objPassword.GenericField4 = ""
                    End If
                    If reader("GenericField5").ToString() <> "" Then
                        If aGenericField5Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField5").ToString(), "Generic Field 5", aGenericField5Settings(7)))
                            objPassword.GenericField5 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField5 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField5").ToString(), "Generic Field 5", aGenericField5Settings(7))
                        End If
                    Else
                        objPassword.GenericField5 = ""
                    End If
                    If reader("GenericField6").ToString() <> "" Then
                        If aGenericField6Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField6").ToString(), "Generic Field 6", aGenericField6Settings(7)))
                            objPassword.GenericField6 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField6 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField6").ToString(), "Generic Field 6", aGenericField6Settings(7))
                        End If
                    Else
                        objPassword.GenericField6 = ""
                    End If
                    If reader("GenericField7").ToString() <> "" Then
                        If aGenericField7Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField7").ToString(), "Generic Field 7", aGenericField7Settings(7)))
                            objPassword.GenericField7 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField7 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField7").ToString(), "Generic Field 7", aGenericField7Settings(7))
                        End If
                    Else
                        objPassword.GenericField7 = ""
                    End If
                    If reader("GenericField8").ToString() <> "" Then
                        If aGenericField8Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField8").ToString(), "Generic Field 8", aGenericField8Settings(7)))
                            objPassword.GenericField8 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField8 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField8").ToString(), "Generic Field 8", aGenericField8Settings(7))
                        End If
                    Else
                        objPassword.GenericField8 = ""
                    End If
                    If reader("GenericField9").ToString() <> "" Then
                        If aGenericField9Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField9").ToString(), "Generic Field 9", aGenericField9Settings(7)))
                            objPassword.GenericField9 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField9 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField9").ToString(), "Generic Field 9", aGenericField9Settings(7))
                        End If
                    Else
                        objPassword.GenericField9 = ""
                    End If
                    If reader("GenericField10").ToString() <> "" Then
                        If aGenericField10Settings(3) = "6" Then
                            Dim aDate As Date = CDate(ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField10").ToString(), "Generic Field 10", aGenericField10Settings(7)))
                            objPassword.GenericField10 = aDate.ToString("d", usCultureInfo)
                        Else
                            objPassword.GenericField10 = ExtractGenericFieldValue(CStr(reader("PasswordID")), reader("GenericField10").ToString(), "Generic Field 10", aGenericField10Settings(7))
                        End If
                    Else
                        objPassword.GenericField10 = ""
                    End If

                    ' A null AccountTypeID becomes 0. Otherwise its string form is assigned and
                    ' converted implicitly to the property's type.
                    If reader("AccountTypeID").ToString() = "" Then objPassword.AccountTypeID = 0 Else objPassword.AccountTypeID = reader("AccountTypeID").ToString()
                    objPassword.Notes = reader("Notes").ToString()
                    objPassword.URL = reader("URL").ToString()
                    ' The raw Password column goes through CheckNullByte, then AES_Decrypt, and
                    ' the decrypted text is then passed to ExtractPasswordValue together with the
                    ' table, key column, ID and column name. Decryption has to happen before
                    ' extraction.
                    objPassword.Password = ExtractPasswordValue("Passwords", "PasswordID", reader("PasswordID"), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(reader("Password"))))

                    ' The check uses the string form, so a null expiry date gives "".
                    If reader("ExpiryDate").ToString() <> "" Then
                        ' Unlike the generic fields, the expiry date is cast directly from the
                        ' column value and not parsed from text, so the column must hold a date
                        ' type.
                        Dim aDate As Date = CType(reader("ExpiryDate"), Date)
                        ' Formatted with the same short-date pattern as the generic date fields,
                        ' so all dates in the result share one format.
                        objPassword.ExpiryDate = aDate.ToString("d", usCultureInfo)
                    Else
                        objPassword.ExpiryDate = ""
                    End If

                    ' AllowExport is copied as its string form.
                    objPassword.AllowExport = reader("AllowExport").ToString()

                    ' One Password object is added for each row read.
                    _passwordlist.Add(objPassword)
                End While
            Else
                'No Passwords found - might be stored in recycle bin
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordID '{0}' either not found in database, or could possibly be stored in Recycle Bin.", PasswordID), True)
            End If

            ' The reader is disposed before the Using block closes the second connection.
            reader.Dispose()

        End Using

        ' The list holds every matching row, or is empty when none matched.
        Return _passwordlist
    End Function


End Class
