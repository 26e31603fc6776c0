' Updates the reset, heartbeat, validation, host and domain settings of one row in the Passwords
' table from a PasswordPut, writing only the fields the caller supplied. The method makes two
' passes over the same optional fields. The first appends a SET assignment for each field that is
' not Nothing and counts them. The second binds a parameter for each, so both passes must test the
' same conditions. Host and domain lookups and the script and account checks all run in the first
' pass, before the connection is opened.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Web
Imports System.Web.Http
Imports System.Configuration
Imports System.Web.Mvc
Imports System.DirectoryServices
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json
Imports Moserware.SecretSplitter
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Net.Http.Formatting
Imports System.Security.Permissions
Imports System.Web.Http.ModelBinding
Imports System.Data.SqlTypes
Imports System.Globalization.CultureInfo


Partial Public Class Common

    ''' <summary>
    ''' MyPassword.PasswordID selects the row to update; any other property left as Nothing keeps
    ''' its current database value.
    ''' </summary>
    Public Shared Sub UpdatePasswordResetAndValidationFields(ByVal MyPassword As PasswordPut)

        ' Begin building SQL query
        Dim SQLQuery As String = ""
        ' Number of SET assignments added; zero means the request changes nothing and the command
        ' is never executed.
        Dim ValueToCount As Integer = 0
        ' Filled from HostName in the first pass and reused when binding @HostID, so the lookup
        ' runs only once.
        Dim HostID As String = ""
        ' Filled from ADDomainNetBIOS in the first pass and reused when binding @ADDomainID.
        Dim ADDomainID As String = ""
        ' Created here but opened only in the final step, and only when there is something to
        ' update.
        Dim ConnectionToDatabase As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)


        ' Check for Fields with no Data and remove
        SQLQuery = "UPDATE [Passwords] SET "

        ' Each block below appends one assignment ending in a comma; the trailing comma is trimmed
        ' once all blocks have run.
        If Not IsNothing(MyPassword.AccountTypeID) Then
            SQLQuery = SQLQuery & " AccountTypeID = @AccountTypeID,"
            ' Count fields, so that we can check if we need to update anything.
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.EnablePasswordResetSchedule) Then
            SQLQuery = SQLQuery & " EnablePasswordResetSchedule = @EnablePasswordResetSchedule,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.PasswordResetSchedule) Then
            SQLQuery = SQLQuery & " PasswordResetSchedule = @PasswordResetSchedule,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.AddDaysToExpiryDate) Then
            SQLQuery = SQLQuery & " AddDaysToExpiryDate = @AddDaysToExpiryDate,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.PasswordResetEnabled) Then
            SQLQuery = SQLQuery & " PasswordResetEnabled = @PasswordResetEnabled,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.ScriptID) Then
            ' CheckResetScriptExists is called before the assignment is appended; the privileged
            ' account and validation script blocks follow the same order.
            CheckResetScriptExists(MyPassword.ScriptID)
            SQLQuery = SQLQuery & " ScriptID = @ScriptID,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.PrivilegedAccountID) Then
            CheckPrivilegedAccountExists(MyPassword.PrivilegedAccountID)
            SQLQuery = SQLQuery & " PrivilegedAccountID = @PrivilegedAccountID,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.HeartbeatEnabled) Then
            SQLQuery = SQLQuery & " HeartbeatEnabled = @HeartbeatEnabled,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.HeartbeatSchedule) Then
            SQLQuery = SQLQuery & " HeartbeatSchedule = @HeartbeatSchedule,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.ValidationScriptID) Then
            CheckValidationScriptExists(MyPassword.ValidationScriptID)
            SQLQuery = SQLQuery & " ValidationScriptID = @ValidationScriptID,"
            ValueToCount = ValueToCount + 1
        End If

        If Not IsNothing(MyPassword.HostName) Then
            HostID = QueryHostID(MyPassword.HostName)
            ' An empty string from QueryHostID means no match, so the request is answered with 400
            ' Bad Request and no HostID assignment is added.
            If HostID = "" Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Host Name was not found in the database."), True)
            Else
                SQLQuery = SQLQuery & " HostID = @HostID,"
                ValueToCount = ValueToCount + 1
            End If
        End If

        If Not IsNothing(MyPassword.ADDomainNetBIOS) Then
            ' Need to check for ADDomainID Name (if passed in)
            ADDomainID = QueryADDomainID(MyPassword.ADDomainNetBIOS)
            ' Same rule as the host name: an empty ID means the NetBIOS name had no match, and
            ' ADDomainID is left out of the SET list.
            If ADDomainID = "" Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ADDomainNetBIOS value was not found in the database."), True)
            Else
                SQLQuery = SQLQuery & " ADDomainID = @ADDomainID,"
                ValueToCount = ValueToCount + 1
            End If
        End If

        ' Remove the final comma in the SetLine and add the where clause
        Dim c() As Char = New Char() {","c, " "c}
        ' If only AccountTypeID was supplied, "UPDATE [Passwords] SET  AccountTypeID =
        ' @AccountTypeID," loses its final comma here, and the next line gives "... =
        ' @AccountTypeID WHERE (PasswordID = @PasswordID)".
        SQLQuery = SQLQuery.TrimEnd(c)
        SQLQuery = SQLQuery & " WHERE (PasswordID = @PasswordID)"

        ' Lets populate the Database go for it
        Dim myCommand As New SqlCommand(SQLQuery, ConnectionToDatabase)


        ' Add Parameters for fields with data
        If Not IsNothing(MyPassword.AccountTypeID) Then
            ' Parameters are added under the same Nothing tests as the SET assignments, so each
            ' placeholder in the query gets exactly one value.
            myCommand.Parameters.AddWithValue("@AccountTypeID", MyPassword.AccountTypeID)
        End If

        If Not IsNothing(MyPassword.EnablePasswordResetSchedule) Then
            myCommand.Parameters.AddWithValue("@EnablePasswordResetSchedule", MyPassword.EnablePasswordResetSchedule)
        End If

        If Not IsNothing(MyPassword.PasswordResetSchedule) Then
            ' Lets check we have leading zeros on the Hour and Minute time of day
            Dim LocalTime() As String
            Dim Hour As String = ""
            Dim Minute As String = ""

            ' A schedule without a colon is rejected as a bad request. Parts after a second
            ' colon are dropped, so "9:5" becomes "09:05" and "9:5:30" also becomes "09:05".
            LocalTime = MyPassword.PasswordResetSchedule.Split(":"c)
            If LocalTime.Length < 2 Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PasswordResetSchedule value must be in the format HH:MM."), True)
            End If
            ' PadLeft only widens; a part that already has two or more characters, such as "123",
            ' passes through unchanged.
            Hour = LocalTime(0).ToString.PadLeft(2, "0"c)
            Minute = LocalTime(1).ToString.PadLeft(2, "0"c)

            myCommand.Parameters.AddWithValue("@PasswordResetSchedule", Hour + ":" + Minute)
        End If

        If Not IsNothing(MyPassword.AddDaysToExpiryDate) Then
            myCommand.Parameters.AddWithValue("@AddDaysToExpiryDate", MyPassword.AddDaysToExpiryDate)
        End If

        If Not IsNothing(MyPassword.PasswordResetEnabled) Then
            myCommand.Parameters.AddWithValue("@PasswordResetEnabled", MyPassword.PasswordResetEnabled)
        End If

        If Not IsNothing(MyPassword.ScriptID) Then
            myCommand.Parameters.AddWithValue("@ScriptID", MyPassword.ScriptID)
        End If

        If Not IsNothing(MyPassword.PrivilegedAccountID) Then
            myCommand.Parameters.AddWithValue("@PrivilegedAccountID", MyPassword.PrivilegedAccountID)
        End If

        If Not IsNothing(MyPassword.HeartbeatEnabled) Then
            myCommand.Parameters.AddWithValue("@HeartbeatEnabled", MyPassword.HeartbeatEnabled)
        End If

        If Not IsNothing(MyPassword.HeartbeatSchedule) Then
            ' Lets check we have leading zeros on the Hour and Minute time of day
            Dim LocalTime() As String
            Dim Hour As String = ""
            Dim Minute As String = ""

            ' Same normalisation as the reset schedule: "7:3" becomes "07:03", and anything after
            ' a second colon is dropped.
            LocalTime = MyPassword.HeartbeatSchedule.Split(":"c)
            Hour = LocalTime(0).ToString.PadLeft(2, "0"c)
            Minute = LocalTime(1).ToString.PadLeft(2, "0"c)

            myCommand.Parameters.AddWithValue("@HeartbeatSchedule", Hour + ":" + Minute)
        End If

        If Not IsNothing(MyPassword.ValidationScriptID) Then
            myCommand.Parameters.AddWithValue("@ValidationScriptID", MyPassword.ValidationScriptID)
        End If

        If Not IsNothing(MyPassword.HostName) Then
            ' Binds the ID resolved in the first pass, not the host name the caller sent.
            myCommand.Parameters.AddWithValue("@HostID", HostID)
        End If

        If Not IsNothing(MyPassword.ADDomainNetBIOS) Then
            myCommand.Parameters.AddWithValue("@ADDomainID", ADDomainID)
        End If

        ' Bound in every case, because the WHERE clause is part of every form of the query.
        myCommand.Parameters.AddWithValue("@PasswordID", MyPassword.PasswordID)

        ' With no fields the text would read "UPDATE [Passwords] SET WHERE (PasswordID =
        ' @PasswordID)", so the command is skipped instead of being sent.
        If ValueToCount > 0 Then
            ' The Using block disposes the connection once the update has run or thrown, which
            ' also closes it.
            Using (ConnectionToDatabase)
                ConnectionToDatabase.Open()
                myCommand.ExecuteNonQuery()
            End Using
        Else
            ' Nothing to write, so the unopened command and connection are released here instead.
            myCommand.Dispose()
            ConnectionToDatabase.Dispose()
        End If

    End Sub


End Class
