Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

' The rest of the code-behind of ~/passwords/shared/addpassword.aspx: the control fields its generated class assigns,
' the ucInfo user control that addpassword.dropdowns.aspx.vb handles, and the first-load filling of its lists.
Partial Public Class passwords_shared_addpassword
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>The password-information control whose folder choice filters the privileged accounts.</summary>
    Protected WithEvents ucInfo As AddPasswordInfo

    ' The page creates ucInfo itself, at the top of the Password Details tab, before view state and post data load.
    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        ' ucInfo is built here on every request rather than in the markup. Creating it before
        ' MyBase.OnInit, ahead of view state, lets its folder combo box restore its choice and
        ' raise SelectedIndexChanged on postback. The ID must stay the same each request so the
        ' posted values match up.
        ucInfo = New AddPasswordInfo With {.ID = "ucInfo"}
        ' PasswordDetailsPage is already assigned when the generated class builds the control
        ' tree, before OnInit runs. AddAt(0) puts ucInfo first in that page view, and adding it
        ' brings its own Init up to date, so its combo boxes exist before view state loads.
        PasswordDetailsPage.Controls.AddAt(0, ucInfo)
        MyBase.OnInit(e)
    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Lists are filled only on the first request; on postbacks they are left as view state
        ' restores them.
        If Not IsPostBack Then
            LoadPasswordTypes()
            LoadScripts()
        End If
    End Sub

    ''' <summary>
    ''' Declared in one statement, every name here takes the type after As. Each field is assigned
    ''' only when the markup holds a server control with the same ID and a compatible type;
    ''' otherwise it stays Nothing, so a rename must be made in both places.
    ''' </summary>
    Protected WithEvents GenericField10Div, URL_Required, URLDiv, ExpiryDate_Required, ExpiryDateDiv, line1, PasswordGeneratorDiv,
        Password_Required, CopyClipboard, PasswordDiv, ConfirmPassword_Required, ConfirmPasswordDiv, BadPasswordDiv,
        ValidationScriptDiv, wrapper, SyncNotification, PopUpMessage, PasswordStrengthDiv, PasswordComplianceStrengthDiv,
        StrengthStatusDiv, line2, PasswordIconsDiv, bottomPositionDiv, Notes_Required, NotesDiv, TitleDiv,
        Div1, GenericField1PasswordDiv, GenericField1SelectDiv, GenericField1RadioDiv, GenericField1DateDiv,
        GenericField1Div, GenericField2_Required, GenericField2TextDiv, GenericField2FreeTextDiv, CopyClipboard4,
        GenericField2PasswordDiv, GenericField2SelectDiv, GenericField2RadioDiv, GenericField2DateDiv, GenericField2Div,
        GenericField3_Required, GenericField3TextDiv, GenericField3FreeTextDiv, CopyClipboard5, GenericField3PasswordDiv,
        GenericField3SelectDiv, GenericField3RadioDiv, GenericField3DateDiv, GenericField3Div, GenericField4_Required,
        GenericField4TextDiv, GenericField4FreeTextDiv, CopyClipboard6, GenericField4PasswordDiv, GenericField4SelectDiv,
        GenericField4RadioDiv, GenericField4DateDiv, GenericField4Div, GenericField5_Required, GenericField5TextDiv,
        GenericField5FreeTextDiv, CopyClipboard7, GenericField5PasswordDiv, GenericField5SelectDiv, GenericField5RadioDiv,
        GenericField5DateDiv, GenericField5Div, GenericField6_Required, GenericField6TextDiv, GenericField6FreeTextDiv,
        CopyClipboard8, GenericField6PasswordDiv, GenericField6SelectDiv, GenericField6RadioDiv, GenericField6DateDiv,
        GenericField6Div, GenericField7_Required, GenericField7TextDiv, GenericField7FreeTextDiv, CopyClipboard9,
        GenericField7PasswordDiv, GenericField7SelectDiv, GenericField7RadioDiv, GenericField7DateDiv, GenericField7Div,
        GenericField8_Required, GenericField8TextDiv, GenericField8FreeTextDiv, CopyClipboard10, GenericField8PasswordDiv,
        GenericField8SelectDiv, GenericField8RadioDiv, GenericField8DateDiv, GenericField8Div, GenericField9_Required,
        GenericField9TextDiv, GenericField9FreeTextDiv, CopyClipboard11, GenericField9PasswordDiv, GenericField9SelectDiv,
        GenericField9RadioDiv, GenericField9DateDiv, GenericField9Div, GenericField10_Required, GenericField10TextDiv,
        GenericField10FreeTextDiv, CopyClipboard12, GenericField10PasswordDiv, GenericField10SelectDiv, GenericField10RadioDiv,
        GenericField10DateDiv, PasswordResetDiv, AccountType_Required, AccountTypeDiv, Span1, DomainHostDiv,
        UserName_Required, CopyClipboard2, UserNameDiv, Description_Required, DescriptionDiv, GenericField1_Required,
        GenericField1TextDiv, GenericField1FreeTextDiv, CopyClipboard3 As HtmlGenericControl
    ''' <summary>
    ''' StrengthStatus, BadPasswordLabel and TreePath are Labels too, so anything they show goes
    ''' through Text as a string.
    ''' </summary>
    Protected WithEvents Label16, Label18, Label9, Label17, Label20, Label2, Label1, Label6, Label8, Label12, StrengthStatus,
        StrengthHelpLabel, BadPasswordLabel, Label13, Label3, TreePath, Label7, Label5, GenericField2Label,
        GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label, GenericField7Label,
        GenericField8Label, GenericField9Label, GenericField10Label, Label14, DomainHostLabel, UserNameLabel,
        Label10, GenericField1Label As Label
    ''' <summary>
    ''' All of these are TextBoxes, including MinLength, MaxLength, WebUser_ID and the PG_ settings.
    ''' Their Text is a string, so a number must be parsed before use, and an empty box gives an
    ''' empty string, not Nothing.
    ''' </summary>
    Protected WithEvents URL, Password, ConfirmPassword, WebUser_ID, WebPassword_ID, MinLength, MaxLength, SpecialChars, BracketChars,
        PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith, PG_ExcludeChars,
        PG_Pattern, BadPasswords, BadPasswordFound, PasswordVisible, UserNameVisible, PasswordStrengthVisible,
        GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType,
        GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType,
        GenericField1PasswordGeneratorID, GenericField2PasswordGeneratorID, GenericField3PasswordGeneratorID,
        GenericField4PasswordGeneratorID, GenericField5PasswordGeneratorID, GenericField6PasswordGeneratorID,
        GenericField7PasswordGeneratorID, GenericField8PasswordGeneratorID, GenericField9PasswordGeneratorID,
        GenericField10PasswordGeneratorID, PrivilegedAccountID, UserHasPermissionsToPrivilegedAccountCredential,
        IE11PasswordFieldFix, Title_Field, AddDaysToExpiryDate, GenericField2, GenericField2FreeText, GenericField2Password,
        GenericField3, GenericField3FreeText, GenericField3Password, GenericField4, GenericField4FreeText,
        GenericField4Password, GenericField5, GenericField5FreeText, GenericField5Password, GenericField6,
        GenericField6FreeText, GenericField6Password, GenericField7, GenericField7FreeText, GenericField7Password,
        GenericField8, GenericField8FreeText, GenericField8Password, GenericField9, GenericField9FreeText,
        GenericField9Password, GenericField10, GenericField10FreeText, GenericField10Password, UserName, Description,
        GenericField1, GenericField1FreeText, GenericField1Password As TextBox
    ''' <summary>
    ''' SelectedDate on these Telerik date pickers is a nullable DateTime, so an empty picker must
    ''' be handled before its value is used.
    ''' </summary>
    Protected WithEvents Raddatepicker1, GenericField1Date, GenericField2Date, GenericField3Date, GenericField4Date, GenericField5Date,
        GenericField6Date, GenericField7Date, GenericField8Date, GenericField9Date, GenericField10Date As RadDatePicker
    ''' <summary>
    ''' SelectedValue on these Telerik combo boxes is a string, empty while no item is chosen.
    ''' </summary>
    Protected WithEvents PasswordGeneratorComboBox, AG_HourRadComboBox, Val_HourRadComboBox, Val_MinuteRadComboBox, AG_MinuteRadComboBox,
        ValidationScripts, GenericField1Select, GenericField2Select, GenericField3Select, GenericField4Select,
        GenericField5Select, GenericField6Select, GenericField7Select, GenericField8Select, GenericField9Select,
        GenericField10Select, ImageComboBox As RadComboBox
    ''' <summary>
    ''' Image buttons post back and raise Click with ImageClickEventArgs; WithEvents lets handlers
    ''' in other parts of this partial class attach with Handles.
    ''' </summary>
    Protected WithEvents VisibilityButton, GeneratePasswordButton, SpellButton, CheckPasswordButton, GenericField1VisibilityButton,
        GenericField1GeneratePasswordButton, GenericField2VisibilityButton, GenericField2GeneratePasswordButton,
        GenericField3VisibilityButton, GenericField3GeneratePasswordButton, GenericField4VisibilityButton,
        GenericField4GeneratePasswordButton, GenericField5VisibilityButton, GenericField5GeneratePasswordButton,
        GenericField6VisibilityButton, GenericField6GeneratePasswordButton, GenericField7VisibilityButton,
        GenericField7GeneratePasswordButton, GenericField8VisibilityButton, GenericField8GeneratePasswordButton,
        GenericField9VisibilityButton, GenericField9GeneratePasswordButton, GenericField10VisibilityButton,
        GenericField10GeneratePasswordButton As ImageButton
    ''' <summary>
    ''' Plain Image controls raise no postback events.
    ''' </summary>
    Protected WithEvents BadPasswordImage, MainPasswordStrengthImage, Image3, PasswordComplianceStrengthImage, ComplianceMandatoryImage,
        PreventBadPasswordUseImage, Image2, NodeImage, SearchButtonIcon As Image
    ''' <summary>
    ''' PasswordDetailsPage is the container that OnInit adds ucInfo to, so it must keep this name
    ''' and type.
    ''' </summary>
    Protected WithEvents PasswordValidationTab, BrowserPage, PasswordDetailsPage, NotesPage, PasswordResetOptionsTab As RadPageView
    Protected WithEvents RadMultiPage1 As RadMultiPage
    ''' <summary>
    ''' Controls inside a RadAjaxPanel post back through it, and only the panel's content is
    ''' redrawn.
    ''' </summary>
    Protected WithEvents RadAjaxPanel1, MainPanel, PasswordPanel As RadAjaxPanel
    ''' <summary>
    ''' CausesValidation is True by default on link buttons, so clicking one runs the page's
    ''' validators unless the markup turns that off.
    ''' </summary>
    Protected WithEvents SaveButton, SaveAddButton, CancelButton, AddAuditLink As LinkButton
    ''' <summary>
    ''' Checked survives postbacks through the posted form data and view state.
    ''' </summary>
    Protected WithEvents PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, LowerCaseChars, UpperCaseChars, NumberChars, IncludeHigherAlphaRatio,
        IncludeAmbiguousChars, IncludeSpecialChars, IncludeBrackets, PG_GeneratePattern, GenericField1_Visible,
        GenericField2_Visible, GenericField3_Visible, GenericField4_Visible, GenericField5_Visible, GenericField6_Visible,
        GenericField7_Visible, GenericField8_Visible, GenericField9_Visible, GenericField10_Visible, RequiresCheckOut,
        ChangeOnCheckin, PasswordResetEnabled, HeartbeatEnabled As CheckBox
    ''' <summary>
    ''' A hidden input's Value comes back on each postback as the browser last set it, always as a
    ''' string.
    ''' </summary>
    Protected WithEvents bottomPositionDivx, hiddenPasswordField, hidingClass As HtmlInputHidden
    ''' <summary>
    ''' Required-field validators fail on empty or whitespace-only input; a validator with Enabled
    ''' or Visible set to False does not run.
    ''' </summary>
    Protected WithEvents Title_RequiredFieldValidator, UserName_RequiredFieldValidator, Description_RequiredFieldValidator,
        GenericField1_RequiredFieldValidator, GenericField2_RequiredFieldValidator, GenericField3_RequiredFieldValidator,
        GenericField4_RequiredFieldValidator, GenericField5_RequiredFieldValidator, GenericField6_RequiredFieldValidator,
        GenericField7_RequiredFieldValidator, GenericField8_RequiredFieldValidator, GenericField9_RequiredFieldValidator,
        GenericField10_RequiredFieldValidator, URL_RequiredFieldValidator, Password_RequiredFieldValidator,
        ConfirmPassword_RequiredFieldValidator, ExpiryDate_RequiredFieldValidator, Notes_RequiredFieldValidator As RequiredFieldValidator
    ''' <summary>
    ''' Despite its name, this is a CustomValidator: it checks only through its server or client
    ''' validation handler and, by default, skips empty input.
    ''' </summary>
    Protected WithEvents AccountType_RequiredFieldValidator As CustomValidator
    ''' <summary>
    ''' Compare and regular-expression validators both pass when their control is empty, so an empty
    ''' value also needs a required-field check.
    ''' </summary>
    Protected WithEvents CompareValidator1 As CompareValidator
    Protected WithEvents RegularExpressionValidator1 As RegularExpressionValidator
    ''' <summary>
    ''' Collects the ErrorMessage of each failed validator in its group for display.
    ''' </summary>
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents form1 As HtmlForm
    ''' <summary>
    ''' Global. makes the AjaxControlToolkit name resolve from the root namespace.
    ''' </summary>
    Protected WithEvents PasswordStrength As Global.AjaxControlToolkit.PasswordStrength
    Protected WithEvents RadEditor1 As RadEditor
    ''' <summary>
    ''' A page can hold only one RadAjaxManager.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    ''' <summary>
    ''' RadCodeBlock lets inline server code sit inside areas that the AJAX manager updates.
    ''' </summary>
    Protected WithEvents RadCodeBlock2, RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadTabStrip1 As RadTabStrip
    ''' <summary>
    ''' SelectedValue on a RadioButtonList is an empty string until an item is chosen.
    ''' </summary>
    Protected WithEvents GenericField1Radio, GenericField2Radio, GenericField3Radio, GenericField4Radio, GenericField5Radio,
        GenericField6Radio, GenericField7Radio, GenericField8Radio, GenericField9Radio, GenericField10Radio As RadioButtonList
    ''' <summary>
    ''' A Literal writes its Text as given, with no HTML encoding by default.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' A page can hold only one script manager.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As RadScriptManager
    ''' <summary>
    ''' The items chosen in a RadAutoCompleteBox are held in its Entries collection.
    ''' </summary>
    Protected WithEvents DomainOrHost As RadAutoCompleteBox
End Class
