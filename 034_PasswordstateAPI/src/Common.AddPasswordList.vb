' Reads and writes password-list configuration in the Passwordstate SQL Server database, all
' through the same "PasswordstateConnectionString" entry. One method loads a template row into a
' DataTable with typed columns, and two load per-column display settings for a list or for a
' template. Three methods insert rows: a new password list, its column settings, and its link to a
' template. Reads use SqlDataSource or SqlClient with named parameters, while writes use OLE DB
' with positional "?" parameters. AddPasswordList writes in two steps: it inserts the list and
' takes the new identity, then updates that row with values encrypted or hashed using the ID, and
' finally writes an audit entry.
Imports System.Web
Imports System.Web.Util
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement

Partial Public Class Common

    ''' <summary>
    ''' Returns the template row matching the ID as a new DataTable. It has one row when the ID
    ''' exists and none when it doesn't, and the authentication password is replaced by a processed
    ''' form of its stored value.
    ''' </summary>
    Public Shared Function QueryPasswordListTemplate(ByVal PasswordListTemplateID As Integer) As DataTable

        Dim SQLQuery As String = ""
        Dim args As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim dv As DataView = Nothing
        Dim dsPasswordListTemplates As New SqlDataSource

        ' SqlDataSource is a web control used here only to run the query, so the connection string
        ' must resolve through ConfigurationManager in the hosting process.
        dsPasswordListTemplates.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        Dim dtReturn As New DataTable

        Dim DT As New DataTable

        ' The select list has the same fields, in the same order, as the columns built below. A
        ' field added here also needs a column there and an argument in the Rows.Add call.
        SQLQuery = "SELECT PasswordListTemplates.PasswordListTemplateID, PasswordListTemplates.PasswordList, PasswordListTemplates.Description, PasswordListTemplates.ImageFileName, PasswordListTemplates.Guide, PasswordListTemplates.AllowExport, PasswordListTemplates.PrivatePasswordList, PasswordListTemplates.TimeBasedAccessRequired, PasswordListTemplates.HandshakeApprovalRequired, "
        SQLQuery = SQLQuery & "PasswordListTemplates.PasswordStrengthPolicyID, PasswordListTemplates.PasswordGeneratorID, PasswordListTemplates.CodePage, PasswordListTemplates.PreventPasswordReuse, PasswordListTemplates.AuthenticationType, PasswordListTemplates.AuthenticationPassword, PasswordListTemplates.AuthenticationPerSession, PasswordListTemplates.PreventExpiryDateModification, "
        SQLQuery = SQLQuery & "PasswordListTemplates.ResetExpiryDate, PasswordListTemplates.PreventDragDrop, PasswordListTemplates.PreventBadPasswordUse, PasswordListTemplates.ProvideAccessReason, PasswordListTemplates.SetExpiryDate, PasswordListTemplates.ShowActiveDirectoryActions, PasswordListTemplates.EnablePasswordResetSchedule, PasswordListTemplates.PasswordResetSchedule, "
        SQLQuery = SQLQuery & "PasswordListTemplates.AddDaysToExpiryDate, PasswordListTemplates.PasswordResetEnabled, PasswordListTemplates.ForcePasswordGenerator, PasswordListTemplates.HidePasswords, PasswordListTemplates.ShowGuide "
        SQLQuery = SQLQuery & "FROM [PasswordListTemplates] "
        SQLQuery = SQLQuery & "WHERE (PasswordListTemplates.PasswordListTemplateID = @PasswordListTemplateID) "
        SQLQuery = SQLQuery & "ORDER BY PasswordListTemplates.PasswordList"

        dsPasswordListTemplates.SelectCommand = SQLQuery

        ' This overload of SelectParameters.Add takes a string value, so the integer ID is passed
        ' as text and left for the server to compare against the key column.
        dsPasswordListTemplates.SelectParameters.Add("PasswordListTemplateID", CStr(PasswordListTemplateID))

        ' With the default DataSet mode, Select fills the data source's data set and returns a
        ' DataView over it, which the loop below walks.
        dv = dsPasswordListTemplates.Select(args)

        ' Columns added without a DataType default to String. Rows.Add then converts each argument
        ' to its column's type by position, so a database value that can't convert to Int32 or
        ' Boolean throws here, while DBNull is kept as-is.
        dtReturn.Columns.Add("PasswordListTemplateID").DataType = GetType(System.Int32)
        dtReturn.Columns.Add("PasswordList")
        dtReturn.Columns.Add("Description")
        dtReturn.Columns.Add("ImageFileName")
        dtReturn.Columns.Add("Guide")
        dtReturn.Columns.Add("AllowExport").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("PrivatePasswordList").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("TimeBasedAccessRequired").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("HandshakeApprovalRequired").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("PasswordStrengthPolicyID").DataType = GetType(System.Int32)
        dtReturn.Columns.Add("PasswordGeneratorID").DataType = GetType(System.Int32)
        dtReturn.Columns.Add("CodePage")
        dtReturn.Columns.Add("PreventPasswordReuse")
        dtReturn.Columns.Add("AuthenticationType").DataType = GetType(System.Int32)
        dtReturn.Columns.Add("AuthenticationPassword")
        dtReturn.Columns.Add("AuthenticationPerSession").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("PreventExpiryDateModification").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("ResetExpiryDate").DataType = GetType(System.Int32)
        dtReturn.Columns.Add("PreventDragDrop").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("PreventBadPasswordUse").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("ProvideAccessReason").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("SetExpiryDate")
        dtReturn.Columns.Add("ShowActiveDirectoryActions").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("EnablePasswordResetSchedule").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("PasswordResetSchedule")
        dtReturn.Columns.Add("AddDaysToExpiryDate")
        dtReturn.Columns.Add("PasswordResetEnabled").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("ForcePasswordGenerator").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("HidePasswords").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("ShowGuide").DataType = GetType(System.Boolean)
        dtReturn.Columns.Add("AuthorisedAPICalls")

        For Each drv As DataRowView In dv

            ' Every returned row gets this same literal for AuthorisedAPICalls. The template's own
            ' table is not queried for that field.
            Dim AuthorisedAPICalls As String = "True:True:True:True:False:False"

            ' The stored AuthenticationPassword goes through CheckNullByte, then AES_Decrypt, then
            ' ExtractPasswordValue together with the table, key column, row ID and column name.
            ' Only that result reaches the table. For comparison, AddPasswordList stores this kind
            ' of value as the list ID, a separator and the password before encrypting.
            dtReturn.Rows.Add(drv("PasswordListTemplateID"), drv("PasswordList"), drv("Description"), drv("ImageFileName").ToString(), drv("Guide"), drv("AllowExport"), drv("PrivatePasswordList"), drv("TimeBasedAccessRequired"), drv("HandshakeApprovalRequired"), drv("PasswordStrengthPolicyID"), drv("PasswordGeneratorID"), drv("CodePage"), drv("PreventPasswordReuse"), drv("AuthenticationType"), ExtractPasswordValue("PasswordListTemplates", "PasswordListTemplateID", CStr(drv("PasswordListTemplateID")), "AuthenticationPassword", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(drv("AuthenticationPassword")))), drv("AuthenticationPerSession"), drv("PreventExpiryDateModification"), drv("ResetExpiryDate"), drv("PreventDragDrop"), drv("PreventBadPasswordUse"), drv("ProvideAccessReason"), drv("SetExpiryDate"), drv("ShowActiveDirectoryActions"), drv("EnablePasswordResetSchedule"), drv("PasswordResetSchedule"), drv("AddDaysToExpiryDate"), drv("PasswordResetEnabled"), drv("ForcePasswordGenerator"), drv("HidePasswords"), drv("ShowGuide"), AuthorisedAPICalls)

        Next drv

        ' AcceptChanges marks the added rows Unchanged, so code that inspects RowState or calls
        ' GetChanges on the result sees no pending inserts.
        dtReturn.AcceptChanges()

        ' The view and the data source are released once their rows have been copied. The returned
        ' table keeps no reference to either.
        dv.Dispose()
        dsPasswordListTemplates.Dispose()

        Return dtReturn

    End Function

    ''' <summary>
    ''' Copies the column-settings rows of one password list into a table whose 18 string columns
    ''' are named after the source fields. A list with no settings row yields an empty table that
    ''' still has all the columns.
    ''' </summary>
    Public Shared Function QueryPasswordListColumnSettingsDataTable(ByVal PasswordListID As Integer) As DataTable

        Dim SQLQuery As String = ""
        Dim DT As New DataTable
        DT = New DataTable

        DT.Columns.Add("UserName_Settings")
        DT.Columns.Add("Description_Settings")
        DT.Columns.Add("AccountType_Settings")
        DT.Columns.Add("URL_Settings")
        DT.Columns.Add("Password_Settings")
        DT.Columns.Add("PasswordStrength_Settings")
        DT.Columns.Add("ExpiryDate_Settings")
        DT.Columns.Add("Notes_Settings")
        DT.Columns.Add("GenericField1_Settings")
        DT.Columns.Add("GenericField2_Settings")
        DT.Columns.Add("GenericField3_Settings")
        DT.Columns.Add("GenericField4_Settings")
        DT.Columns.Add("GenericField5_Settings")
        DT.Columns.Add("GenericField6_Settings")
        DT.Columns.Add("GenericField7_Settings")
        DT.Columns.Add("GenericField8_Settings")
        DT.Columns.Add("GenericField9_Settings")
        DT.Columns.Add("GenericField10_Settings")

        ' Each call opens its own SqlConnection, and the Using block closes it even if the read
        ' throws.
        Using oleDB_conn = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDB_conn.Open()

            SQLQuery = SQLQuery & "SELECT * "
            SQLQuery = SQLQuery & "FROM [PasswordListColumnSettings] "
            SQLQuery = SQLQuery & "WHERE (PasswordListID = @PasswordListID)"

            Dim cmd As New SqlCommand(SQLQuery, oleDB_conn)
            ' AddWithValue infers the SQL type from the Integer argument, so the parameter is sent
            ' as int.
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            ' The reader must be disposed or closed before another command can use this
            ' connection. It is disposed explicitly after the loop, inside the Using block.
            Dim oleDB_data_reader As SqlDataReader = cmd.ExecuteReader()
            If (oleDB_data_reader.HasRows) Then
                While oleDB_data_reader.Read()

                    ' The query is SELECT *, but only these 18 fields are read, by name. Any other
                    ' column in the table is ignored, and a missing one throws
                    ' IndexOutOfRangeException. Values land in the columns by position, so this
                    ' list must keep the order of the column definitions above.
                    DT.Rows.Add(oleDB_data_reader("UserName_Settings"), oleDB_data_reader("Description_Settings"), oleDB_data_reader("AccountType_Settings"), oleDB_data_reader("URL_Settings"), oleDB_data_reader("Password_Settings"), oleDB_data_reader("PasswordStrength_Settings"), oleDB_data_reader("ExpiryDate_Settings"), oleDB_data_reader("Notes_Settings"), oleDB_data_reader("GenericField1_Settings"), oleDB_data_reader("GenericField2_Settings"), oleDB_data_reader("GenericField3_Settings"), oleDB_data_reader("GenericField4_Settings"), oleDB_data_reader("GenericField5_Settings"), oleDB_data_reader("GenericField6_Settings"), oleDB_data_reader("GenericField7_Settings"), oleDB_data_reader("GenericField8_Settings"), oleDB_data_reader("GenericField9_Settings"), oleDB_data_reader("GenericField10_Settings"))

                End While
            End If

            oleDB_data_reader.Dispose()

        End Using

        ' Every column is untyped, so values arrive as strings or DBNull, and callers have to
        ' parse any numeric or flag content themselves.
        Return DT

    End Function

    ''' <summary>
    ''' Does the same as the list version above but reads from the template column-settings table
    ''' keyed by template ID. The two methods must stay in step if a settings field is added.
    ''' </summary>
    Public Shared Function QueryPasswordListTemplateColumnSettingsDataTable(ByVal PasswordListTemplateID As Integer) As DataTable

        Dim SQLQuery As String = ""
        Dim DT As New DataTable
        DT = New DataTable

        DT.Columns.Add("UserName_Settings")
        DT.Columns.Add("Description_Settings")
        DT.Columns.Add("AccountType_Settings")
        DT.Columns.Add("URL_Settings")
        DT.Columns.Add("Password_Settings")
        DT.Columns.Add("PasswordStrength_Settings")
        DT.Columns.Add("ExpiryDate_Settings")
        DT.Columns.Add("Notes_Settings")
        DT.Columns.Add("GenericField1_Settings")
        DT.Columns.Add("GenericField2_Settings")
        DT.Columns.Add("GenericField3_Settings")
        DT.Columns.Add("GenericField4_Settings")
        DT.Columns.Add("GenericField5_Settings")
        DT.Columns.Add("GenericField6_Settings")
        DT.Columns.Add("GenericField7_Settings")
        DT.Columns.Add("GenericField8_Settings")
        DT.Columns.Add("GenericField9_Settings")
        DT.Columns.Add("GenericField10_Settings")

        Using oleDB_conn = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDB_conn.Open()

            SQLQuery = SQLQuery & "SELECT * "
            SQLQuery = SQLQuery & "FROM [PasswordListTemplateColumnSettings] "
            ' The filter uses the template ID parameter. When no settings row exists for the
            ' template, the caller gets an empty table.
            SQLQuery = SQLQuery & "WHERE (PasswordListTemplateID = @PasswordListTemplateID)"

            Dim cmd As New SqlCommand(SQLQuery, oleDB_conn)
            cmd.Parameters.AddWithValue("@PasswordListTemplateID", PasswordListTemplateID)

            Dim oleDB_data_reader As SqlDataReader = cmd.ExecuteReader()
            If (oleDB_data_reader.HasRows) Then
                While oleDB_data_reader.Read()

                    DT.Rows.Add(oleDB_data_reader("UserName_Settings"), oleDB_data_reader("Description_Settings"), oleDB_data_reader("AccountType_Settings"), oleDB_data_reader("URL_Settings"), oleDB_data_reader("Password_Settings"), oleDB_data_reader("PasswordStrength_Settings"), oleDB_data_reader("ExpiryDate_Settings"), oleDB_data_reader("Notes_Settings"), oleDB_data_reader("GenericField1_Settings"), oleDB_data_reader("GenericField2_Settings"), oleDB_data_reader("GenericField3_Settings"), oleDB_data_reader("GenericField4_Settings"), oleDB_data_reader("GenericField5_Settings"), oleDB_data_reader("GenericField6_Settings"), oleDB_data_reader("GenericField7_Settings"), oleDB_data_reader("GenericField8_Settings"), oleDB_data_reader("GenericField9_Settings"), oleDB_data_reader("GenericField10_Settings"))

                End While
            End If

            oleDB_data_reader.Dispose()

        End Using

        Return DT

    End Function

    ''' <summary>
    ''' Inserts one column-settings row for a password list. All 18 settings are passed as strings
    ''' and stored unchanged.
    ''' </summary>
    Public Shared Sub AddPasswordListColumnsSettings(ByVal PasswordListID As Integer, ByVal UserName_Settings As String, ByVal Description_Settings As String, ByVal AccountType_Settings As String, ByVal URL_Settings As String, ByVal Password_Settings As String, ByVal PasswordStrength_Settings As String, ByVal ExpiryDate_Settings As String, ByVal Notes_Settings As String, ByVal GenericField1_Settings As String, ByVal GenericField2_Settings As String, ByVal GenericField3_Settings As String, ByVal GenericField4_Settings As String, ByVal GenericField5_Settings As String, ByVal GenericField6_Settings As String, ByVal GenericField7_Settings As String, ByVal GenericField8_Settings As String, ByVal GenericField9_Settings As String, ByVal GenericField10_Settings As String)

        Dim SQLQuery As String = ""
        ' "Provider=SQLOLEDB;" is prefixed to the same connection string the SqlClient readers
        ' use, so that string must stay valid for both the SqlClient and the OLE DB provider.
        Dim newConn As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim newCmd As New OleDbCommand(SQLQuery, newConn)

        ' OLE DB ignores parameter names and binds each "?" by position. The column list here and
        ' the order of the AddWithValue calls below must match exactly.
        SQLQuery = "INSERT INTO [PasswordListColumnSettings] (UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, GenericField1_Settings, GenericField2_Settings, " _
          & "GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings, PasswordListID) " _
          & "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

        ' The command is rebuilt now that the SQL text has been assembled. The instance created at
        ' declaration carried an empty query.
        newCmd = New OleDbCommand(SQLQuery, newConn)

        newCmd.Parameters.AddWithValue("UserName_Settings", UserName_Settings)
        newCmd.Parameters.AddWithValue("Description_Settings", Description_Settings)
        newCmd.Parameters.AddWithValue("AccountType_Settings", AccountType_Settings)
        newCmd.Parameters.AddWithValue("URL_Settings", URL_Settings)
        newCmd.Parameters.AddWithValue("Password_Settings", Password_Settings)
        newCmd.Parameters.AddWithValue("PasswordStrength_Settings", PasswordStrength_Settings)
        newCmd.Parameters.AddWithValue("ExpiryDate_Settings", ExpiryDate_Settings)
        newCmd.Parameters.AddWithValue("Notes_Settings", Notes_Settings)
        newCmd.Parameters.AddWithValue("GenericField1_Settings", GenericField1_Settings)
        newCmd.Parameters.AddWithValue("GenericField2_Settings", GenericField2_Settings)
        newCmd.Parameters.AddWithValue("GenericField3_Settings", GenericField3_Settings)
        newCmd.Parameters.AddWithValue("GenericField4_Settings", GenericField4_Settings)
        newCmd.Parameters.AddWithValue("GenericField5_Settings", GenericField5_Settings)
        newCmd.Parameters.AddWithValue("GenericField6_Settings", GenericField6_Settings)
        newCmd.Parameters.AddWithValue("GenericField7_Settings", GenericField7_Settings)
        newCmd.Parameters.AddWithValue("GenericField8_Settings", GenericField8_Settings)
        newCmd.Parameters.AddWithValue("GenericField9_Settings", GenericField9_Settings)
        newCmd.Parameters.AddWithValue("GenericField10_Settings", GenericField10_Settings)
        ' PasswordListID is the last column in the INSERT, so its parameter must be added last.
        ' Moving it earlier would shift every value into the wrong column.
        newCmd.Parameters.AddWithValue("PasswordListID", PasswordListID)

        ' Close runs only on success, but Dispose in Finally releases the connection on either
        ' path, and any exception still propagates to the caller.
        Try
            newConn.Open()
            newCmd.ExecuteNonQuery()

            newConn.Close()
        Finally
            newCmd.Dispose()
            newConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Records that a password list was created from a template by adding one row to the link
    ''' table. Nothing checks for an existing link, so calling it twice adds a second row unless the
    ''' database rejects it.
    ''' </summary>
    Public Shared Sub LinkPasswordListToTemplate(ByVal PasswordListTemplateID As String, ByVal PasswordListID As String)

        Dim SQLQuery As String = ""
        Dim newConn As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        SQLQuery = "INSERT INTO [LinkedPasswordLists] (PasswordListTemplateID, PasswordListID) "
        SQLQuery = SQLQuery & "VALUES (?, ?) "

        Dim newCmd As New OleDbCommand(SQLQuery, newConn)
        ' Both IDs arrive as String and are bound as text parameters in the order of the column
        ' list. They are not parsed or validated before the insert.
        newCmd.Parameters.AddWithValue("PasswordListTemplateID", PasswordListTemplateID)
        newCmd.Parameters.AddWithValue("PasswordListID", PasswordListID)

        Try
            newConn.Open()
            newCmd.ExecuteNonQuery()
            newConn.Close()
        Finally
            newCmd.Dispose()
            newConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Creates a password list and returns its new ID. Most settings go in with one INSERT. The
    ''' authentication password, the authorised API calls and a hash of selected settings follow in
    ''' an UPDATE, because the encrypted values include the ID, which only exists after the insert.
    ''' </summary>
    Public Shared Function AddPasswordList(ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As Integer, ByVal PasswordGeneratorID As String,
                                           ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As Integer, ByVal AuthenticationPerSession As Boolean, ByVal AuthenticationPassword As String, ByVal PreventExpiryDateModification As Boolean, ByVal SetExpiryDate As Integer, ByVal ResetExpiryDate As Integer, ByVal PreventDragDrop As Boolean,
                                           ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean, ByVal ShowActiveDirectoryActions As Boolean, ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As Integer, ByVal AuthorisedAPICalls As String, ByVal PasswordResetEnabled As Boolean, ByVal ForcePasswordGenerator As Boolean,
                                           ByVal HidePasswords As Boolean, ByVal ShowGuide As Boolean) As Integer

        ' Stays 0 until ExecuteScalar returns. If the insert throws, the exception leaves the
        ' method before the ID is used.
        Dim PasswordListID As Integer = 0
        Dim GUIDText As String = ""
        Dim SQLQuery As String = ""
        Dim newConn As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        ' NOCOUNT stops the INSERT from returning a row-count result, so the first result
        ' ExecuteScalar reads is the value from SELECT @@IDENTITY.
        SQLQuery = "SET NOCOUNT ON "
        SQLQuery = SQLQuery & "INSERT INTO [PasswordLists] (PasswordList, Description, ImageFileName, Guide, AllowExport, PrivatePasswordList, TimeBasedAccessRequired, HandshakeApprovalRequired, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, "
        SQLQuery = SQLQuery & "AuthenticationType, AuthenticationPerSession, PreventExpiryDateModification, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, SetExpiryDate, ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetSchedule, "
        SQLQuery = SQLQuery & "AddDaysToExpiryDate, PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide) "
        SQLQuery = SQLQuery & "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "
        ' @@IDENTITY returns the last identity value generated on this connection, here the new
        ' PasswordLists key, in the same batch as the insert.
        SQLQuery = SQLQuery & "SELECT @@IDENTITY "
        SQLQuery = SQLQuery & "SET NOCOUNT OFF"

        Dim newCmd As New OleDbCommand(SQLQuery, newConn)
        ' These parameters bind positionally to the "?" list. Their order must match the INSERT
        ' column list, which puts PrivatePasswordList before TimeBasedAccessRequired, unlike the
        ' method's argument order.
        newCmd.Parameters.AddWithValue("PasswordList", PasswordList)
        newCmd.Parameters.AddWithValue("Description", Description)
        newCmd.Parameters.AddWithValue("ImageFileName", ImageFileName)
        newCmd.Parameters.AddWithValue("Guide", Guide)
        newCmd.Parameters.AddWithValue("AllowExport", AllowExport)
        newCmd.Parameters.AddWithValue("PrivatePasswordList", PrivatePasswordList)
        newCmd.Parameters.AddWithValue("TimeBasedAccessRequired", TimeBasedAccessRequired)
        newCmd.Parameters.AddWithValue("HandshakeApprovalRequired", HandshakeApprovalRequired)
        newCmd.Parameters.AddWithValue("PasswordStrengthPolicyID", PasswordStrengthPolicyID)
        newCmd.Parameters.AddWithValue("PasswordGeneratorID", PasswordGeneratorID)
        newCmd.Parameters.AddWithValue("CodePage", CodePage)
        newCmd.Parameters.AddWithValue("PreventPasswordReuse", PreventPasswordReuse)
        newCmd.Parameters.AddWithValue("AuthenticationType", AuthenticationType)

        newCmd.Parameters.AddWithValue("AuthenticationPerSession", AuthenticationPerSession)
        newCmd.Parameters.AddWithValue("PreventExpiryDateModification", PreventExpiryDateModification)
        newCmd.Parameters.AddWithValue("ResetExpiryDate", ResetExpiryDate)
        newCmd.Parameters.AddWithValue("PreventDragDrop", PreventDragDrop)
        newCmd.Parameters.AddWithValue("PreventBadPasswordUse", PreventBadPasswordUse)
        newCmd.Parameters.AddWithValue("ProvideAccessReason", ProvideAccessReason)
        newCmd.Parameters.AddWithValue("SetExpiryDate", SetExpiryDate)
        newCmd.Parameters.AddWithValue("ShowActiveDirectoryActions", ShowActiveDirectoryActions)

        newCmd.Parameters.AddWithValue("EnablePasswordResetSchedule", EnablePasswordResetSchedule)
        newCmd.Parameters.AddWithValue("PasswordResetSchedule", PasswordResetSchedule)
        newCmd.Parameters.AddWithValue("AddDaysToExpiryDate", AddDaysToExpiryDate)
        newCmd.Parameters.AddWithValue("PasswordResetEnabled", PasswordResetEnabled)

        newCmd.Parameters.AddWithValue("ForcePasswordGenerator", ForcePasswordGenerator)
        newCmd.Parameters.AddWithValue("HidePasswords", HidePasswords)
        newCmd.Parameters.AddWithValue("ShowGuide", ShowGuide)

        Try
            newConn.Open()
            ' The identity comes back as a numeric value. Converting it through Long and then
            ' Integer makes a value above Int32.MaxValue throw OverflowException.
            PasswordListID = CInt(CLng(newCmd.ExecuteScalar()))
            newConn.Close()
        Finally
            newCmd.Dispose()
            newConn.Dispose()
        End Try

        ' The second statement uses its own connection, and nothing wraps it in a transaction with
        ' the insert. If it fails, the inserted row stays, with AuthenticationPassword,
        ' AuthorisedAPICalls and GUID not set.
        Dim newConn2 As New OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim newCmd2 As OleDbCommand

        ' Positional again: password, API calls, GUID, then the ID for the WHERE clause. The
        ' parameters below are added in that order.
        SQLQuery = "UPDATE [PasswordLists] SET AuthenticationPassword = ?, AuthorisedAPICalls = ?, GUID = ? WHERE (PasswordListID = ?)"

        newCmd2 = New OleDbCommand(SQLQuery, newConn2)

        ' & turns Booleans into "True" or "False" and numbers into digits, and puts no separators
        ' between values. For example, ID 57, AllowExport True, the next three flags False, policy
        ' 1, generator "2", two zeros, two False, ResetExpiryDate 0 and three False give
        ' "57TrueFalseFalseFalse1200FalseFalse0FalseFalseFalse". Only these fields feed the hash,
        ' so the list name, description and the other settings do not affect it.
        GUIDText = PasswordListID & AllowExport & PrivatePasswordList & TimeBasedAccessRequired & HandshakeApprovalRequired & PasswordStrengthPolicyID & PasswordGeneratorID & PreventPasswordReuse & AuthenticationType & AuthenticationPerSession & PreventExpiryDateModification & ResetExpiryDate & PreventDragDrop & PreventBadPasswordUse & ProvideAccessReason

        ' An empty password is stored as NULL rather than encrypted. A non-empty one is prefixed
        ' with the list ID and the "¿" separator before AES_Decrypt's counterpart encrypts it,
        ' which ties the ciphertext to this row.
        If AuthenticationPassword <> "" Then
            newCmd2.Parameters.AddWithValue("AuthenticationPassword", Passwordstate.Crypto.AES_Encrypt(PasswordListID & "¿" & AuthenticationPassword))
        Else
            newCmd2.Parameters.AddWithValue("AuthenticationPassword", DBNull.Value)
        End If

        ' AuthorisedAPICalls is always encrypted with the same ID prefix, even when it is empty,
        ' so this column is never left NULL by a successful update.
        newCmd2.Parameters.AddWithValue("AuthorisedAPICalls", Passwordstate.Crypto.AES_Encrypt(PasswordListID & "¿" & AuthorisedAPICalls))
        ' The GUID column holds the HMAC of the settings string built above, not a generated
        ' unique identifier. Recomputing it needs the same fields concatenated in the same order.
        newCmd2.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(GUIDText))
        newCmd2.Parameters.AddWithValue("PasswordListID", PasswordListID)

        ' As with the insert, an exception here propagates after the command and connection are
        ' disposed, so neither the audit entry nor the return below happens.
        Try
            newConn2.Open()
            newCmd2.ExecuteNonQuery()
            newConn2.Close()
        Finally
            newCmd2.Dispose()
            newConn2.Dispose()
        End Try

        ' The audit entry is written only after both statements succeed. It always names the Web
        ' API account as the actor and uses the new ID as the object reference.
        AddAuditing("Password List Added", "Web API Account (WebAPI) added a new Password List called '" & PasswordList & "'.", PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

        ' The returned ID is the identity read back after the insert, the same value that was used
        ' to key and encrypt the update.
        Return PasswordListID

    End Function

End Class
