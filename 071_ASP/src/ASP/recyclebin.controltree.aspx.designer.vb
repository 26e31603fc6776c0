Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim formControl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = formControl
        formControl.ID = "form1"
        formControl.Name = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim genericField5Visible, genericField6Visible, genericField7Visible, genericField8Visible, genericField9Visible, genericField10Visible, accountTypeVisible, urlVisible, passwordVisible, passwordStrengthVisible As System.Web.UI.WebControls.CheckBox
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim expiryDateVisible, notesVisible As System.Web.UI.WebControls.CheckBox
        Dim genericField1Label, genericField2Label, genericField3Label, genericField4Label, genericField5Label, genericField6Label, genericField7Label, genericField8Label As System.Web.UI.WebControls.TextBox
        Dim mainPanel As Telerik.Web.UI.RadAjaxPanel
        Dim genericField9Label, genericField10Label, genericField1Type, genericField2Type, genericField3Type, genericField4Type, genericField5Type, genericField6Type, genericField7Type, genericField8Type As System.Web.UI.WebControls.TextBox
        Dim userNameVisible As System.Web.UI.WebControls.CheckBox
        Dim genericField9Type, genericField10Type, theValueBox, objectIdBox, objectValueBox, passwordIdBox As System.Web.UI.WebControls.TextBox
        Dim includeAlphaSpecialBox, includeWordPhrasesBox As System.Web.UI.WebControls.CheckBox
        Dim minLengthBox, maxLengthBox As System.Web.UI.WebControls.TextBox
        Dim descriptionVisible, lowerCaseCharsBox, upperCaseCharsBox, numberCharsBox, higherAlphaRatioBox, ambiguousCharsBox, includeSpecialCharsBox As System.Web.UI.WebControls.CheckBox
        Dim specialCharsBox As System.Web.UI.WebControls.TextBox
        Dim includeBracketsBox As System.Web.UI.WebControls.CheckBox
        Dim bracketCharsBox, numberOfWordsBox As System.Web.UI.WebControls.TextBox
        Dim genericField1Visible As System.Web.UI.WebControls.CheckBox
        Dim maximumWordLengthBox, prefixAppendWordsBox, separateWordsWithBox As System.Web.UI.WebControls.TextBox
        Dim hiddenPasswordInput, hiddenDocumentPropertiesInput As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim getValueLinkButton As System.Web.UI.WebControls.LinkButton
        Dim passwordViewedAnchor, addAuditAnchor As System.Web.UI.HtmlControls.HtmlAnchor
        Dim popUpMessageElement As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim genericField2Visible, genericField3Visible, genericField4Visible As System.Web.UI.WebControls.CheckBox
        Dim parser As System.Web.UI.IParserAccessor = formControl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        mainPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & vbCrLf & "        "))
        userNameVisible = __BuildControlUserName_Visible()
        parser.AddParsedSubObject(userNameVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        descriptionVisible = __BuildControlDescription_Visible()
        parser.AddParsedSubObject(descriptionVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField1Visible = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(genericField1Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField2Visible = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(genericField2Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField3Visible = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(genericField3Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField4Visible = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(genericField4Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField5Visible = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(genericField5Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField6Visible = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(genericField6Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField7Visible = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(genericField7Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField8Visible = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(genericField8Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField9Visible = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(genericField9Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField10Visible = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(genericField10Visible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        accountTypeVisible = __BuildControlAccountType_Visible()
        parser.AddParsedSubObject(accountTypeVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        urlVisible = __BuildControlURL_Visible()
        parser.AddParsedSubObject(urlVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        passwordVisible = __BuildControlPassword_Visible()
        parser.AddParsedSubObject(passwordVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        passwordStrengthVisible = __BuildControlPasswordStrength_Visible()
        parser.AddParsedSubObject(passwordStrengthVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        expiryDateVisible = __BuildControlExpiryDate_Visible()
        parser.AddParsedSubObject(expiryDateVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        notesVisible = __BuildControlNotes_Visible()
        parser.AddParsedSubObject(notesVisible)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField1Label = __BuildControlGenericField1_Label()
        parser.AddParsedSubObject(genericField1Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField2Label = __BuildControlGenericField2_Label()
        parser.AddParsedSubObject(genericField2Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField3Label = __BuildControlGenericField3_Label()
        parser.AddParsedSubObject(genericField3Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField4Label = __BuildControlGenericField4_Label()
        parser.AddParsedSubObject(genericField4Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField5Label = __BuildControlGenericField5_Label()
        parser.AddParsedSubObject(genericField5Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField6Label = __BuildControlGenericField6_Label()
        parser.AddParsedSubObject(genericField6Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField7Label = __BuildControlGenericField7_Label()
        parser.AddParsedSubObject(genericField7Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField8Label = __BuildControlGenericField8_Label()
        parser.AddParsedSubObject(genericField8Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField9Label = __BuildControlGenericField9_Label()
        parser.AddParsedSubObject(genericField9Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField10Label = __BuildControlGenericField10_Label()
        parser.AddParsedSubObject(genericField10Label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField1Type = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(genericField1Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField2Type = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(genericField2Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField3Type = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(genericField3Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField4Type = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(genericField4Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField5Type = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(genericField5Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField6Type = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(genericField6Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField7Type = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(genericField7Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField8Type = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(genericField8Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField9Type = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(genericField9Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        genericField10Type = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(genericField10Type)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        theValueBox = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        objectIdBox = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        objectValueBox = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        passwordIdBox = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        <!-- End Hidden Fields -->" & vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Password Generator Fields -->" & vbCrLf & "        "))
        includeAlphaSpecialBox = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(includeAlphaSpecialBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        includeWordPhrasesBox = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(includeWordPhrasesBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        minLengthBox = __BuildControlMinLength()
        parser.AddParsedSubObject(minLengthBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        maxLengthBox = __BuildControlMaxLength()
        parser.AddParsedSubObject(maxLengthBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        lowerCaseCharsBox = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(lowerCaseCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        upperCaseCharsBox = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(upperCaseCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        numberCharsBox = __BuildControlNumberChars()
        parser.AddParsedSubObject(numberCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        higherAlphaRatioBox = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(higherAlphaRatioBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        ambiguousCharsBox = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(ambiguousCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        includeSpecialCharsBox = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(includeSpecialCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        specialCharsBox = __BuildControlSpecialChars()
        parser.AddParsedSubObject(specialCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        includeBracketsBox = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(includeBracketsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        bracketCharsBox = __BuildControlBracketChars()
        parser.AddParsedSubObject(bracketCharsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        numberOfWordsBox = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(numberOfWordsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        maximumWordLengthBox = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(maximumWordLengthBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        prefixAppendWordsBox = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(prefixAppendWordsBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        separateWordsWithBox = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(separateWordsWithBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12984, 300, True))
        hiddenPasswordInput = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenPasswordInput)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        hiddenDocumentPropertiesInput = __BuildControlhiddenDocumentProperties()
        parser.AddParsedSubObject(hiddenDocumentPropertiesInput)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        getValueLinkButton = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueLinkButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("      " & vbCrLf & "        "))
        passwordViewedAnchor = __BuildControlPasswordViewedLink()
        parser.AddParsedSubObject(passwordViewedAnchor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        addAuditAnchor = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditAnchor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        popUpMessageElement = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpMessageElement)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return formControl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_recyclebin_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim headControl As System.Web.UI.HtmlControls.HtmlHead
        Dim formControl As System.Web.UI.HtmlControls.HtmlForm
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headControl = __BuildControlHead1()
        parser.AddParsedSubObject(headControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body class=""PageBackground"">" & vbCrLf & "    "))
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1878056686
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_recyclebin_aspx_408d15b8

    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_passwords_shared_recyclebin_aspx() As Object
        Return New ASP.passwords_shared_recyclebin_aspx()
    End Function
End Class
End Namespace
