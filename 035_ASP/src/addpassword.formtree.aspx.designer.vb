Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim result As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim scriptManagerCtrl As Telerik.Web.UI.RadScriptManager
        Dim numberCharsCtrl, includeHigherAlphaRatioCtrl, includeAmbiguousCharsCtrl, includeSpecialCharsCtrl As CheckBox
        Dim specialCharsCtrl As TextBox
        Dim includeBracketsCtrl As CheckBox
        Dim bracketCharsCtrl, numberOfWordsCtrl, maximumWordLengthCtrl, prefixAppendWordsCtrl As TextBox
        Dim ajaxManagerCtrl As Telerik.Web.UI.RadAjaxManager
        Dim separateWordsWithCtrl, excludeCharsCtrl As TextBox
        Dim generatePatternCtrl As CheckBox
        Dim patternCtrl, badPasswordsCtrl, badPasswordFoundCtrl, passwordVisibleCtrl, userNameVisibleCtrl, passwordStrengthVisibleCtrl As TextBox
        Dim genericField1VisibleCtrl As CheckBox
        Dim mainPanelCtrl As Telerik.Web.UI.RadAjaxPanel
        Dim genericField2VisibleCtrl, genericField3VisibleCtrl, genericField4VisibleCtrl, genericField5VisibleCtrl, genericField6VisibleCtrl, genericField7VisibleCtrl, genericField8VisibleCtrl, genericField9VisibleCtrl, genericField10VisibleCtrl As CheckBox
        Dim genericField1FieldTypeCtrl As TextBox
        Dim includeAlphaSpecialCtrl As CheckBox
        Dim genericField2FieldTypeCtrl, genericField3FieldTypeCtrl, genericField4FieldTypeCtrl, genericField5FieldTypeCtrl, genericField6FieldTypeCtrl, genericField7FieldTypeCtrl, genericField8FieldTypeCtrl, genericField9FieldTypeCtrl, genericField10FieldTypeCtrl, genericField1GeneratorIdCtrl As TextBox
        Dim includeWordPhrasesCtrl As CheckBox
        Dim genericField2GeneratorIdCtrl, genericField3GeneratorIdCtrl, genericField4GeneratorIdCtrl, genericField5GeneratorIdCtrl, genericField6GeneratorIdCtrl, genericField7GeneratorIdCtrl, genericField8GeneratorIdCtrl, genericField9GeneratorIdCtrl, genericField10GeneratorIdCtrl, privilegedAccountIdCtrl, minLengthCtrl, userHasPermissionsCtrl As TextBox
        Dim bottomPositionDivxCtrl As HtmlInputHidden
        Dim ie11PasswordFieldFixCtrl As TextBox
        Dim titleValidatorCtrl, userNameValidatorCtrl, descriptionValidatorCtrl, genericField1ValidatorCtrl, genericField2ValidatorCtrl, genericField3ValidatorCtrl, genericField4ValidatorCtrl As RequiredFieldValidator
        Dim maxLengthCtrl As TextBox
        Dim genericField5ValidatorCtrl, genericField6ValidatorCtrl, genericField7ValidatorCtrl, genericField8ValidatorCtrl, genericField9ValidatorCtrl, genericField10ValidatorCtrl As RequiredFieldValidator
        Dim accountTypeValidatorCtrl As CustomValidator
        Dim urlValidatorCtrl, passwordValidatorCtrl, confirmPasswordValidatorCtrl As RequiredFieldValidator
        Dim lowerCaseCharsCtrl As CheckBox
        Dim expiryDateValidatorCtrl, notesValidatorCtrl As RequiredFieldValidator
        Dim compareValidatorCtrl As CompareValidator
        Dim regexValidatorCtrl As RegularExpressionValidator
        Dim validationSummaryCtrl As ValidationSummary
        Dim hiddenPasswordFieldCtrl, hidingClassCtrl As HtmlInputHidden
        Dim addAuditLinkCtrl As LinkButton
        Dim popUpMessageCtrl As HtmlGenericControl
        Dim upperCaseCharsCtrl As CheckBox
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManagerCtrl = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ajaxManagerCtrl = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManagerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "   <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
        mainPanelCtrl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
        includeAlphaSpecialCtrl = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(includeAlphaSpecialCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        includeWordPhrasesCtrl = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(includeWordPhrasesCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        minLengthCtrl = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        maxLengthCtrl = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        lowerCaseCharsCtrl = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        upperCaseCharsCtrl = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        numberCharsCtrl = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        includeHigherAlphaRatioCtrl = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(includeHigherAlphaRatioCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        includeAmbiguousCharsCtrl = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(includeAmbiguousCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        includeSpecialCharsCtrl = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        specialCharsCtrl = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        includeBracketsCtrl = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        bracketCharsCtrl = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        numberOfWordsCtrl = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(numberOfWordsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        maximumWordLengthCtrl = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(maximumWordLengthCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        prefixAppendWordsCtrl = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(prefixAppendWordsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        separateWordsWithCtrl = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(separateWordsWithCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        excludeCharsCtrl = __BuildControlPG_ExcludeChars()
        parser.AddParsedSubObject(excludeCharsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        generatePatternCtrl = __BuildControlPG_GeneratePattern()
        parser.AddParsedSubObject(generatePatternCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        patternCtrl = __BuildControlPG_Pattern()
        parser.AddParsedSubObject(patternCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        badPasswordsCtrl = __BuildControlBadPasswords()
        parser.AddParsedSubObject(badPasswordsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        badPasswordFoundCtrl = __BuildControlBadPasswordFound()
        parser.AddParsedSubObject(badPasswordFoundCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        passwordVisibleCtrl = __BuildControlPasswordVisible()
        parser.AddParsedSubObject(passwordVisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        userNameVisibleCtrl = __BuildControlUserNameVisible()
        parser.AddParsedSubObject(userNameVisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
        passwordStrengthVisibleCtrl = __BuildControlPasswordStrengthVisible()
        parser.AddParsedSubObject(passwordStrengthVisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField1VisibleCtrl = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(genericField1VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField2VisibleCtrl = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(genericField2VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField3VisibleCtrl = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(genericField3VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField4VisibleCtrl = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(genericField4VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField5VisibleCtrl = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(genericField5VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField6VisibleCtrl = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(genericField6VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField7VisibleCtrl = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(genericField7VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField8VisibleCtrl = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(genericField8VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField9VisibleCtrl = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(genericField9VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField10VisibleCtrl = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(genericField10VisibleCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField1FieldTypeCtrl = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(genericField1FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField2FieldTypeCtrl = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(genericField2FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField3FieldTypeCtrl = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(genericField3FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField4FieldTypeCtrl = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(genericField4FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField5FieldTypeCtrl = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(genericField5FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField6FieldTypeCtrl = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(genericField6FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField7FieldTypeCtrl = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(genericField7FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField8FieldTypeCtrl = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(genericField8FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField9FieldTypeCtrl = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(genericField9FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField10FieldTypeCtrl = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(genericField10FieldTypeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField1GeneratorIdCtrl = __BuildControlGenericField1PasswordGeneratorID()
        parser.AddParsedSubObject(genericField1GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField2GeneratorIdCtrl = __BuildControlGenericField2PasswordGeneratorID()
        parser.AddParsedSubObject(genericField2GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField3GeneratorIdCtrl = __BuildControlGenericField3PasswordGeneratorID()
        parser.AddParsedSubObject(genericField3GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField4GeneratorIdCtrl = __BuildControlGenericField4PasswordGeneratorID()
        parser.AddParsedSubObject(genericField4GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField5GeneratorIdCtrl = __BuildControlGenericField5PasswordGeneratorID()
        parser.AddParsedSubObject(genericField5GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField6GeneratorIdCtrl = __BuildControlGenericField6PasswordGeneratorID()
        parser.AddParsedSubObject(genericField6GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField7GeneratorIdCtrl = __BuildControlGenericField7PasswordGeneratorID()
        parser.AddParsedSubObject(genericField7GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField8GeneratorIdCtrl = __BuildControlGenericField8PasswordGeneratorID()
        parser.AddParsedSubObject(genericField8GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField9GeneratorIdCtrl = __BuildControlGenericField9PasswordGeneratorID()
        parser.AddParsedSubObject(genericField9GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField10GeneratorIdCtrl = __BuildControlGenericField10PasswordGeneratorID()
        parser.AddParsedSubObject(genericField10GeneratorIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        privilegedAccountIdCtrl = __BuildControlPrivilegedAccountID()
        parser.AddParsedSubObject(privilegedAccountIdCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        userHasPermissionsCtrl = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
        parser.AddParsedSubObject(userHasPermissionsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        bottomPositionDivxCtrl = __BuildControlbottomPositionDivx()
        parser.AddParsedSubObject(bottomPositionDivxCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Required as an IE11 fix when only two passwords fields are visible on the screen -->" & vbCrLf & "        "))
        ie11PasswordFieldFixCtrl = __BuildControlIE11PasswordFieldFix()
        parser.AddParsedSubObject(ie11PasswordFieldFixCtrl)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "        " & vbCrLf & "        "))
        titleValidatorCtrl = __BuildControlTitle_RequiredFieldValidator()
        parser.AddParsedSubObject(titleValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        userNameValidatorCtrl = __BuildControlUserName_RequiredFieldValidator()
        parser.AddParsedSubObject(userNameValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        descriptionValidatorCtrl = __BuildControlDescription_RequiredFieldValidator()
        parser.AddParsedSubObject(descriptionValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField1ValidatorCtrl = __BuildControlGenericField1_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField1ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField2ValidatorCtrl = __BuildControlGenericField2_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField2ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField3ValidatorCtrl = __BuildControlGenericField3_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField3ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField4ValidatorCtrl = __BuildControlGenericField4_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField4ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField5ValidatorCtrl = __BuildControlGenericField5_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField5ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField6ValidatorCtrl = __BuildControlGenericField6_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField6ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField7ValidatorCtrl = __BuildControlGenericField7_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField7ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField8ValidatorCtrl = __BuildControlGenericField8_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField8ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField9ValidatorCtrl = __BuildControlGenericField9_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField9ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        genericField10ValidatorCtrl = __BuildControlGenericField10_RequiredFieldValidator()
        parser.AddParsedSubObject(genericField10ValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        accountTypeValidatorCtrl = __BuildControlAccountType_RequiredFieldValidator()
        parser.AddParsedSubObject(accountTypeValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        urlValidatorCtrl = __BuildControlURL_RequiredFieldValidator()
        parser.AddParsedSubObject(urlValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        passwordValidatorCtrl = __BuildControlPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(passwordValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        confirmPasswordValidatorCtrl = __BuildControlConfirmPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(confirmPasswordValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        expiryDateValidatorCtrl = __BuildControlExpiryDate_RequiredFieldValidator()
        parser.AddParsedSubObject(expiryDateValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        notesValidatorCtrl = __BuildControlNotes_RequiredFieldValidator()
        parser.AddParsedSubObject(notesValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        compareValidatorCtrl = __BuildControlCompareValidator1()
        parser.AddParsedSubObject(compareValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "       "))
        regexValidatorCtrl = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(regexValidatorCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        validationSummaryCtrl = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(validationSummaryCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "         <!-- AddAuditLink, in this instance, is only used to help display the popup message as we don't need to add an audit record to the database for copying a password to the clipboard. -->" & vbCrLf & "        "))
        hiddenPasswordFieldCtrl = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordFieldCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        hidingClassCtrl = __BuildControlhidingClass()
        parser.AddParsedSubObject(hidingClassCtrl)
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "        "))
        addAuditLinkCtrl = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditLinkCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & vbCrLf & "   "))
        popUpMessageCtrl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageCtrl)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    "))
        result = form
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As passwords_shared_addpassword_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim headCtrl As HtmlHead
        Dim formCtrl As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headCtrl = __BuildControlHead1()
        parser.AddParsedSubObject(headCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        formCtrl = __BuildControlform1()
        parser.AddParsedSubObject(formCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Dim hashCode As Integer = 1262326555
        Return hashCode
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
