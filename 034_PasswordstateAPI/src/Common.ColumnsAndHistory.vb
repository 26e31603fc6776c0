' Reads a password list's per-column configuration, which is stored as semicolon-delimited strings
' in PasswordListColumnSettings, and uses it in two independent ways.
' QueryPasswordListColumnSettings turns each settings row into a PasswordListColumnSettings
' object, taking fixed segment positions from each column string: 0 feeds the Visible flags, 1
' Required, 2 Label, 3 FieldType, 5 PasswordGeneratorID and 7 EncryptedField. AddPasswordHistory
' reads only segment 7 of the ten generic-field strings, then inserts one PasswordHistory row.
' Generic fields flagged there are encrypted and hex-encoded, and the password is always encrypted
' when present. Each routine opens its own connection from the "PasswordstateConnectionString"
' entry, and no state is shared between calls.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Web
Imports System.Net.Http
Imports System.Net
Imports System.Web.Http
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Web.UI.WebControls
Imports System.Web.UI

Partial Public Class Common

#Region "General Functions and Sub Routines used across all API Methods"

    ''' <summary>
    ''' Builds one PasswordListColumnSettings per matching row by splitting every settings column on
    ''' ";" and copying chosen segments into the object. Each settings column must hold a string,
    ''' and each generic-field string needs at least eight segments, or the indexing below throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Shared Function QueryPasswordListColumnSettings(ByVal PasswordListID As Integer) As IEnumerable(Of PasswordListColumnSettings)
        Dim Query As String = ""
        Dim PasswordListColumnSettingsList As New List(Of PasswordListColumnSettings)

        ' ============================ Query the Database to get the column customisation settings for this Password List ============================
        Using conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()

            ' The query is parameterised on PasswordListID. It selects every column because the
            ' loop reads eighteen settings columns plus ColumnSettingsID and PasswordListID by
            ' name.
            Query = "SELECT * FROM [PasswordListColumnSettings] WHERE PasswordListID = @PasswordListID"
            Dim sqlCmd As New SqlCommand(Query, conn)
            sqlCmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim sqlDR As SqlDataReader = sqlCmd.ExecuteReader

            ' An empty result is not treated as an empty configuration. It is reported as a
            ' missing list through the Else branch.
            If sqlDR.HasRows = True Then
                While sqlDR.Read = True
                    ' A new object is created for each row read, so duplicate rows for the same
                    ' list produce duplicate list entries rather than being merged.
                    Dim pd As New PasswordListColumnSettings

                    ' Each split array is positional. For example, a generic-field value of
                    ' "True;False;Serial;Text;;3;;True" gives Visible "True", Required "False",
                    ' Label "Serial", FieldType "Text", PasswordGeneratorID "3" and EncryptedField
                    ' "True", while the empty segments 4 and 6 are not read.
                    Dim splitUserNameSettings() As String = sqlDR("UserName_Settings").Split(";")
                    Dim splitDescriptionSettings() As String = sqlDR("Description_Settings").Split(";")
                    Dim splitAccountTypeSettings() As String = sqlDR("AccountType_Settings").Split(";")
                    Dim splitURLSettings() As String = sqlDR("URL_Settings").Split(";")
                    Dim splitPasswordSettings() As String = sqlDR("Password_Settings").Split(";")
                    Dim splitPasswordStrengthSettings() As String = sqlDR("PasswordStrength_Settings").Split(";")
                    Dim splitExpiryDateSettings() As String = sqlDR("ExpiryDate_Settings").Split(";")
                    Dim splitNotesSettings() As String = sqlDR("Notes_Settings").Split(";")
                    Dim splitGenericField1Settings() As String = sqlDR("GenericField1_Settings").Split(";")
                    Dim splitGenericField2Settings() As String = sqlDR("GenericField2_Settings").Split(";")
                    Dim splitGenericField3Settings() As String = sqlDR("GenericField3_Settings").Split(";")
                    Dim splitGenericField4Settings() As String = sqlDR("GenericField4_Settings").Split(";")
                    Dim splitGenericField5Settings() As String = sqlDR("GenericField5_Settings").Split(";")
                    Dim splitGenericField6Settings() As String = sqlDR("GenericField6_Settings").Split(";")
                    Dim splitGenericField7Settings() As String = sqlDR("GenericField7_Settings").Split(";")
                    Dim splitGenericField8Settings() As String = sqlDR("GenericField8_Settings").Split(";")
                    Dim splitGenericField9Settings() As String = sqlDR("GenericField9_Settings").Split(";")
                    Dim splitGenericField10Settings() As String = sqlDR("GenericField10_Settings").Split(";")

                    ' CustomisationID comes from the ColumnSettingsID column, not from a column
                    ' with a matching name.
                    pd.CustomisationID = sqlDR("ColumnSettingsID")
                    pd.UserName_Visible = splitUserNameSettings(0)
                    pd.UserName_Required = splitUserNameSettings(1)
                    pd.Description_Visible = splitDescriptionSettings(0)
                    pd.Description_Required = splitDescriptionSettings(1)
                    ' All ten generic fields use the same six positions (0, 1, 2, 3, 5 and 7). Any
                    ' change to the stored layout must be made here for every field and in
                    ' AddPasswordHistory's segment-7 checks.
                    pd.GenericField1_Visible = splitGenericField1Settings(0)
                    pd.GenericField1_Required = splitGenericField1Settings(1)
                    pd.GenericField1_Label = splitGenericField1Settings(2)
                    pd.GenericField1_FieldType = splitGenericField1Settings(3)
                    pd.GenericField1_PasswordGeneratorID = splitGenericField1Settings(5)
                    pd.GenericField1_EncryptedField = splitGenericField1Settings(7)
                    pd.GenericField2_Visible = splitGenericField2Settings(0)
                    pd.GenericField2_Required = splitGenericField2Settings(1)
                    pd.GenericField2_Label = splitGenericField2Settings(2)
                    pd.GenericField2_FieldType = splitGenericField2Settings(3)
                    pd.GenericField2_PasswordGeneratorID = splitGenericField2Settings(5)
                    pd.GenericField2_EncryptedField = splitGenericField2Settings(7)
                    pd.GenericField3_Visible = splitGenericField3Settings(0)
                    pd.GenericField3_Required = splitGenericField3Settings(1)
                    pd.GenericField3_Label = splitGenericField3Settings(2)
                    pd.GenericField3_FieldType = splitGenericField3Settings(3)
                    pd.GenericField3_PasswordGeneratorID = splitGenericField3Settings(5)
                    pd.GenericField3_EncryptedField = splitGenericField3Settings(7)
                    pd.GenericField4_Visible = splitGenericField4Settings(0)
                    pd.GenericField4_Required = splitGenericField4Settings(1)
                    pd.GenericField4_Label = splitGenericField4Settings(2)
                    pd.GenericField4_FieldType = splitGenericField4Settings(3)
                    pd.GenericField4_PasswordGeneratorID = splitGenericField4Settings(5)
                    pd.GenericField4_EncryptedField = splitGenericField4Settings(7)
                    pd.GenericField5_Visible = splitGenericField5Settings(0)
                    pd.GenericField5_Required = splitGenericField5Settings(1)
                    pd.GenericField5_Label = splitGenericField5Settings(2)
                    pd.GenericField5_FieldType = splitGenericField5Settings(3)
                    pd.GenericField5_PasswordGeneratorID = splitGenericField5Settings(5)
                    pd.GenericField5_EncryptedField = splitGenericField5Settings(7)
                    pd.GenericField6_Visible = splitGenericField6Settings(0)
                    pd.GenericField6_Required = splitGenericField6Settings(1)
                    pd.GenericField6_Label = splitGenericField6Settings(2)
                    pd.GenericField6_FieldType = splitGenericField6Settings(3)
                    pd.GenericField6_PasswordGeneratorID = splitGenericField6Settings(5)
                    pd.GenericField6_EncryptedField = splitGenericField6Settings(7)
                    pd.GenericField7_Visible = splitGenericField7Settings(0)
                    pd.GenericField7_Required = splitGenericField7Settings(1)
                    pd.GenericField7_Label = splitGenericField7Settings(2)
                    pd.GenericField7_FieldType = splitGenericField7Settings(3)
                    pd.GenericField7_PasswordGeneratorID = splitGenericField7Settings(5)
                    pd.GenericField7_EncryptedField = splitGenericField7Settings(7)
                    pd.GenericField8_Visible = splitGenericField8Settings(0)
                    pd.GenericField8_Required = splitGenericField8Settings(1)
                    pd.GenericField8_Label = splitGenericField8Settings(2)
                    pd.GenericField8_FieldType = splitGenericField8Settings(3)
                    pd.GenericField8_PasswordGeneratorID = splitGenericField8Settings(5)
                    pd.GenericField8_EncryptedField = splitGenericField8Settings(7)
                    pd.GenericField9_Visible = splitGenericField9Settings(0)
                    pd.GenericField9_Required = splitGenericField9Settings(1)
                    pd.GenericField9_Label = splitGenericField9Settings(2)
                    pd.GenericField9_FieldType = splitGenericField9Settings(3)
                    pd.GenericField9_PasswordGeneratorID = splitGenericField9Settings(5)
                    pd.GenericField9_EncryptedField = splitGenericField9Settings(7)
                    pd.GenericField10_Visible = splitGenericField10Settings(0)
                    pd.GenericField10_Required = splitGenericField10Settings(1)
                    pd.GenericField10_Label = splitGenericField10Settings(2)
                    pd.GenericField10_FieldType = splitGenericField10Settings(3)
                    pd.GenericField10_PasswordGeneratorID = splitGenericField10Settings(5)
                    pd.GenericField10_EncryptedField = splitGenericField10Settings(7)
                    ' The fixed columns only read segments 0 and 1, so one- or two-segment strings
                    ' are enough for them. PasswordStrength reads only segment 0, because no
                    ' Required value is taken for it.
                    pd.AccountType_Visible = splitAccountTypeSettings(0)
                    pd.AccountType_Required = splitAccountTypeSettings(1)
                    pd.URL_Visible = splitURLSettings(0)
                    pd.URL_Required = splitURLSettings(1)
                    pd.Password_Visible = splitPasswordSettings(0)
                    pd.Password_Required = splitPasswordSettings(1)
                    pd.PasswordStrength_Visible = splitPasswordStrengthSettings(0)
                    pd.ExpiryDate_Visible = splitExpiryDateSettings(0)
                    pd.ExpiryDate_Required = splitExpiryDateSettings(1)
                    pd.Notes_Visible = splitNotesSettings(0)
                    pd.Notes_Required = splitNotesSettings(1)
                    pd.PasswordListID = sqlDR("PasswordListID")

                    PasswordListColumnSettingsList.Add(pd)
                End While
            Else
                ' Reports a 404 naming the requested list through ShowHttpResponseMessage. If
                ' control comes back here, the reader is disposed and the empty list is returned.
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordListID '{0}' Not Found in the Database.", PasswordListID), True)
            End If

            ' Closes the reader before the Using block closes the connection.
            sqlDR.Dispose()
        End Using

        ' Holds one entry per settings row found, or none when the list ID had no row.
        Return PasswordListColumnSettingsList
    End Function

    ''' <summary>
    ''' Writes a snapshot of a password record into PasswordHistory. It first loads the list's
    ''' generic-field settings so it can tell which generic values must be stored encrypted. Title,
    ''' UserName, Description, Notes, URL and Password are strings whose methods or comparisons are
    ''' called directly, so the first five must not be Nothing.
    ''' </summary>
    Public Shared Sub AddPasswordHistory(ByVal PasswordListID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object, ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal Password As String, ByVal ExpiryDate As Object, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String)
        Dim Query As String = ""
        ' Defaults to eight empty segments, so index 7 exists even when the list has no settings
        ' row. In that case the "True" checks below all fail and every non-null generic field is
        ' stored as given.
        Dim splitGenericField1Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField2Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField3Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField4Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField5Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField6Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField7Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField8Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField9Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim splitGenericField10Settings() As String = {"", "", "", "", "", "", "", ""}
        Dim historyConn As SqlConnection
        Dim historyCmd As SqlCommand

        ' ============================ Query the Database to get the column customisation settings for this Password List ============================
        Using conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()

            ' Unlike QueryPasswordListColumnSettings, a missing settings row raises no error here.
            ' It simply leaves the defaults in place.
            Query = "SELECT * "
            Query += "FROM [PasswordListColumnSettings] "
            Query += "WHERE (PasswordListID = @PasswordListID)"
            Dim sqlCmd As New SqlCommand(Query, conn)
            sqlCmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim sqlDR As SqlDataReader = sqlCmd.ExecuteReader

            If sqlDR.HasRows = True Then
                ' Each row read overwrites the arrays, so with several rows for one list the last
                ' row returned decides the encryption flags.
                While sqlDR.Read = True
                    splitGenericField1Settings = sqlDR("GenericField1_Settings").Split(";")
                    splitGenericField2Settings = sqlDR("GenericField2_Settings").Split(";")
                    splitGenericField3Settings = sqlDR("GenericField3_Settings").Split(";")
                    splitGenericField4Settings = sqlDR("GenericField4_Settings").Split(";")
                    splitGenericField5Settings = sqlDR("GenericField5_Settings").Split(";")
                    splitGenericField6Settings = sqlDR("GenericField6_Settings").Split(";")
                    splitGenericField7Settings = sqlDR("GenericField7_Settings").Split(";")
                    splitGenericField8Settings = sqlDR("GenericField8_Settings").Split(";")
                    splitGenericField9Settings = sqlDR("GenericField9_Settings").Split(";")
                    splitGenericField10Settings = sqlDR("GenericField10_Settings").Split(";")
                End While
            End If

            sqlDR.Dispose()
        End Using

        ' ============================ Insert the Password History record ============================
        historyConn = New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Query = "INSERT INTO [PasswordHistory] (Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, AccountTypeID, Notes, URL, Password, ExpiryDate, DateChanged, PasswordList, UserID, FirstName, Surname, PasswordID) "
        Query += "VALUES (@Title, @UserName, @Description, @GenericField1, @GenericField2, @GenericField3, @GenericField4, @GenericField5, @GenericField6, @GenericField7, @GenericField8, @GenericField9, @GenericField10, @AccountTypeID, @Notes, @URL, @Password, @ExpiryDate, @DateChanged, @PasswordList, @UserID, @FirstName, @Surname, @PasswordID)"
        historyCmd = New SqlCommand(Query, historyConn)
        ' Title, UserName and Description are cut to their first 255 characters with Left. Shorter
        ' values pass through unchanged.
        historyCmd.Parameters.AddWithValue("@Title", Left(Title.ToString(), 255))
        historyCmd.Parameters.AddWithValue("@UserName", Left(UserName.ToString(), 255))
        historyCmd.Parameters.AddWithValue("@Description", Left(Description.ToString(), 255))

        ' Each generic field follows three cases. A null value (Nothing or DBNull) is written as
        ' SQL NULL. A value whose field has segment 7 equal to "True" is encrypted. Any other
        ' value is passed as is.
        If GenericField1 Is DBNull.Value Or GenericField1 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField1", DBNull.Value)
        ElseIf splitGenericField1Settings(7) = "True" Then
            ' The plaintext is the PasswordID, then "¿", then the field value. For example,
            ' PasswordID 42 with value "abc" encrypts "42¿abc", and the resulting bytes are stored
            ' as a hex string.
            Dim encryptedField1 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField1)
            historyCmd.Parameters.AddWithValue("@GenericField1", Passwordstate.Crypto.ToHexString(encryptedField1))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField1", GenericField1)
        End If

        ' The same three cases apply to fields 2 through 10, each checking segment 7 of its own
        ' settings array.
        If GenericField2 Is DBNull.Value Or GenericField2 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField2", DBNull.Value)
        ElseIf splitGenericField2Settings(7) = "True" Then
            Dim encryptedField2 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField2)
            historyCmd.Parameters.AddWithValue("@GenericField2", Passwordstate.Crypto.ToHexString(encryptedField2))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField2", GenericField2)
        End If

        If GenericField3 Is DBNull.Value Or GenericField3 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField3", DBNull.Value)
        ElseIf splitGenericField3Settings(7) = "True" Then
            Dim encryptedField3 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField3)
            historyCmd.Parameters.AddWithValue("@GenericField3", Passwordstate.Crypto.ToHexString(encryptedField3))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField3", GenericField3)
        End If

        If GenericField4 Is DBNull.Value Or GenericField4 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField4", DBNull.Value)
        ElseIf splitGenericField4Settings(7) = "True" Then
            Dim encryptedField4 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField4)
            historyCmd.Parameters.AddWithValue("@GenericField4", Passwordstate.Crypto.ToHexString(encryptedField4))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField4", GenericField4)
        End If

        If GenericField5 Is DBNull.Value Or GenericField5 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField5", DBNull.Value)
        ElseIf splitGenericField5Settings(7) = "True" Then
            Dim encryptedField5 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField5)
            historyCmd.Parameters.AddWithValue("@GenericField5", Passwordstate.Crypto.ToHexString(encryptedField5))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField5", GenericField5)
        End If

        If GenericField6 Is DBNull.Value Or GenericField6 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField6", DBNull.Value)
        ElseIf splitGenericField6Settings(7) = "True" Then
            Dim encryptedField6 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField6)
            historyCmd.Parameters.AddWithValue("@GenericField6", Passwordstate.Crypto.ToHexString(encryptedField6))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField6", GenericField6)
        End If

        If GenericField7 Is DBNull.Value Or GenericField7 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField7", DBNull.Value)
        ElseIf splitGenericField7Settings(7) = "True" Then
            Dim encryptedField7 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField7)
            historyCmd.Parameters.AddWithValue("@GenericField7", Passwordstate.Crypto.ToHexString(encryptedField7))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField7", GenericField7)
        End If

        If GenericField8 Is DBNull.Value Or GenericField8 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField8", DBNull.Value)
        ElseIf splitGenericField8Settings(7) = "True" Then
            Dim encryptedField8 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField8)
            historyCmd.Parameters.AddWithValue("@GenericField8", Passwordstate.Crypto.ToHexString(encryptedField8))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField8", GenericField8)
        End If

        If GenericField9 Is DBNull.Value Or GenericField9 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField9", DBNull.Value)
        ElseIf splitGenericField9Settings(7) = "True" Then
            Dim encryptedField9 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField9)
            historyCmd.Parameters.AddWithValue("@GenericField9", Passwordstate.Crypto.ToHexString(encryptedField9))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField9", GenericField9)
        End If

        If GenericField10 Is DBNull.Value Or GenericField10 Is Nothing Then
            historyCmd.Parameters.AddWithValue("@GenericField10", DBNull.Value)
        ElseIf splitGenericField10Settings(7) = "True" Then
            Dim encryptedField10 As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField10)
            historyCmd.Parameters.AddWithValue("@GenericField10", Passwordstate.Crypto.ToHexString(encryptedField10))
        Else
            historyCmd.Parameters.AddWithValue("@GenericField10", GenericField10)
        End If

        ' AccountTypeID is stored as given with no range check.
        historyCmd.Parameters.AddWithValue("@AccountTypeID", AccountTypeID)
        ' Notes is the only free-text value here that is not truncated before insertion.
        historyCmd.Parameters.AddWithValue("@Notes", Notes.ToString())
        ' URL is capped at 1000 characters, unlike the 255-character cap on the text fields above.
        historyCmd.Parameters.AddWithValue("@URL", Left(URL.ToString(), 1000))

        ' In Visual Basic, comparing Nothing to "" is true, so a Nothing password is also written
        ' as NULL instead of being encrypted.
        If Password = "" Then
            historyCmd.Parameters.AddWithValue("@Password", DBNull.Value)
        Else
            ' The encrypted password goes in as the byte array AES_Encrypt returns, not
            ' hex-encoded as the generic fields are. It also has no PasswordID prefix.
            historyCmd.Parameters.AddWithValue("@Password", Passwordstate.Crypto.AES_Encrypt(Password))
        End If

        ' Nothing, DBNull and empty text all become NULL. Any other value goes through CDate,
        ' which throws InvalidCastException for text that cannot be read as a date, before any
        ' connection is opened.
        If ExpiryDate Is Nothing OrElse IsDBNull(ExpiryDate) OrElse ExpiryDate.ToString() = "" Then
            historyCmd.Parameters.AddWithValue("@ExpiryDate", DBNull.Value)
        Else
            historyCmd.Parameters.AddWithValue("@ExpiryDate", CDate(ExpiryDate))
        End If

        ' DateChanged records the server's local time when the history row is built.
        historyCmd.Parameters.AddWithValue("@DateChanged", Now)
        historyCmd.Parameters.AddWithValue("@PasswordList", PasswordList)
        historyCmd.Parameters.AddWithValue("@UserID", UserID)
        historyCmd.Parameters.AddWithValue("@FirstName", FirstName)
        historyCmd.Parameters.AddWithValue("@Surname", Surname)
        historyCmd.Parameters.AddWithValue("@PasswordID", PasswordID)

        ' Using disposes the connection after the single insert, including when ExecuteNonQuery
        ' throws, for example on a constraint violation.
        Using historyConn
            historyConn.Open()
            historyCmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region

End Class
