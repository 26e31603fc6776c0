Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Net
Imports PasswordstateAPI.Passwordstate

Partial Public Class Common

    ''' <summary>
    ''' Updates one password record from a PUT body (PasswordsController.Put calls it once for the
    ''' record, or once for each record sharing its LinkID). Only the fields the body carries change;
    ''' a new or generated password is checked against the list's bad-password, strength and reuse
    ''' rules as Post checks it, and is stored encrypted as "PasswordID¿value", as are encrypted and
    ''' password-type generic fields (hex). Then LastUpdated, permissions that expire on a password
    ''' change, history, subscriber mails and auditing, as for an added password. Returns the record.
    ''' </summary>
    Public Shared Function UpdatePassword(ByVal MyPassword As PasswordPut) As List(Of Password)
        ' The ID drives every later step: it finds the list, prefixes each encrypted value and
        ' picks the row in the UPDATE's WHERE clause.
        Dim PasswordID As Integer = CInt(MyPassword.PasswordID)
        Dim PasswordListID As Integer = QueryPasswordListID(PasswordID)
        ' Later steps read only element 0 of this list and of ColumnSettings, so each lookup is
        ' taken to return at least one row for the record's list.
        Dim PasswordList As List(Of PasswordList) = QueryPasswordList(PasswordListID, MyPassword.APIKey, False, False, False)
        Dim ColumnSettings As List(Of PasswordListColumnSettings) = QueryPasswordListColumnSettings(PasswordListID)
        ' Nothing here means the body leaves the password alone; it stays Nothing unless
        ' GeneratePassword asks for a new one below.
        Dim NewPassword As String = MyPassword.Password
        Dim Columns As New Dictionary(Of String, Object)

        If Not IsNothing(NewPassword) Then
            ' And and AndAlso share one precedence, so this reads (PreventBadPasswordUse And
            ' indicator <> 5) AndAlso the lookup. QueryBadPassword runs only when the first two
            ' hold, and a False answer refuses the password.
            If PasswordList(0).PreventBadPasswordUse = True And SystemSettings.BadPasswordStrengthIndicator <> 5 AndAlso QueryBadPassword(NewPassword) = False Then
                ShowHttpResponseMessage(HttpStatusCode.Forbidden, "The Password '" & NewPassword & "' is deemed to be a 'Bad Password' and cannot be used.", True)
            End If
            Dim Policy As PasswordStrengthPolicy = QueryPasswordStrengthPolicy(PasswordList(0).PasswordStrengthPolicyID)(0)
            ' Checked only when the policy makes compliance mandatory; the computed strength must
            ' reach PasswordStrengthCompliance, so a score one below it answers Forbidden.
            If Policy.ComplianceMandatory = True AndAlso GetPasswordStrength(NewPassword, Policy.CalculationWeightings, Policy.PreferredPasswordLength, Policy.MinimumLowerCaseCharacters, Policy.MinimumNumericCharacters, Policy.MinimumSymbolCharacters, Policy.MinimumUpperCaseCharacters, Policy.RequiresUpperAndLowerCase) < Policy.PasswordStrengthCompliance Then
                ShowHttpResponseMessage(HttpStatusCode.Forbidden, "The Password '" & NewPassword & "' does not meet the minimum Password Strength Policy settings and cannot be used.", True)
            End If
            ' PreventPasswordReuse is passed on as the reuse setting, and zero skips the check;
            ' any nonzero answer from OldPasswordMatch refuses the password.
            If PasswordList(0).PreventPasswordReuse > 0 AndAlso OldPasswordMatch(PasswordList(0).PreventPasswordReuse, PasswordID, NewPassword) <> 0 Then
                ShowHttpResponseMessage(HttpStatusCode.Forbidden, "The Password '" & NewPassword & "' has been used before for this record and cannot be reused.", True)
            End If
        ElseIf MyPassword.GeneratePassword = True Then
            ' A body password wins over GeneratePassword. A generated value skips the three checks
            ' above and comes from the list's generator, taking the only entry of a batch of one.
            NewPassword = GetRandomPassword(PasswordList(0).PasswordGeneratorID, 1, PasswordListID)(0).Password
        End If
        ' Unlike the encrypted generic fields below, this value goes into the column as
        ' AES_Encrypt returns it, without ToHexString.
        If Not IsNothing(NewPassword) Then Columns("Password") = Crypto.AES_Encrypt(PasswordID & "¿" & NewPassword)

        ' Each name is read by CallByName and also becomes a column name in the UPDATE, so it must
        ' match both a PasswordPut property and a Passwords column. Only Nothing skips a field; an
        ' empty string is written.
        For Each Field As String In New String() {"Title", "UserName", "Description", "AccountTypeID", "Notes", "URL", "ScriptID", "ValidationScriptID", "PrivilegedAccountID", "AddDaysToExpiryDate"}
            Dim Value As Object = CallByName(MyPassword, Field, CallType.Get)
            If Not IsNothing(Value) Then Columns(Field) = Value
        Next
        For Each Field As String In New String() {"AllowExport", "PasswordResetEnabled", "EnablePasswordResetSchedule", "HeartbeatEnabled"}
            Dim Value As Object = CallByName(MyPassword, Field, CallType.Get)
            ' CBool turns the body value into a Boolean before it is sent, so the parameter goes
            ' to SQL as a bit, not as text.
            If Not IsNothing(Value) Then Columns(Field) = CBool(Value)
        Next
        For Each Field As String In New String() {"PasswordResetSchedule", "HeartbeatSchedule"}
            Dim Value As Object = CallByName(MyPassword, Field, CallType.Get)
            ' Pads both parts of an H:M schedule to two digits, so 7:5 becomes 07:05. Parts after
            ' a second colon are dropped, and a value with no colon fails on index 1.
            If Not IsNothing(Value) Then Columns(Field) = Value.Split(":")(0).PadLeft(2, "0") & ":" & Value.Split(":")(1).PadLeft(2, "0")
        Next
        If Not IsNothing(MyPassword.ExpiryDate) Then Columns("ExpiryDate") = CDate(MyPassword.ExpiryDate)
        If Not IsNothing(MyPassword.HostName) Then
            Columns("HostID") = QueryHostID(MyPassword.HostName)
            ' An empty string from QueryHostID is refused with BadRequest. Only the ID is stored,
            ' never the name from the body.
            If Columns("HostID") = "" Then ShowHttpResponseMessage(HttpStatusCode.BadRequest, "The Host Name was not found in the database.", True)
        End If
        If Not IsNothing(MyPassword.ADDomainNetBIOS) Then
            Columns("ADDomainID") = QueryADDomainID(MyPassword.ADDomainNetBIOS)
            If Columns("ADDomainID") = "" Then ShowHttpResponseMessage(HttpStatusCode.BadRequest, "The ADDomainNetBIOS value was not found in the database.", True)
        End If

        For n As Integer = 1 To 10
            Dim Value As Object = CallByName(MyPassword, "GenericField" & n, CallType.Get)
            ' Field type "3" in the list's column settings marks a password-type generic field;
            ' this decides both generation and encryption below.
            Dim IsPasswordField As Boolean = CallByName(ColumnSettings(0), "GenericField" & n & "_FieldType", CallType.Get) = "3"
            ' With GenerateGenFieldPassword, each password-type field gets a fresh value that
            ' replaces whatever the body sent for it. A blank field generator falls back to the
            ' list's generator.
            If IsPasswordField AndAlso MyPassword.GenerateGenFieldPassword = True Then
                Dim GeneratorID As String = CallByName(ColumnSettings(0), "GenericField" & n & "_PasswordGeneratorID", CallType.Get)
                Value = GetRandomPassword(IIf(GeneratorID = "", PasswordList(0).PasswordGeneratorID, GeneratorID), 1, PasswordListID)(0).Password
            End If
            If Not IsNothing(Value) Then
                ' Or evaluates both sides, so the _EncryptedField setting is read even for
                ' password fields. For example, n = 4, value x and record 42 store
                ' ToHexString(AES_Encrypt("42¿x")).
                If IsPasswordField Or CallByName(ColumnSettings(0), "GenericField" & n & "_EncryptedField", CallType.Get) = True Then
                    Value = Crypto.ToHexString(Crypto.AES_Encrypt(PasswordID & "¿" & Value))
                End If
                Columns("GenericField" & n) = Value
            End If
        Next

        ' With nothing to change, the UPDATE is skipped, since an empty SET list is invalid SQL;
        ' LastUpdated, history, mails and auditing still run.
        If Columns.Count > 0 Then
            Using Connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Connection.Open()
                ' Column names come only from the fixed names in this method and map one to one to
                ' @name parameters, so each key gets its matching parameter in the loop below.
                Dim Command As New SqlCommand("UPDATE [Passwords] SET " & String.Join(", ", Columns.Keys.Select(Function(c) c & " = @" & c)) & " WHERE (PasswordID = @PasswordID)", Connection)
                For Each Column In Columns
                    Command.Parameters.AddWithValue("@" & Column.Key, Column.Value)
                Next
                ' PasswordID is never a key in Columns, so this parameter cannot collide with one
                ' added in the loop.
                Command.Parameters.AddWithValue("@PasswordID", PasswordID)
                Command.ExecuteNonQuery()
            End Using
        End If
        UpdatePasswordLastUpdatedField(PasswordID)

        ' The record is read back so that history and auditing see the stored row, including
        ' fields this body left unchanged.
        Dim Updated As List(Of Password) = QueryPassword(PasswordID, MyPassword.APIKey, False, False)
        Dim Record As Password = Updated(0)
        ' NewPassword is set for both a supplied and a generated password, so either one can
        ' trigger the access removal.
        If Not IsNothing(NewPassword) AndAlso QueryAccessExpiresOnPasswordChange(PasswordID) Then
            RemovePasswordAccess("", PasswordID, Record.Title, PasswordListID, PasswordList(0).PasswordList, "", "")
        End If
        NotifySubscribers("Password Updated", PasswordListID, PasswordList(0).PasswordList, PasswordID, Record.Title, "Passwordstate", "Web API")
        ' History receives the password in the same PasswordID¿value form that is encrypted into
        ' the column.
        AddPasswordHistory(PasswordListID, Record.Title, Record.UserName, Record.Description, Record.GenericField1, Record.GenericField2, Record.GenericField3, Record.GenericField4, Record.GenericField5, Record.GenericField6, Record.GenericField7, Record.GenericField8, Record.GenericField9, Record.GenericField10, Record.AccountTypeID, Record.Notes, Record.URL, PasswordID & "¿" & Record.Password, Record.ExpiryDate, PasswordList(0).PasswordList, PasswordID, "WebAPI", "Passwordstate", "Web API")

        Dim AuditDetails As String = "The Web API (WebAPI) updated the Password '" & Record.Title & "' (" & PasswordList(0).PasswordList & "). (Title = " & Record.Title
        If Record.UserName <> "" Then AuditDetails &= ", UserName = " & Record.UserName
        If Record.Description <> "" Then AuditDetails &= ", Description = " & Record.Description
        AddAuditing("Password Updated", AuditDetails & ").", PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

        Return Updated
    End Function

End Class
