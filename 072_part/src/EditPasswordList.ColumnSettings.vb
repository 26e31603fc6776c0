Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Loads the column settings of a password list (or, with a template ID, of a template) into the
    ''' Customize Fields controls, in the layout UpdatePasswordListColumnSettings writes:
    ''' visible;required;label;field type;strength policy;generator;list values;encrypt.
    ''' SetVisibilityOriginals fills the HD_ boxes that the save compares the visible boxes with
    ''' ([PasswordListColumns]); SetFieldOriginals fills the GenericFieldNFieldType/Encrypted boxes
    ''' that decide the reset and encryption of stored field values. A copy passes False for both, so
    ''' the save still compares with the list's own settings.
    ''' </summary>
    Public Sub ApplyPasswordListColumnSettings(ByVal PasswordListID As String, ByVal PasswordListTemplateID As String, ByVal SetVisibilityOriginals As Boolean, ByVal SetFieldOriginals As Boolean)
        ' The settings come from one of two tables: an empty template ID reads the list's own row,
        ' and any other template ID reads the template's row, with PasswordListID then ignored.
        ' Both IDs pass through CInt, so an ID that is not numeric throws before any query runs.
        Dim dt As DataTable
        If PasswordListTemplateID = "" Then
            dt = Passwordstate.Database.Query("SELECT * FROM [PasswordListColumnSettings] WHERE PasswordListID = @p0", CInt(PasswordListID))
        Else
            dt = Passwordstate.Database.Query("SELECT * FROM [PasswordListTemplateColumnSettings] WHERE PasswordListTemplateID = @p0", CInt(PasswordListTemplateID))
        End If
        ' With no settings row, every control keeps what it already held, including the HD_ boxes
        ' and the original type and encryption boxes.
        If dt.Rows.Count = 0 Then Exit Sub
        ' Only the first row is read; any further rows are ignored.
        Dim dr As DataRow = dt.Rows(0)

        ' Each entry pairs a column name, whose "<name>_Settings" field is read, with its visible
        ' box, its required box and its visibility-original box. Notes has Nothing in the last
        ' slot, so its original is never set.
        Dim standard = New Object()() {
            New Object() {"UserName", UserNameCheckBox, UserNameRequiredCheckBox, HD_UserName},
            New Object() {"Description", DescriptionCheckBox, DescriptionRequiredCheckBox, HD_Description},
            New Object() {"AccountType", AccountTypeCheckBox, AccountTypeRequiredCheckBox, HD_AccountType},
            New Object() {"URL", URLCheckBox, URLRequiredCheckBox, HD_URL},
            New Object() {"Password", PasswordCheckBox, PasswordRequiredCheckBox, HD_Password},
            New Object() {"PasswordStrength", PasswordStrengthCheckBox, PasswordStrengthRequiredCheckBox, HD_PasswordStrength},
            New Object() {"ExpiryDate", ExpiryDateCheckBox, ExpiryDateRequiredCheckBox, HD_ExpiryDate},
            New Object() {"Notes", NotesCheckBox, NotesRequiredCheckBox, Nothing}}
        ' For these standard columns only slot 0 (visible) and slot 1 (required) are used; the
        ' label, type, policy, generator, values and encrypt slots matter only for generic fields.
        For Each column As Object() In standard
            Dim parts() As String = SettingParts(dr(column(0) & "_Settings"))
            ' The match is exact and case-sensitive, so a stored "true" or "1" leaves the box
            ' unchecked.
            CType(column(1), CheckBox).Checked = parts(0) = "True"
            CType(column(2), CheckBox).Checked = parts(1) = "True"
            If SetVisibilityOriginals AndAlso column(3) IsNot Nothing Then CType(column(3), CheckBox).Checked = parts(0) = "True"
        Next

        ' Sixteen parallel arrays, each indexed 0 to 9 for GenericField1 to GenericField10. The
        ' loop relies on every array holding exactly ten controls in that same order.
        Dim visible() As CheckBox = {GenericField1CheckBox, GenericField2CheckBox, GenericField3CheckBox, GenericField4CheckBox, GenericField5CheckBox, GenericField6CheckBox, GenericField7CheckBox, GenericField8CheckBox, GenericField9CheckBox, GenericField10CheckBox}
        Dim required() As CheckBox = {GenericField1RequiredCheckBox, GenericField2RequiredCheckBox, GenericField3RequiredCheckBox, GenericField4RequiredCheckBox, GenericField5RequiredCheckBox, GenericField6RequiredCheckBox, GenericField7RequiredCheckBox, GenericField8RequiredCheckBox, GenericField9RequiredCheckBox, GenericField10RequiredCheckBox}
        Dim labels() As Label = {GenericField1Label, GenericField2Label, GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label, GenericField7Label, GenericField8Label, GenericField9Label, GenericField10Label}
        Dim textboxes() As TextBox = {GenericField1Textbox, GenericField2Textbox, GenericField3Textbox, GenericField4Textbox, GenericField5Textbox, GenericField6Textbox, GenericField7Textbox, GenericField8Textbox, GenericField9Textbox, GenericField10Textbox}
        Dim fieldTypes() As RadComboBox = {GenField1FieldType, GenField2FieldType, GenField3FieldType, GenField4FieldType, GenField5FieldType, GenField6FieldType, GenField7FieldType, GenField8FieldType, GenField9FieldType, GenField10FieldType}
        Dim policies() As RadComboBox = {GenField1PasswordStrengthPolicy, GenField2PasswordStrengthPolicy, GenField3PasswordStrengthPolicy, GenField4PasswordStrengthPolicy, GenField5PasswordStrengthPolicy, GenField6PasswordStrengthPolicy, GenField7PasswordStrengthPolicy, GenField8PasswordStrengthPolicy, GenField9PasswordStrengthPolicy, GenField10PasswordStrengthPolicy}
        Dim generators() As RadComboBox = {GenField1PasswordGenerator, GenField2PasswordGenerator, GenField3PasswordGenerator, GenField4PasswordGenerator, GenField5PasswordGenerator, GenField6PasswordGenerator, GenField7PasswordGenerator, GenField8PasswordGenerator, GenField9PasswordGenerator, GenField10PasswordGenerator}
        Dim selectValues() As TextBox = {SelectField1Values, SelectField2Values, SelectField3Values, SelectField4Values, SelectField5Values, SelectField6Values, SelectField7Values, SelectField8Values, SelectField9Values, SelectField10Values}
        Dim radioValues() As TextBox = {RadioField1Values, RadioField2Values, RadioField3Values, RadioField4Values, RadioField5Values, RadioField6Values, RadioField7Values, RadioField8Values, RadioField9Values, RadioField10Values}
        Dim selectDivs() As System.Web.UI.HtmlControls.HtmlGenericControl = {SelectField1Settings, SelectField2Settings, SelectField3Settings, SelectField4Settings, SelectField5Settings, SelectField6Settings, SelectField7Settings, SelectField8Settings, SelectField9Settings, SelectField10Settings}
        Dim radioDivs() As System.Web.UI.HtmlControls.HtmlGenericControl = {RadioField1Settings, RadioField2Settings, RadioField3Settings, RadioField4Settings, RadioField5Settings, RadioField6Settings, RadioField7Settings, RadioField8Settings, RadioField9Settings, RadioField10Settings}
        Dim passwordDivs() As System.Web.UI.HtmlControls.HtmlGenericControl = {PasswordField1Settings, PasswordField2Settings, PasswordField3Settings, PasswordField4Settings, PasswordField5Settings, PasswordField6Settings, PasswordField7Settings, PasswordField8Settings, PasswordField9Settings, PasswordField10Settings}
        Dim encrypt() As CheckBox = {GenericField1EncryptCheckBox, GenericField2EncryptCheckBox, GenericField3EncryptCheckBox, GenericField4EncryptCheckBox, GenericField5EncryptCheckBox, GenericField6EncryptCheckBox, GenericField7EncryptCheckBox, GenericField8EncryptCheckBox, GenericField9EncryptCheckBox, GenericField10EncryptCheckBox}
        Dim hdVisible() As CheckBox = {HD_GenericField1, HD_GenericField2, HD_GenericField3, HD_GenericField4, HD_GenericField5, HD_GenericField6, HD_GenericField7, HD_GenericField8, HD_GenericField9, HD_GenericField10}
        ' These original boxes are written only when SetFieldOriginals is True, so a copy leaves
        ' them holding the list's own values.
        Dim origTypes() As TextBox = {GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType, GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType}
        Dim origEncrypted() As CheckBox = {GenericField1Encrypted, GenericField2Encrypted, GenericField3Encrypted, GenericField4Encrypted, GenericField5Encrypted, GenericField6Encrypted, GenericField7Encrypted, GenericField8Encrypted, GenericField9Encrypted, GenericField10Encrypted}
        ' Example: GenericField3 stored as "True;False;;4;;;Red,Blue;True" gives i = 2. It is
        ' visible and not required, and its label becomes "Generic Field 3" because slot 2 is
        ' empty. The type combo selects "4", and the select values box gets "Red,Blue" while the
        ' radio box is cleared. Only the select panel shows, and encrypt is checked.
        For i As Integer = 0 To 9
            Dim parts() As String = SettingParts(dr("GenericField" & (i + 1) & "_Settings"))
            ' An empty label falls back to the numbered default, and both the shown label and its
            ' edit box get the same text.
            Dim label As String = If(parts(2) = "", "Generic Field " & (i + 1), parts(2))
            visible(i).Checked = parts(0) = "True"
            required(i).Checked = parts(1) = "True"
            labels(i).Text = label
            textboxes(i).Text = label
            ' An empty type slot leaves the combo's current selection untouched, unlike the policy
            ' and generator, which are assigned even when empty.
            If parts(3) <> "" Then fieldTypes(i).SelectedValue = parts(3)
            policies(i).SelectedValue = parts(4)
            generators(i).SelectedValue = parts(5)
            ' Slot 6 holds values for both select (type "4") and radio (type "5") fields. It goes
            ' only to the box that matches the type, and the other box is cleared.
            selectValues(i).Text = If(parts(3) = "4", parts(6), "")
            radioValues(i).Text = If(parts(3) = "5", parts(6), "")
            ' At most one of the three panels is shown: password settings for "3", select for "4"
            ' and radio for "5". Any other type hides all three.
            passwordDivs(i).Style("Display") = If(parts(3) = "3", "block", "none")
            selectDivs(i).Style("Display") = If(parts(3) = "4", "block", "none")
            radioDivs(i).Style("Display") = If(parts(3) = "5", "block", "none")
            encrypt(i).Checked = parts(7) = "True"
            If SetVisibilityOriginals Then hdVisible(i).Checked = parts(0) = "True"
            If SetFieldOriginals Then
                ' The type is copied from the combo, not from slot 3, so an empty slot records
                ' whatever the combo already had selected.
                origTypes(i).Text = fieldTypes(i).SelectedValue
                origEncrypted(i).Checked = parts(7) = "True"
            End If
        Next
    End Sub

    ''' <summary>The eight slots of one stored column setting (missing slots are empty).</summary>
    Private Shared Function SettingParts(ByVal value As Object) As String()
        ' DBNull becomes an empty string, which splits into a single empty slot; extra slots
        ' beyond eight are kept, not trimmed. Example: "True;False" splits into two slots, and the
        ' loop pads six empty ones.
        Dim parts As New System.Collections.Generic.List(Of String)(If(TypeOf value Is DBNull, "", CStr(value)).Split(";"c))
        ' Padding to eight guarantees that indexes 0 to 7 exist, so the callers' fixed indexes
        ' never go out of range.
        Do While parts.Count < 8 : parts.Add("") : Loop
        Return parts.ToArray()
    End Function

End Class

Partial Public Class passwords_shared_editpasswordlist

    ''' <summary>
    ''' The CodePage combo is built here, not in the .aspx: its ID is also the name of Page.CodePage,
    ''' which makes Mono's page compiler fail ("Ambiguous match found") on that ID in markup.
    ''' </summary>
    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        ' The combo is created before MyBase.OnInit runs, so it is in the control tree early
        ' enough to take part in view state and postback data.
        CodePage = New RadComboBox With {.ID = "CodePage"}
        ' Each pair is the display text and the value. "0" stands for Default, and the others are
        ' the code page numbers 65001 and 1252.
        For Each item As String() In {New String() {"Default", "0"}, New String() {"UTF-8", "65001"}, New String() {"Western European (Windows)", "1252"}}
            CodePage.Items.Add(New RadComboBoxItem(item(0), item(1)))
        Next
        ' The combo is added after any controls that the markup already put in CodePagePanel.
        CodePagePanel.Controls.Add(CodePage)
        ' The base Init runs last, once the combo is in place.
        MyBase.OnInit(e)
    End Sub

End Class
