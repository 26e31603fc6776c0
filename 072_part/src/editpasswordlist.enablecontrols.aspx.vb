' Switches a fixed set of this page's editing controls between locked and editable by setting each
' control's Enabled property. DisabledControls sets Enabled to False on 144 controls, and
' EnableControls sets it to True on the same 144 in the same order. Neither method reads data,
' checks the current state or branches, so whichever of the two runs last in a request decides
' what is rendered. Each list starts with list-wide settings, then expiry and reset-schedule
' controls and the standard field toggles, and ends with ten identical blocks of controls for
' generic fields 1 to 10.
Option Explicit On

Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class passwords_shared_editpasswordlist

    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Sets Enabled to False with one independent assignment per control, so the order of the lines
    ''' does not change the result and a second call has no further effect. Enabled on ASP.NET web
    ''' controls is kept in view state, so the locked state carries over to later postbacks until
    ''' something such as EnableControls sets it back. Browsers do not submit values from disabled
    ''' HTML inputs, so code that reads these controls on a postback should not expect user edits
    ''' from them.
    ''' </summary>
    Public Sub DisabledControls()
        ' The first 44 assignments cover single controls that do not repeat, and the remaining 100
        ' are ten blocks of ten for the generic fields (44 + 10 × 10 = 144).
        ImageComboBox.Enabled = False
        PasswordStrengthComboBox.Enabled = False
        PasswordGeneratorComboBox.Enabled = False
        CodePage.Enabled = False
        PasswordResetEnabled.Enabled = False
        ForcePasswordGenerator.Enabled = False
        HidePasswords.Enabled = False
        ShowGuide.Enabled = False
        AuthenticationType.Enabled = False
        Password.Enabled = False
        AllowExport.Enabled = False
        TimeBasedAccessRequired.Enabled = False
        HandshakeApprovalRequired.Enabled = False
        PreventPasswordReuseCheckBox.Enabled = False
        ' PreventPasswordReuseCheckBox and PreventPasswordReuse are separate controls and both are
        ' switched, so neither is left editable while the other is locked.
        PreventPasswordReuse.Enabled = False
        PreventDragDrop.Enabled = False
        PreventBadPasswordUse.Enabled = False
        ProvideAccessReason.Enabled = False
        PreventExpiryDateModification.Enabled = False
        ' The expiry settings come in pairs (SetExpiryDateOption with SetExpiryDate, and
        ' ExpiryDateResetOption with ResetExpiryDate), and both members of each pair are locked
        ' together.
        SetExpiryDateOption.Enabled = False
        SetExpiryDate.Enabled = False
        ExpiryDateResetOption.Enabled = False
        ResetExpiryDate.Enabled = False
        AuthenticationPerSession.Enabled = False
        ShowActiveDirectoryActions.Enabled = False
        EnablePasswordResetSchedule.Enabled = False
        ' AG_HourRadComboBox and AG_MinuteRadComboBox are locked with EnablePasswordResetSchedule
        ' on the line above, so none of the three can be changed on its own.
        AG_HourRadComboBox.Enabled = False
        AG_MinuteRadComboBox.Enabled = False
        AddDaysToExpiryDate.Enabled = False
        ' The standard fields follow as CheckBox and RequiredCheckBox pairs for UserName,
        ' Description, AccountType, URL, Password, ExpiryDate and Notes. PasswordStrengthCheckBox
        ' is the one extra control and has no Required partner.
        UserNameCheckBox.Enabled = False
        UserNameRequiredCheckBox.Enabled = False
        DescriptionCheckBox.Enabled = False
        DescriptionRequiredCheckBox.Enabled = False
        AccountTypeCheckBox.Enabled = False
        AccountTypeRequiredCheckBox.Enabled = False
        URLCheckBox.Enabled = False
        URLRequiredCheckBox.Enabled = False
        PasswordCheckBox.Enabled = False
        PasswordRequiredCheckBox.Enabled = False
        PasswordStrengthCheckBox.Enabled = False
        ExpiryDateCheckBox.Enabled = False
        ExpiryDateRequiredCheckBox.Enabled = False
        NotesCheckBox.Enabled = False
        NotesRequiredCheckBox.Enabled = False
        ' Each generic field N from 1 to 10 has the same ten controls in this order:
        ' GenericFieldNCheckBox, GenericFieldNLabel, GenericFieldNTextbox,
        ' GenericFieldNRequiredCheckBox, GenFieldNFieldType, GenFieldNPasswordStrengthPolicy,
        ' GenFieldNPasswordGenerator, SelectFieldNValues, RadioFieldNValues and
        ' GenericFieldNEncryptCheckBox. To keep the blocks uniform, a control added to one block
        ' belongs in all ten, in both methods.
        GenericField1CheckBox.Enabled = False
        GenericField1Label.Enabled = False
        GenericField1Textbox.Enabled = False
        GenericField1RequiredCheckBox.Enabled = False
        GenField1FieldType.Enabled = False
        GenField1PasswordStrengthPolicy.Enabled = False
        GenField1PasswordGenerator.Enabled = False
        SelectField1Values.Enabled = False
        RadioField1Values.Enabled = False
        GenericField1EncryptCheckBox.Enabled = False
        GenericField2CheckBox.Enabled = False
        GenericField2Label.Enabled = False
        GenericField2Textbox.Enabled = False
        GenericField2RequiredCheckBox.Enabled = False
        GenField2FieldType.Enabled = False
        GenField2PasswordStrengthPolicy.Enabled = False
        GenField2PasswordGenerator.Enabled = False
        SelectField2Values.Enabled = False
        RadioField2Values.Enabled = False
        GenericField2EncryptCheckBox.Enabled = False
        GenericField3CheckBox.Enabled = False
        GenericField3Label.Enabled = False
        GenericField3Textbox.Enabled = False
        GenericField3RequiredCheckBox.Enabled = False
        GenField3FieldType.Enabled = False
        GenField3PasswordStrengthPolicy.Enabled = False
        GenField3PasswordGenerator.Enabled = False
        SelectField3Values.Enabled = False
        RadioField3Values.Enabled = False
        GenericField3EncryptCheckBox.Enabled = False
        GenericField4CheckBox.Enabled = False
        GenericField4Label.Enabled = False
        GenericField4Textbox.Enabled = False
        GenericField4RequiredCheckBox.Enabled = False
        GenField4FieldType.Enabled = False
        GenField4PasswordStrengthPolicy.Enabled = False
        GenField4PasswordGenerator.Enabled = False
        SelectField4Values.Enabled = False
        RadioField4Values.Enabled = False
        GenericField4EncryptCheckBox.Enabled = False
        GenericField5CheckBox.Enabled = False
        GenericField5Label.Enabled = False
        GenericField5Textbox.Enabled = False
        GenericField5RequiredCheckBox.Enabled = False
        GenField5FieldType.Enabled = False
        GenField5PasswordStrengthPolicy.Enabled = False
        GenField5PasswordGenerator.Enabled = False
        SelectField5Values.Enabled = False
        RadioField5Values.Enabled = False
        GenericField5EncryptCheckBox.Enabled = False
        GenericField6CheckBox.Enabled = False
        GenericField6Label.Enabled = False
        GenericField6Textbox.Enabled = False
        GenericField6RequiredCheckBox.Enabled = False
        GenField6FieldType.Enabled = False
        GenField6PasswordStrengthPolicy.Enabled = False
        GenField6PasswordGenerator.Enabled = False
        SelectField6Values.Enabled = False
        RadioField6Values.Enabled = False
        GenericField6EncryptCheckBox.Enabled = False
        GenericField7CheckBox.Enabled = False
        GenericField7Label.Enabled = False
        GenericField7Textbox.Enabled = False
        GenericField7RequiredCheckBox.Enabled = False
        GenField7FieldType.Enabled = False
        GenField7PasswordStrengthPolicy.Enabled = False
        GenField7PasswordGenerator.Enabled = False
        SelectField7Values.Enabled = False
        RadioField7Values.Enabled = False
        GenericField7EncryptCheckBox.Enabled = False
        GenericField8CheckBox.Enabled = False
        GenericField8Label.Enabled = False
        GenericField8Textbox.Enabled = False
        GenericField8RequiredCheckBox.Enabled = False
        GenField8FieldType.Enabled = False
        GenField8PasswordStrengthPolicy.Enabled = False
        GenField8PasswordGenerator.Enabled = False
        SelectField8Values.Enabled = False
        RadioField8Values.Enabled = False
        GenericField8EncryptCheckBox.Enabled = False
        GenericField9CheckBox.Enabled = False
        GenericField9Label.Enabled = False
        GenericField9Textbox.Enabled = False
        GenericField9RequiredCheckBox.Enabled = False
        GenField9FieldType.Enabled = False
        GenField9PasswordStrengthPolicy.Enabled = False
        GenField9PasswordGenerator.Enabled = False
        SelectField9Values.Enabled = False
        RadioField9Values.Enabled = False
        GenericField9EncryptCheckBox.Enabled = False
        ' Field 10 is the last block. The blocks are written out rather than looped, so a further
        ' field would need its ten lines added by hand here and in EnableControls.
        GenericField10CheckBox.Enabled = False
        GenericField10Label.Enabled = False
        GenericField10Textbox.Enabled = False
        GenericField10RequiredCheckBox.Enabled = False
        GenField10FieldType.Enabled = False
        GenField10PasswordStrengthPolicy.Enabled = False
        GenField10PasswordGenerator.Enabled = False
        SelectField10Values.Enabled = False
        RadioField10Values.Enabled = False
        ' Controls not named in this method keep their current Enabled value, so anything else on
        ' the page stays as it was after this call.
        GenericField10EncryptCheckBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirrors DisabledControls line for line, setting Enabled to True on the same 144 controls in
    ''' the same order. The two lists are maintained separately, so a control added to or removed
    ''' from one method must be changed in the other as well. Otherwise it stays in whatever state
    ''' the last call that names it left it in. A WebControl whose container is disabled still
    ''' reports IsEnabled as False, so setting Enabled here unlocks a control only as far as its
    ''' parents allow.
    ''' </summary>
    Public Sub EnableControls()
        ' Starts with the same 44 single controls and then runs through the ten generic-field
        ' blocks, in the same order as DisabledControls, so the two lists can be compared side by
        ' side.
        ImageComboBox.Enabled = True
        PasswordStrengthComboBox.Enabled = True
        PasswordGeneratorComboBox.Enabled = True
        CodePage.Enabled = True
        PasswordResetEnabled.Enabled = True
        ForcePasswordGenerator.Enabled = True
        HidePasswords.Enabled = True
        ShowGuide.Enabled = True
        AuthenticationType.Enabled = True
        Password.Enabled = True
        AllowExport.Enabled = True
        TimeBasedAccessRequired.Enabled = True
        HandshakeApprovalRequired.Enabled = True
        PreventPasswordReuseCheckBox.Enabled = True
        ' Both reuse controls are unlocked together, matching the disable list, so the checkbox
        ' and its companion setting are never editable apart from each other.
        PreventPasswordReuse.Enabled = True
        PreventDragDrop.Enabled = True
        PreventBadPasswordUse.Enabled = True
        ProvideAccessReason.Enabled = True
        PreventExpiryDateModification.Enabled = True
        SetExpiryDateOption.Enabled = True
        SetExpiryDate.Enabled = True
        ExpiryDateResetOption.Enabled = True
        ' Both expiry option and value pairs are re-enabled as units, in the same grouping as in
        ' DisabledControls.
        ResetExpiryDate.Enabled = True
        AuthenticationPerSession.Enabled = True
        ShowActiveDirectoryActions.Enabled = True
        EnablePasswordResetSchedule.Enabled = True
        ' Re-enabled together with EnablePasswordResetSchedule on the line above, keeping the
        ' three schedule controls in step as they are in the disable list.
        AG_HourRadComboBox.Enabled = True
        AG_MinuteRadComboBox.Enabled = True
        AddDaysToExpiryDate.Enabled = True
        ' The seven CheckBox and RequiredCheckBox pairs plus PasswordStrengthCheckBox are unlocked
        ' in the same order in which DisabledControls locks them.
        UserNameCheckBox.Enabled = True
        UserNameRequiredCheckBox.Enabled = True
        DescriptionCheckBox.Enabled = True
        DescriptionRequiredCheckBox.Enabled = True
        AccountTypeCheckBox.Enabled = True
        AccountTypeRequiredCheckBox.Enabled = True
        URLCheckBox.Enabled = True
        URLRequiredCheckBox.Enabled = True
        PasswordCheckBox.Enabled = True
        PasswordRequiredCheckBox.Enabled = True
        PasswordStrengthCheckBox.Enabled = True
        ExpiryDateCheckBox.Enabled = True
        ExpiryDateRequiredCheckBox.Enabled = True
        NotesCheckBox.Enabled = True
        NotesRequiredCheckBox.Enabled = True
        ' The generic-field blocks start here, with ten controls for each of fields 1 to 10 in the
        ' same sequence as the disable list.
        GenericField1CheckBox.Enabled = True
        GenericField1Label.Enabled = True
        GenericField1Textbox.Enabled = True
        GenericField1RequiredCheckBox.Enabled = True
        GenField1FieldType.Enabled = True
        GenField1PasswordStrengthPolicy.Enabled = True
        GenField1PasswordGenerator.Enabled = True
        SelectField1Values.Enabled = True
        RadioField1Values.Enabled = True
        GenericField1EncryptCheckBox.Enabled = True
        GenericField2CheckBox.Enabled = True
        GenericField2Label.Enabled = True
        GenericField2Textbox.Enabled = True
        GenericField2RequiredCheckBox.Enabled = True
        GenField2FieldType.Enabled = True
        GenField2PasswordStrengthPolicy.Enabled = True
        GenField2PasswordGenerator.Enabled = True
        SelectField2Values.Enabled = True
        RadioField2Values.Enabled = True
        GenericField2EncryptCheckBox.Enabled = True
        GenericField3CheckBox.Enabled = True
        GenericField3Label.Enabled = True
        GenericField3Textbox.Enabled = True
        GenericField3RequiredCheckBox.Enabled = True
        GenField3FieldType.Enabled = True
        GenField3PasswordStrengthPolicy.Enabled = True
        GenField3PasswordGenerator.Enabled = True
        SelectField3Values.Enabled = True
        RadioField3Values.Enabled = True
        GenericField3EncryptCheckBox.Enabled = True
        GenericField4CheckBox.Enabled = True
        GenericField4Label.Enabled = True
        GenericField4Textbox.Enabled = True
        GenericField4RequiredCheckBox.Enabled = True
        GenField4FieldType.Enabled = True
        GenField4PasswordStrengthPolicy.Enabled = True
        GenField4PasswordGenerator.Enabled = True
        SelectField4Values.Enabled = True
        RadioField4Values.Enabled = True
        GenericField4EncryptCheckBox.Enabled = True
        GenericField5CheckBox.Enabled = True
        GenericField5Label.Enabled = True
        GenericField5Textbox.Enabled = True
        GenericField5RequiredCheckBox.Enabled = True
        GenField5FieldType.Enabled = True
        GenField5PasswordStrengthPolicy.Enabled = True
        GenField5PasswordGenerator.Enabled = True
        SelectField5Values.Enabled = True
        RadioField5Values.Enabled = True
        GenericField5EncryptCheckBox.Enabled = True
        GenericField6CheckBox.Enabled = True
        GenericField6Label.Enabled = True
        GenericField6Textbox.Enabled = True
        GenericField6RequiredCheckBox.Enabled = True
        GenField6FieldType.Enabled = True
        GenField6PasswordStrengthPolicy.Enabled = True
        GenField6PasswordGenerator.Enabled = True
        SelectField6Values.Enabled = True
        RadioField6Values.Enabled = True
        GenericField6EncryptCheckBox.Enabled = True
        GenericField7CheckBox.Enabled = True
        GenericField7Label.Enabled = True
        GenericField7Textbox.Enabled = True
        GenericField7RequiredCheckBox.Enabled = True
        GenField7FieldType.Enabled = True
        GenField7PasswordStrengthPolicy.Enabled = True
        GenField7PasswordGenerator.Enabled = True
        SelectField7Values.Enabled = True
        RadioField7Values.Enabled = True
        GenericField7EncryptCheckBox.Enabled = True
        GenericField8CheckBox.Enabled = True
        GenericField8Label.Enabled = True
        GenericField8Textbox.Enabled = True
        GenericField8RequiredCheckBox.Enabled = True
        GenField8FieldType.Enabled = True
        GenField8PasswordStrengthPolicy.Enabled = True
        GenField8PasswordGenerator.Enabled = True
        SelectField8Values.Enabled = True
        RadioField8Values.Enabled = True
        GenericField8EncryptCheckBox.Enabled = True
        GenericField9CheckBox.Enabled = True
        GenericField9Label.Enabled = True
        GenericField9Textbox.Enabled = True
        GenericField9RequiredCheckBox.Enabled = True
        GenField9FieldType.Enabled = True
        GenField9PasswordStrengthPolicy.Enabled = True
        GenField9PasswordGenerator.Enabled = True
        SelectField9Values.Enabled = True
        RadioField9Values.Enabled = True
        GenericField9EncryptCheckBox.Enabled = True
        ' The block for field 10 closes the list. Its ten lines match the last block of
        ' DisabledControls one for one.
        GenericField10CheckBox.Enabled = True
        GenericField10Label.Enabled = True
        GenericField10Textbox.Enabled = True
        GenericField10RequiredCheckBox.Enabled = True
        GenField10FieldType.Enabled = True
        GenField10PasswordStrengthPolicy.Enabled = True
        GenField10PasswordGenerator.Enabled = True
        SelectField10Values.Enabled = True
        RadioField10Values.Enabled = True
        ' After this line every listed control is enabled, whether or not DisabledControls ran
        ' earlier in the same request. The later of the two calls decides the state that is
        ' rendered and stored in view state.
        GenericField10EncryptCheckBox.Enabled = True
    End Sub

End Class
