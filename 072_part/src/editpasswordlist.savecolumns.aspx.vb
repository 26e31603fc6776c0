' Gathers the column configuration chosen on the list-editing page and packs each column's
' checkbox, label and option values into semicolon-delimited setting strings. It saves those
' strings through PasswordList.UpdatePasswordListColumnsSettings for the list whose ID is held in
' session state. It then compares each HD_ control's Checked state with the matching visibility
' checkbox. For the columns that differ, it builds one UPDATE statement against the
' PasswordListColumns table and runs it over OleDb. Both writes use the same session
' PasswordListID, and the settings save always runs first, whether or not the later update is
' skipped.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration
Imports Telerik.Web.UI


Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ' ######################################################################################
    ' ##################### Note: Partial Class continued in secondary files as well #######################
    ' ######################################################################################


#Region "Change Column Stuff"

    ''' <summary>
    ''' Reads the column controls on the page and writes in two steps: first the packed settings for
    ''' eight fixed columns and ten generic fields, then any changed visibility flags. There is no
    ''' Try block here, so an exception from the settings call or the database propagates to the
    ''' caller, and a failure in the second step leaves the first step already saved.
    ''' </summary>
    Public Sub UpdatePasswordListColumnSettings()

        ' If the session value is missing, CType of Nothing to Integer gives 0, and both the
        ' settings save and the WHERE clause below then use list ID 0.
        Dim PasswordListID As Integer = CType(Session("PasswordListID"), Integer)
        Dim PasswordListSettings, ChangeColumns As String
        ' There is one string per column, and each is passed by position to
        ' UpdatePasswordListColumnsSettings. Since all of them are strings, swapping two arguments
        ' would compile but store a setting under the wrong column.
        Dim UserNameSettings, DescriptionSettings, AccountTypeSettings, URLSettings, PasswordSettings, PasswordStrengthSettings, ExpiryDateSettings, NotesSettings, GenericField1Settings, GenericField2Settings, GenericField3Settings, GenericField4Settings, GenericField5Settings, GenericField6Settings, GenericField7Settings, GenericField8Settings, GenericField9Settings, GenericField10Settings As String

        ' PasswordListSettings is reused below as scratch space for each generic field's label. It
        ' never holds a whole-list value.
        PasswordListSettings = ""
        ' Fixed columns carry only two real values. Converting a Boolean to String gives "True" or
        ' "False", so a visible but optional user name packs as "True;False;;;;;": seven slots
        ' separated by semicolons, with the last five empty.
        UserNameSettings = CType(UserNameCheckBox.Checked, String) & ";" & CType(UserNameRequiredCheckBox.Checked, String) & ";;;;;"
        DescriptionSettings = CType(DescriptionCheckBox.Checked, String) & ";" & CType(DescriptionRequiredCheckBox.Checked, String) & ";;;;;"
        AccountTypeSettings = CType(AccountTypeCheckBox.Checked, String) & ";" & CType(AccountTypeRequiredCheckBox.Checked, String) & ";;;;;"
        URLSettings = CType(URLCheckBox.Checked, String) & ";" & CType(URLRequiredCheckBox.Checked, String) & ";;;;;"
        PasswordSettings = CType(PasswordCheckBox.Checked, String) & ";" & CType(PasswordRequiredCheckBox.Checked, String) & ";;;;;"
        PasswordStrengthSettings = CType(PasswordStrengthCheckBox.Checked, String) & ";" & CType(PasswordStrengthRequiredCheckBox.Checked, String) & ";;;;;"
        ExpiryDateSettings = CType(ExpiryDateCheckBox.Checked, String) & ";" & CType(ExpiryDateRequiredCheckBox.Checked, String) & ";;;;;"
        NotesSettings = CType(NotesCheckBox.Checked, String) & ";" & CType(NotesRequiredCheckBox.Checked, String) & ";;;;;"

        ' Generic Field 1
        PasswordListSettings = GenericField1Textbox.Text
        ' A label equal to the default caption "Generic Field 1" is treated as no custom label and
        ' stored as an empty string. Any other text, including the caption with extra spaces, is
        ' stored as typed.
        If PasswordListSettings = "Generic Field 1" Then PasswordListSettings = ""
        ' Each generic field packs checked, required, label, field type, strength policy and
        ' generator, each followed by a semicolon. The trailing semicolon leaves the string ready
        ' for the optional value list and then the encrypt flag. For example, a ticked optional
        ' field labelled Port starts as "True;False;Port;" followed by the three selected values.
        GenericField1Settings = CType(GenericField1CheckBox.Checked, String) & ";" & CType(GenericField1RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField1FieldType.SelectedValue & ";" & GenField1PasswordStrengthPolicy.SelectedValue & ";" & GenField1PasswordGenerator.SelectedValue & ";"
        ' Field type "4" takes its value list from SelectField1Values, and type "5" takes it from
        ' RadioField1Values. SelectedValue holds a single value, so at most one of the two blocks
        ' appends. Any other type, or an empty box, leaves the values slot empty.
        If GenField1FieldType.SelectedValue = "4" AndAlso SelectField1Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField1Values.Text.Split(",")
            Dim SourceArray As String = ""

            ' Each piece is trimmed of surrounding spaces, so " red , green,blue " becomes
            ' "red,green,blue," before the trailing comma is cut. An empty entry in the middle, as
            ' in "a,,b", survives as an empty item.
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            ' TrimEnd(",") strips every trailing comma, not just one, so input "a,b,," is appended
            ' as "a,b". A semicolon typed inside a value is appended unchanged into this slot.
            GenericField1Settings &= SourceArray
        End If
        ' This applies the same comma normalisation to the radio values text, used only when the
        ' field type is "5".
        If GenField1FieldType.SelectedValue = "5" AndAlso RadioField1Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField1Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField1Settings &= SourceArray
        End If
        ' The encrypt flag is always the last slot, after the values slot. A type "4" field with
        ' values a,b therefore packs as checked;required;label;4;policy;generator;a,b;False, which
        ' is eight slots in all.
        GenericField1Settings = GenericField1Settings & ";" & GenericField1EncryptCheckBox.Checked
        ' Generic Field 2
        PasswordListSettings = GenericField2Textbox.Text
        ' Generic Field 2 repeats the Field 1 packing exactly, with its own default caption
        ' treated as blank. Any change to the slot layout has to be made in all ten copies.
        If PasswordListSettings = "Generic Field 2" Then PasswordListSettings = ""
        GenericField2Settings = CType(GenericField2CheckBox.Checked, String) & ";" & CType(GenericField2RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField2FieldType.SelectedValue & ";" & GenField2PasswordStrengthPolicy.SelectedValue & ";" & GenField2PasswordGenerator.SelectedValue & ";"
        ' The select-list values for Field 2 are appended only when its own type selector reads
        ' "4". The type selected for Field 1 has no effect here.
        If GenField2FieldType.SelectedValue = "4" AndAlso SelectField2Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField2Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField2Settings &= SourceArray
        End If
        ' The radio values for Field 2 follow the same trim-and-join rule as above.
        If GenField2FieldType.SelectedValue = "5" AndAlso RadioField2Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField2Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField2Settings &= SourceArray
        End If
        ' The encrypt checkbox is read as a Boolean and concatenated as "True" or "False", exactly
        ' like the leading slots.
        GenericField2Settings = GenericField2Settings & ";" & GenericField2EncryptCheckBox.Checked
        ' Generic Field 3
        PasswordListSettings = GenericField3Textbox.Text
        ' Field 3 onward uses the same pattern. Each field compares its label only with its own
        ' numbered caption, so typing "Generic Field 2" into Field 3 is kept as a real label.
        If PasswordListSettings = "Generic Field 3" Then PasswordListSettings = ""
        GenericField3Settings = CType(GenericField3CheckBox.Checked, String) & ";" & CType(GenericField3RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField3FieldType.SelectedValue & ";" & GenField3PasswordStrengthPolicy.SelectedValue & ";" & GenField3PasswordGenerator.SelectedValue & ";"
        ' For Field 3 with type "4" and " x, y " in SelectField3Values, "x,y" is appended after
        ' the generator slot.
        If GenField3FieldType.SelectedValue = "4" AndAlso SelectField3Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField3Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField3Settings &= SourceArray
        End If
        If GenField3FieldType.SelectedValue = "5" AndAlso RadioField3Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField3Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField3Settings &= SourceArray
        End If
        ' This closes the Field 3 string with its encrypt flag, the eighth slot.
        GenericField3Settings = GenericField3Settings & ";" & GenericField3EncryptCheckBox.Checked
        ' Generic Field 4
        PasswordListSettings = GenericField4Textbox.Text
        ' This is the Field 4 default caption check, handled the same way as the other fields.
        If PasswordListSettings = "Generic Field 4" Then PasswordListSettings = ""
        GenericField4Settings = CType(GenericField4CheckBox.Checked, String) & ";" & CType(GenericField4RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField4FieldType.SelectedValue & ";" & GenField4PasswordStrengthPolicy.SelectedValue & ";" & GenField4PasswordGenerator.SelectedValue & ";"
        If GenField4FieldType.SelectedValue = "4" AndAlso SelectField4Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField4Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField4Settings &= SourceArray
        End If
        If GenField4FieldType.SelectedValue = "5" AndAlso RadioField4Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField4Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField4Settings &= SourceArray
        End If
        ' The Field 4 string is complete at this point. Nothing further is appended to it before
        ' the save call.
        GenericField4Settings = GenericField4Settings & ";" & GenericField4EncryptCheckBox.Checked
        ' Generic Field 5
        PasswordListSettings = GenericField5Textbox.Text
        ' This is the Field 5 default caption check.
        If PasswordListSettings = "Generic Field 5" Then PasswordListSettings = ""
        GenericField5Settings = CType(GenericField5CheckBox.Checked, String) & ";" & CType(GenericField5RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField5FieldType.SelectedValue & ";" & GenField5PasswordStrengthPolicy.SelectedValue & ";" & GenField5PasswordGenerator.SelectedValue & ";"
        If GenField5FieldType.SelectedValue = "4" AndAlso SelectField5Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField5Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField5Settings &= SourceArray
        End If
        If GenField5FieldType.SelectedValue = "5" AndAlso RadioField5Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField5Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField5Settings &= SourceArray
        End If
        ' This closes the Field 5 string with its encrypt flag.
        GenericField5Settings = GenericField5Settings & ";" & GenericField5EncryptCheckBox.Checked
        ' Generic Field 6
        PasswordListSettings = GenericField6Textbox.Text
        ' This is the Field 6 default caption check.
        If PasswordListSettings = "Generic Field 6" Then PasswordListSettings = ""
        GenericField6Settings = CType(GenericField6CheckBox.Checked, String) & ";" & CType(GenericField6RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField6FieldType.SelectedValue & ";" & GenField6PasswordStrengthPolicy.SelectedValue & ";" & GenField6PasswordGenerator.SelectedValue & ";"
        If GenField6FieldType.SelectedValue = "4" AndAlso SelectField6Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField6Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField6Settings &= SourceArray
        End If
        If GenField6FieldType.SelectedValue = "5" AndAlso RadioField6Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField6Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField6Settings &= SourceArray
        End If
        ' This closes the Field 6 string with its encrypt flag.
        GenericField6Settings = GenericField6Settings & ";" & GenericField6EncryptCheckBox.Checked
        ' Generic Field 7
        PasswordListSettings = GenericField7Textbox.Text
        ' This is the Field 7 default caption check.
        If PasswordListSettings = "Generic Field 7" Then PasswordListSettings = ""
        GenericField7Settings = CType(GenericField7CheckBox.Checked, String) & ";" & CType(GenericField7RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField7FieldType.SelectedValue & ";" & GenField7PasswordStrengthPolicy.SelectedValue & ";" & GenField7PasswordGenerator.SelectedValue & ";"
        If GenField7FieldType.SelectedValue = "4" AndAlso SelectField7Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField7Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField7Settings &= SourceArray
        End If
        If GenField7FieldType.SelectedValue = "5" AndAlso RadioField7Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField7Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField7Settings &= SourceArray
        End If
        ' This closes the Field 7 string with its encrypt flag.
        GenericField7Settings = GenericField7Settings & ";" & GenericField7EncryptCheckBox.Checked
        ' Generic Field 8
        PasswordListSettings = GenericField8Textbox.Text
        ' This is the Field 8 default caption check.
        If PasswordListSettings = "Generic Field 8" Then PasswordListSettings = ""
        GenericField8Settings = CType(GenericField8CheckBox.Checked, String) & ";" & CType(GenericField8RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField8FieldType.SelectedValue & ";" & GenField8PasswordStrengthPolicy.SelectedValue & ";" & GenField8PasswordGenerator.SelectedValue & ";"
        If GenField8FieldType.SelectedValue = "4" AndAlso SelectField8Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField8Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField8Settings &= SourceArray
        End If
        If GenField8FieldType.SelectedValue = "5" AndAlso RadioField8Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField8Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField8Settings &= SourceArray
        End If
        ' This closes the Field 8 string with its encrypt flag.
        GenericField8Settings = GenericField8Settings & ";" & GenericField8EncryptCheckBox.Checked
        ' Generic Field 9
        PasswordListSettings = GenericField9Textbox.Text
        ' This is the Field 9 default caption check.
        If PasswordListSettings = "Generic Field 9" Then PasswordListSettings = ""
        GenericField9Settings = CType(GenericField9CheckBox.Checked, String) & ";" & CType(GenericField9RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField9FieldType.SelectedValue & ";" & GenField9PasswordStrengthPolicy.SelectedValue & ";" & GenField9PasswordGenerator.SelectedValue & ";"
        If GenField9FieldType.SelectedValue = "4" AndAlso SelectField9Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField9Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField9Settings &= SourceArray
        End If
        If GenField9FieldType.SelectedValue = "5" AndAlso RadioField9Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField9Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField9Settings &= SourceArray
        End If
        ' This closes the Field 9 string with its encrypt flag.
        GenericField9Settings = GenericField9Settings & ";" & GenericField9EncryptCheckBox.Checked
        ' Generic Field 10
        PasswordListSettings = GenericField10Textbox.Text
        ' For Field 10 the caption compared is "Generic Field 10". Because the comparison is an
        ' exact string equality, "Generic Field 1" typed here is kept as a label.
        If PasswordListSettings = "Generic Field 10" Then PasswordListSettings = ""
        GenericField10Settings = CType(GenericField10CheckBox.Checked, String) & ";" & CType(GenericField10RequiredCheckBox.Checked, String) & ";" & PasswordListSettings & ";" & GenField10FieldType.SelectedValue & ";" & GenField10PasswordStrengthPolicy.SelectedValue & ";" & GenField10PasswordGenerator.SelectedValue & ";"
        If GenField10FieldType.SelectedValue = "4" AndAlso SelectField10Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = SelectField10Values.Text.Split(",")
            Dim SourceArray As String = ""

            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField10Settings &= SourceArray
        End If
        If GenField10FieldType.SelectedValue = "5" AndAlso RadioField10Values.Text <> "" Then
            ' convert input from End User into proper CSV string
            Dim SplicIt() As String = RadioField10Values.Text.Split(",")
            Dim SourceArray As String = ""
            For Each Value As String In SplicIt
                SourceArray &= Value.Trim() & ","
            Next Value
            ' trim off last comma
            SourceArray = SourceArray.TrimEnd(",")
            GenericField10Settings &= SourceArray
        End If
        ' The Field 10 string is complete, so all eighteen settings strings are ready for the
        ' save.
        GenericField10Settings = GenericField10Settings & ";" & GenericField10EncryptCheckBox.Checked

        ' This saves all eighteen packed strings in one call before any visibility SQL is built.
        ' The call runs even when no visibility checkbox changed.
        Passwordstate.PasswordList.UpdatePasswordListColumnsSettings(PasswordListID, UserNameSettings, DescriptionSettings, AccountTypeSettings, URLSettings, PasswordSettings, PasswordStrengthSettings, ExpiryDateSettings, NotesSettings, GenericField1Settings, GenericField2Settings, GenericField3Settings, GenericField4Settings, GenericField5Settings, GenericField6Settings, GenericField7Settings, GenericField8Settings, GenericField9Settings, GenericField10Settings)

        ' now check to see which column visibility values have changed
        ChangeColumns = ""
        ' The base text also serves as a sentinel. Clauses are appended to it, and if it is
        ' unchanged after trimming, no statement is sent.
        ChangeColumns = "UPDATE [PasswordListColumns] SET"
        ' HD_UserName holds the state to compare against. A clause is added only when it differs
        ' from the current checkbox, so unchanged columns are left alone. For example, HD_UserName
        ' checked with UserNameCheckBox cleared appends " UserName_Visible = 0,".
        If HD_UserName.Checked <> UserNameCheckBox.Checked Then
            ' Checked is a Boolean compared with the string "True". Visual Basic converts that
            ' string to Boolean True, so this branch runs when the box is ticked and the Else
            ' branch runs when it is cleared.
            If UserNameCheckBox.Checked = "True" Then
                ChangeColumns &= " UserName_Visible = 1,"
            Else
                ChangeColumns &= " UserName_Visible = 0,"
            End If
        End If

        ' The description column follows the same rule: a clause is added only on a change, with 1
        ' for ticked and 0 for cleared.
        If HD_Description.Checked <> DescriptionCheckBox.Checked Then
            If DescriptionCheckBox.Checked = "True" Then
                ChangeColumns &= " Description_Visible = 1,"
            Else
                ChangeColumns &= " Description_Visible = 0,"
            End If
        End If

        ' The account type flag is appended only if its checkbox differs from HD_AccountType.
        If HD_AccountType.Checked <> AccountTypeCheckBox.Checked Then
            If AccountTypeCheckBox.Checked = "True" Then
                ChangeColumns &= " AccountType_Visible = 1,"
            Else
                ChangeColumns &= " AccountType_Visible = 0,"
            End If
        End If

        ' The URL flag follows the same comparison.
        If HD_URL.Checked <> URLCheckBox.Checked Then
            If URLCheckBox.Checked = "True" Then
                ChangeColumns &= " URL_Visible = 1,"
            Else
                ChangeColumns &= " URL_Visible = 0,"
            End If
        End If

        ' The password column's visibility is compared the same way; its packed settings string
        ' was already saved above.
        If HD_Password.Checked <> PasswordCheckBox.Checked Then
            If PasswordCheckBox.Checked = "True" Then
                ChangeColumns &= " Password_Visible = 1,"
            Else
                ChangeColumns &= " Password_Visible = 0,"
            End If
        End If

        ' The password strength flag is compared against HD_PasswordStrength.
        If HD_PasswordStrength.Checked <> PasswordStrengthCheckBox.Checked Then
            If PasswordStrengthCheckBox.Checked = "True" Then
                ChangeColumns &= " PasswordStrength_Visible = 1,"
            Else
                ChangeColumns &= " PasswordStrength_Visible = 0,"
            End If
        End If

        ' The expiry date flag is compared against HD_ExpiryDate.
        If HD_ExpiryDate.Checked <> ExpiryDateCheckBox.Checked Then
            If ExpiryDateCheckBox.Checked = "True" Then
                ChangeColumns &= " ExpiryDate_Visible = 1,"
            Else
                ChangeColumns &= " ExpiryDate_Visible = 0,"
            End If
        End If

        ' Generic field visibility goes to its own GenericFieldN_Visible column. This is separate
        ' from the first slot of the packed settings string saved earlier, which records the same
        ' checkbox.
        If HD_GenericField1.Checked <> GenericField1CheckBox.Checked Then
            If GenericField1CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField1_Visible = 1,"
            Else
                ChangeColumns &= " GenericField1_Visible = 0,"
            End If
        End If

        ' The Field 2 flag is compared against HD_GenericField2.
        If HD_GenericField2.Checked <> GenericField2CheckBox.Checked Then
            If GenericField2CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField2_Visible = 1,"
            Else
                ChangeColumns &= " GenericField2_Visible = 0,"
            End If
        End If

        ' The Field 3 flag is compared against HD_GenericField3.
        If HD_GenericField3.Checked <> GenericField3CheckBox.Checked Then
            If GenericField3CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField3_Visible = 1,"
            Else
                ChangeColumns &= " GenericField3_Visible = 0,"
            End If
        End If

        ' The Field 4 flag is compared against HD_GenericField4.
        If HD_GenericField4.Checked <> GenericField4CheckBox.Checked Then
            If GenericField4CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField4_Visible = 1,"
            Else
                ChangeColumns &= " GenericField4_Visible = 0,"
            End If
        End If

        ' The Field 5 flag is compared against HD_GenericField5.
        If HD_GenericField5.Checked <> GenericField5CheckBox.Checked Then
            If GenericField5CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField5_Visible = 1,"
            Else
                ChangeColumns &= " GenericField5_Visible = 0,"
            End If
        End If

        ' The Field 6 flag is compared against HD_GenericField6.
        If HD_GenericField6.Checked <> GenericField6CheckBox.Checked Then
            If GenericField6CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField6_Visible = 1,"
            Else
                ChangeColumns &= " GenericField6_Visible = 0,"
            End If
        End If

        ' The Field 7 flag is compared against HD_GenericField7.
        If HD_GenericField7.Checked <> GenericField7CheckBox.Checked Then
            If GenericField7CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField7_Visible = 1,"
            Else
                ChangeColumns &= " GenericField7_Visible = 0,"
            End If
        End If

        ' The Field 8 flag is compared against HD_GenericField8.
        If HD_GenericField8.Checked <> GenericField8CheckBox.Checked Then
            If GenericField8CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField8_Visible = 1,"
            Else
                ChangeColumns &= " GenericField8_Visible = 0,"
            End If
        End If

        ' The Field 9 flag is compared against HD_GenericField9.
        If HD_GenericField9.Checked <> GenericField9CheckBox.Checked Then
            If GenericField9CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField9_Visible = 1,"
            Else
                ChangeColumns &= " GenericField9_Visible = 0,"
            End If
        End If

        ' This is the last compared column. Every clause ends with a comma so that any subset can
        ' be joined, and the final comma is trimmed next. For example, two changes give "... SET
        ' UserName_Visible = 0, URL_Visible = 1" after trimming.
        If HD_GenericField10.Checked <> GenericField10CheckBox.Checked Then
            If GenericField10CheckBox.Checked = "True" Then
                ChangeColumns &= " GenericField10_Visible = 1,"
            Else
                ChangeColumns &= " GenericField10_Visible = 0,"
            End If
        End If

        ' remove the "," from the end of the SQL statement, then execute only if something changed
        ChangeColumns = ChangeColumns.TrimEnd(",")
        ' Equality with the base text means no compared column differed. The statement is then
        ' dropped and no connection is opened.
        If ChangeColumns = "UPDATE [PasswordListColumns] SET" Then
            ' don't execute
        Else
            ' The WHERE clause limits the update to the session's list ID. That value is an
            ' Integer, so only its numeric text is concatenated.
            ChangeColumns = ChangeColumns & "WHERE (PasswordListID = " & PasswordListID & ")"
            Dim rowsAffected As Integer = 0
            ' OleDb needs a provider in its connection string, so "Provider=SQLOLEDB;" is prefixed
            ' to the configured string. If the named entry is absent, ConnectionStrings returns
            ' Nothing and reading ConnectionString throws.
            Dim myConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' The command runs the assembled text over a connection created just for this update.
            Dim myCommand As New OleDbCommand(ChangeColumns, myConnection)
            ' The connection is opened only after the statement is fully built, and it is closed
            ' right after the single ExecuteNonQuery.
            myConnection.Open()
            rowsAffected = myCommand.ExecuteNonQuery()
            myConnection.Close()
            ' The command and connection are disposed after Close. Disposing an already closed
            ' connection has no further effect.
            myCommand.Dispose()
            myConnection.Dispose()
        End If
    End Sub

#End Region


End Class
