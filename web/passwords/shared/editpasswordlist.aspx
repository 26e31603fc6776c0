<%@ Page Language="C#" AutoEventWireup="false" Inherits="passwords_shared_editpasswordlist" %>
<%-- Edit a password list's settings: the plainest working form of the controls its code names (the page's markup is not in the project). --%>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Edit Password List</title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"><asp:Literal ID="litHead" runat="server" /></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
<telerik:RadCodeBlock ID="RadCodeBlock2" runat="server"><script type="text/javascript">function PasswordListSettingsSaved(close) { }</script></telerik:RadCodeBlock>
<div id="PopUpMessage" runat="server"></div>
<telerik:RadAjaxPanel ID="MainPanel" runat="server">
<telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1"><Tabs><telerik:RadTab Text="Password List Details" /><telerik:RadTab Text="Customize Fields" /><telerik:RadTab Text="Guide" /><telerik:RadTab Text="API Key" /></Tabs></telerik:RadTabStrip>
<telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
<telerik:RadPageView ID="PasswordListDetailsPage" runat="server">
<telerik:RadAjaxPanel ID="NodeImagePanel" runat="server" /><telerik:RadAjaxPanel ID="StrengthPolicyPanel" runat="server" /><telerik:RadAjaxPanel ID="PasswordGeneratorPanel" runat="server" /><telerik:RadAjaxPanel ID="CodePagePanel" runat="server" /><telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" />
<asp:Image ID="Image2" runat="server" />
<asp:Image ID="AlertImage" runat="server" />
<div id="LinkedTemplate" runat="server"></div>
<div id="LinkedTemplateAlert" runat="server"></div>
<asp:Image ID="Image14" runat="server" />
<asp:Label ID="Label1" runat="server" />
<asp:TextBox ID="PasswordList" runat="server" />
<asp:Label ID="Label3" runat="server" />
<asp:TextBox ID="Description" runat="server" />
<asp:Label ID="Label4" runat="server" />
<asp:Image ID="NodeImage" runat="server" />
<telerik:RadComboBox ID="ImageComboBox" runat="server" AutoPostBack="true"><Items><telerik:RadComboBoxItem Text="None" Value="" /></Items></telerik:RadComboBox>
<asp:Image ID="HintButton" runat="server" />
<asp:Label ID="Label5" runat="server" />
<telerik:RadComboBox ID="PasswordStrengthComboBox" runat="server"></telerik:RadComboBox>
<asp:Image ID="Image1" runat="server" />
<asp:ImageButton ID="PasswordStrengthImage" runat="server" />
<asp:Label ID="Label6" runat="server" />
<telerik:RadComboBox ID="PasswordGeneratorComboBox" runat="server"></telerik:RadComboBox>
<asp:Image ID="Image6" runat="server" />
<asp:ImageButton ID="GeneratePasswordButton" runat="server" />
<asp:Label ID="Label7" runat="server" />
<asp:Image ID="Image8" runat="server" />
<asp:Label ID="Label8" runat="server" />
<telerik:RadComboBox ID="AuthenticationType" runat="server"><Items><telerik:RadComboBoxItem Text="None Required" Value="0" /><telerik:RadComboBoxItem Text="Use Separate Password" Value="1" /><telerik:RadComboBoxItem Text="Use Active Directory Authentication" Value="2" /><telerik:RadComboBoxItem Text="Use ScramblePad Authentication" Value="3" /><telerik:RadComboBoxItem Text="Use Forms Based Authentication" Value="4" /><telerik:RadComboBoxItem Text="Use Google Authenticator" Value="5" /><telerik:RadComboBoxItem Text="Use RSA SecurID Authentication" Value="6" /><telerik:RadComboBoxItem Text="Use Email Temporary Pin Code" Value="7" /><telerik:RadComboBoxItem Text="Use AuthAnvil Authentication" Value="8" /></Items></telerik:RadComboBox>
<asp:Image ID="Image7" runat="server" />
<div id="AuthPassword" runat="server"><asp:TextBox ID="Password" runat="server" TextMode="Password" /></div>
<asp:Image ID="Image13" runat="server" />
<asp:Image ID="SharedPrivateImage" runat="server" />
<asp:Label ID="SharedPrivateLabel" runat="server" />
<div id="MarkAsPrivateDiv" runat="server"></div>
<asp:CheckBox ID="PasswordResetEnabled" runat="server" Text="PasswordResetEnabled" AutoPostBack="true" />
<asp:Image ID="Image5" runat="server" />
<asp:CheckBox ID="AllowExport" runat="server" Text="AllowExport" />
<asp:Image ID="AllowExportImage" runat="server" />
<asp:CheckBox ID="TimeBasedAccessRequired" runat="server" Text="TimeBasedAccessRequired" />
<asp:Image ID="Image3" runat="server" />
<asp:CheckBox ID="HandshakeApprovalRequired" runat="server" Text="HandshakeApprovalRequired" />
<asp:Image ID="Image4" runat="server" />
<asp:CheckBox ID="PreventPasswordReuseCheckBox" runat="server" Text="PreventPasswordReuseCheckBox" />
<asp:TextBox ID="PreventPasswordReuse" runat="server" />
<asp:CheckBox ID="ForcePasswordGenerator" runat="server" Text="ForcePasswordGenerator" />
<asp:CheckBox ID="HidePasswords" runat="server" Text="HidePasswords" />
<asp:CheckBox ID="ShowGuide" runat="server" Text="ShowGuide" />
<asp:CheckBox ID="PreventDragDrop" runat="server" Text="PreventDragDrop" />
<asp:Image ID="Image12" runat="server" />
<asp:CheckBox ID="PreventBadPasswordUse" runat="server" Text="PreventBadPasswordUse" />
<asp:Image ID="Image11" runat="server" />
<asp:CheckBox ID="ProvideAccessReason" runat="server" Text="ProvideAccessReason" />
<asp:CheckBox ID="PreventExpiryDateModification" runat="server" Text="PreventExpiryDateModification" />
<asp:CheckBox ID="SetExpiryDateOption" runat="server" Text="SetExpiryDateOption" />
<asp:TextBox ID="SetExpiryDate" runat="server" />
<asp:CheckBox ID="ExpiryDateResetOption" runat="server" Text="ExpiryDateResetOption" />
<asp:TextBox ID="ResetExpiryDate" runat="server" />
<asp:CheckBox ID="AuthenticationPerSession" runat="server" Text="AuthenticationPerSession" />
<asp:Image ID="Image9" runat="server" />
<asp:CheckBox ID="ShowActiveDirectoryActions" runat="server" Text="ShowActiveDirectoryActions" />
<asp:Image ID="Image10" runat="server" />
<telerik:RadComboBox ID="CopyTemplate" runat="server" AutoPostBack="true"><Items><telerik:RadComboBoxItem Text="-- None --" Value="0" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="CopyPasswordList" runat="server" AutoPostBack="true"><Items><telerik:RadComboBoxItem Text="-- None --" Value="0" /></Items></telerik:RadComboBox>
<asp:CheckBox ID="LinkToTemplate" runat="server" Text="LinkToTemplate" AutoPostBack="true" />
<asp:Image ID="Image15" runat="server" />
<telerik:RadComboBox ID="CopyPermissionsTemplate" runat="server" AutoPostBack="true"><Items><telerik:RadComboBoxItem Text="-- None --" Value="0" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="CopyPermissionsPasswordList" runat="server" AutoPostBack="true"><Items><telerik:RadComboBoxItem Text="-- None --" Value="0" /></Items></telerik:RadComboBox>
<asp:Image ID="Image18" runat="server" />
<div id="PropPermissionsDiv2" runat="server"></div>
<asp:Image ID="APR_Image" runat="server" />
<asp:Label ID="APR_Label" runat="server" />
<asp:CheckBox ID="EnablePasswordResetSchedule" runat="server" Text="EnablePasswordResetSchedule" AutoPostBack="true" />
<telerik:RadComboBox ID="AG_HourRadComboBox" runat="server"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="01" Value="01" /><telerik:RadComboBoxItem Text="02" Value="02" /><telerik:RadComboBoxItem Text="03" Value="03" /><telerik:RadComboBoxItem Text="04" Value="04" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="06" Value="06" /><telerik:RadComboBoxItem Text="07" Value="07" /><telerik:RadComboBoxItem Text="08" Value="08" /><telerik:RadComboBoxItem Text="09" Value="09" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="AG_MinuteRadComboBox" runat="server"><Items><telerik:RadComboBoxItem Text="00" Value="00" /><telerik:RadComboBoxItem Text="01" Value="01" /><telerik:RadComboBoxItem Text="02" Value="02" /><telerik:RadComboBoxItem Text="03" Value="03" /><telerik:RadComboBoxItem Text="04" Value="04" /><telerik:RadComboBoxItem Text="05" Value="05" /><telerik:RadComboBoxItem Text="06" Value="06" /><telerik:RadComboBoxItem Text="07" Value="07" /><telerik:RadComboBoxItem Text="08" Value="08" /><telerik:RadComboBoxItem Text="09" Value="09" /><telerik:RadComboBoxItem Text="10" Value="10" /><telerik:RadComboBoxItem Text="11" Value="11" /><telerik:RadComboBoxItem Text="12" Value="12" /><telerik:RadComboBoxItem Text="13" Value="13" /><telerik:RadComboBoxItem Text="14" Value="14" /><telerik:RadComboBoxItem Text="15" Value="15" /><telerik:RadComboBoxItem Text="16" Value="16" /><telerik:RadComboBoxItem Text="17" Value="17" /><telerik:RadComboBoxItem Text="18" Value="18" /><telerik:RadComboBoxItem Text="19" Value="19" /><telerik:RadComboBoxItem Text="20" Value="20" /><telerik:RadComboBoxItem Text="21" Value="21" /><telerik:RadComboBoxItem Text="22" Value="22" /><telerik:RadComboBoxItem Text="23" Value="23" /><telerik:RadComboBoxItem Text="24" Value="24" /><telerik:RadComboBoxItem Text="25" Value="25" /><telerik:RadComboBoxItem Text="26" Value="26" /><telerik:RadComboBoxItem Text="27" Value="27" /><telerik:RadComboBoxItem Text="28" Value="28" /><telerik:RadComboBoxItem Text="29" Value="29" /><telerik:RadComboBoxItem Text="30" Value="30" /><telerik:RadComboBoxItem Text="31" Value="31" /><telerik:RadComboBoxItem Text="32" Value="32" /><telerik:RadComboBoxItem Text="33" Value="33" /><telerik:RadComboBoxItem Text="34" Value="34" /><telerik:RadComboBoxItem Text="35" Value="35" /><telerik:RadComboBoxItem Text="36" Value="36" /><telerik:RadComboBoxItem Text="37" Value="37" /><telerik:RadComboBoxItem Text="38" Value="38" /><telerik:RadComboBoxItem Text="39" Value="39" /><telerik:RadComboBoxItem Text="40" Value="40" /><telerik:RadComboBoxItem Text="41" Value="41" /><telerik:RadComboBoxItem Text="42" Value="42" /><telerik:RadComboBoxItem Text="43" Value="43" /><telerik:RadComboBoxItem Text="44" Value="44" /><telerik:RadComboBoxItem Text="45" Value="45" /><telerik:RadComboBoxItem Text="46" Value="46" /><telerik:RadComboBoxItem Text="47" Value="47" /><telerik:RadComboBoxItem Text="48" Value="48" /><telerik:RadComboBoxItem Text="49" Value="49" /><telerik:RadComboBoxItem Text="50" Value="50" /><telerik:RadComboBoxItem Text="51" Value="51" /><telerik:RadComboBoxItem Text="52" Value="52" /><telerik:RadComboBoxItem Text="53" Value="53" /><telerik:RadComboBoxItem Text="54" Value="54" /><telerik:RadComboBoxItem Text="55" Value="55" /><telerik:RadComboBoxItem Text="56" Value="56" /><telerik:RadComboBoxItem Text="57" Value="57" /><telerik:RadComboBoxItem Text="58" Value="58" /><telerik:RadComboBoxItem Text="59" Value="59" /></Items></telerik:RadComboBox>
<asp:TextBox ID="AddDaysToExpiryDate" runat="server" />
<div id="Div1" runat="server"></div>
</telerik:RadPageView>
<telerik:RadPageView ID="CustomizeFieldsPage" runat="server">
<asp:CheckBox ID="TitleCheckBox" runat="server" Text="TitleCheckBox" />
<asp:CheckBox ID="TitleRequiredCheckBox" runat="server" Text="TitleRequiredCheckBox" />
<asp:CheckBox ID="UserNameCheckBox" runat="server" Text="UserNameCheckBox" />
<asp:CheckBox ID="UserNameRequiredCheckBox" runat="server" Text="UserNameRequiredCheckBox" />
<asp:CheckBox ID="DescriptionCheckBox" runat="server" Text="DescriptionCheckBox" />
<asp:CheckBox ID="DescriptionRequiredCheckBox" runat="server" Text="DescriptionRequiredCheckBox" />
<asp:CheckBox ID="AccountTypeCheckBox" runat="server" Text="AccountTypeCheckBox" />
<asp:CheckBox ID="AccountTypeRequiredCheckBox" runat="server" Text="AccountTypeRequiredCheckBox" />
<asp:CheckBox ID="URLCheckBox" runat="server" Text="URLCheckBox" />
<asp:CheckBox ID="URLRequiredCheckBox" runat="server" Text="URLRequiredCheckBox" />
<asp:CheckBox ID="PasswordCheckBox" runat="server" Text="PasswordCheckBox" />
<asp:CheckBox ID="PasswordRequiredCheckBox" runat="server" Text="PasswordRequiredCheckBox" />
<asp:CheckBox ID="PasswordStrengthCheckBox" runat="server" Text="PasswordStrengthCheckBox" />
<asp:CheckBox ID="PasswordStrengthRequiredCheckBox" runat="server" Text="PasswordStrengthRequiredCheckBox" />
<asp:CheckBox ID="ExpiryDateCheckBox" runat="server" Text="ExpiryDateCheckBox" />
<asp:CheckBox ID="ExpiryDateRequiredCheckBox" runat="server" Text="ExpiryDateRequiredCheckBox" />
<asp:CheckBox ID="NotesCheckBox" runat="server" Text="NotesCheckBox" />
<asp:CheckBox ID="NotesRequiredCheckBox" runat="server" Text="NotesRequiredCheckBox" />
<asp:CheckBox ID="GenericField1CheckBox" runat="server" Text="GenericField1CheckBox" />
<asp:Label ID="GenericField1Label" runat="server" />
<asp:TextBox ID="GenericField1Textbox" runat="server" />
<asp:CheckBox ID="GenericField1RequiredCheckBox" runat="server" Text="GenericField1RequiredCheckBox" />
<asp:CheckBox ID="GenericField1EncryptCheckBox" runat="server" Text="GenericField1EncryptCheckBox" />
<telerik:RadComboBox ID="GenField1FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField1PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField1PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField1Settings" runat="server"></div>
<asp:TextBox ID="SelectField1Values" runat="server" />
<div id="SelectField1Settings" runat="server"></div>
<asp:TextBox ID="RadioField1Values" runat="server" />
<div id="RadioField1Settings" runat="server"></div>
<asp:CheckBox ID="GenericField2CheckBox" runat="server" Text="GenericField2CheckBox" />
<asp:Label ID="GenericField2Label" runat="server" />
<asp:TextBox ID="GenericField2Textbox" runat="server" />
<asp:CheckBox ID="GenericField2RequiredCheckBox" runat="server" Text="GenericField2RequiredCheckBox" />
<asp:CheckBox ID="GenericField2EncryptCheckBox" runat="server" Text="GenericField2EncryptCheckBox" />
<telerik:RadComboBox ID="GenField2FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField2PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField2PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField2Settings" runat="server"></div>
<asp:TextBox ID="SelectField2Values" runat="server" />
<div id="SelectField2Settings" runat="server"></div>
<asp:TextBox ID="RadioField2Values" runat="server" />
<div id="RadioField2Settings" runat="server"></div>
<asp:CheckBox ID="GenericField3CheckBox" runat="server" Text="GenericField3CheckBox" />
<asp:Label ID="GenericField3Label" runat="server" />
<asp:TextBox ID="GenericField3Textbox" runat="server" />
<asp:CheckBox ID="GenericField3RequiredCheckBox" runat="server" Text="GenericField3RequiredCheckBox" />
<asp:CheckBox ID="GenericField3EncryptCheckBox" runat="server" Text="GenericField3EncryptCheckBox" />
<telerik:RadComboBox ID="GenField3FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField3PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField3PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField3Settings" runat="server"></div>
<asp:TextBox ID="SelectField3Values" runat="server" />
<div id="SelectField3Settings" runat="server"></div>
<asp:TextBox ID="RadioField3Values" runat="server" />
<div id="RadioField3Settings" runat="server"></div>
<asp:CheckBox ID="GenericField4CheckBox" runat="server" Text="GenericField4CheckBox" />
<asp:Label ID="GenericField4Label" runat="server" />
<asp:TextBox ID="GenericField4Textbox" runat="server" />
<asp:CheckBox ID="GenericField4RequiredCheckBox" runat="server" Text="GenericField4RequiredCheckBox" />
<asp:CheckBox ID="GenericField4EncryptCheckBox" runat="server" Text="GenericField4EncryptCheckBox" />
<telerik:RadComboBox ID="GenField4FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField4PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField4PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField4Settings" runat="server"></div>
<asp:TextBox ID="SelectField4Values" runat="server" />
<div id="SelectField4Settings" runat="server"></div>
<asp:TextBox ID="RadioField4Values" runat="server" />
<div id="RadioField4Settings" runat="server"></div>
<asp:CheckBox ID="GenericField5CheckBox" runat="server" Text="GenericField5CheckBox" />
<asp:Label ID="GenericField5Label" runat="server" />
<asp:TextBox ID="GenericField5Textbox" runat="server" />
<asp:CheckBox ID="GenericField5RequiredCheckBox" runat="server" Text="GenericField5RequiredCheckBox" />
<asp:CheckBox ID="GenericField5EncryptCheckBox" runat="server" Text="GenericField5EncryptCheckBox" />
<telerik:RadComboBox ID="GenField5FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField5PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField5PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField5Settings" runat="server"></div>
<asp:TextBox ID="SelectField5Values" runat="server" />
<div id="SelectField5Settings" runat="server"></div>
<asp:TextBox ID="RadioField5Values" runat="server" />
<div id="RadioField5Settings" runat="server"></div>
<asp:CheckBox ID="GenericField6CheckBox" runat="server" Text="GenericField6CheckBox" />
<asp:Label ID="GenericField6Label" runat="server" />
<asp:TextBox ID="GenericField6Textbox" runat="server" />
<asp:CheckBox ID="GenericField6RequiredCheckBox" runat="server" Text="GenericField6RequiredCheckBox" />
<asp:CheckBox ID="GenericField6EncryptCheckBox" runat="server" Text="GenericField6EncryptCheckBox" />
<telerik:RadComboBox ID="GenField6FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField6PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField6PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField6Settings" runat="server"></div>
<asp:TextBox ID="SelectField6Values" runat="server" />
<div id="SelectField6Settings" runat="server"></div>
<asp:TextBox ID="RadioField6Values" runat="server" />
<div id="RadioField6Settings" runat="server"></div>
<asp:CheckBox ID="GenericField7CheckBox" runat="server" Text="GenericField7CheckBox" />
<asp:Label ID="GenericField7Label" runat="server" />
<asp:TextBox ID="GenericField7Textbox" runat="server" />
<asp:CheckBox ID="GenericField7RequiredCheckBox" runat="server" Text="GenericField7RequiredCheckBox" />
<asp:CheckBox ID="GenericField7EncryptCheckBox" runat="server" Text="GenericField7EncryptCheckBox" />
<telerik:RadComboBox ID="GenField7FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField7PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField7PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField7Settings" runat="server"></div>
<asp:TextBox ID="SelectField7Values" runat="server" />
<div id="SelectField7Settings" runat="server"></div>
<asp:TextBox ID="RadioField7Values" runat="server" />
<div id="RadioField7Settings" runat="server"></div>
<asp:CheckBox ID="GenericField8CheckBox" runat="server" Text="GenericField8CheckBox" />
<asp:Label ID="GenericField8Label" runat="server" />
<asp:TextBox ID="GenericField8Textbox" runat="server" />
<asp:CheckBox ID="GenericField8RequiredCheckBox" runat="server" Text="GenericField8RequiredCheckBox" />
<asp:CheckBox ID="GenericField8EncryptCheckBox" runat="server" Text="GenericField8EncryptCheckBox" />
<telerik:RadComboBox ID="GenField8FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField8PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField8PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField8Settings" runat="server"></div>
<asp:TextBox ID="SelectField8Values" runat="server" />
<div id="SelectField8Settings" runat="server"></div>
<asp:TextBox ID="RadioField8Values" runat="server" />
<div id="RadioField8Settings" runat="server"></div>
<asp:CheckBox ID="GenericField9CheckBox" runat="server" Text="GenericField9CheckBox" />
<asp:Label ID="GenericField9Label" runat="server" />
<asp:TextBox ID="GenericField9Textbox" runat="server" />
<asp:CheckBox ID="GenericField9RequiredCheckBox" runat="server" Text="GenericField9RequiredCheckBox" />
<asp:CheckBox ID="GenericField9EncryptCheckBox" runat="server" Text="GenericField9EncryptCheckBox" />
<telerik:RadComboBox ID="GenField9FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField9PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField9PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField9Settings" runat="server"></div>
<asp:TextBox ID="SelectField9Values" runat="server" />
<div id="SelectField9Settings" runat="server"></div>
<asp:TextBox ID="RadioField9Values" runat="server" />
<div id="RadioField9Settings" runat="server"></div>
<asp:CheckBox ID="GenericField10CheckBox" runat="server" Text="GenericField10CheckBox" />
<asp:Label ID="GenericField10Label" runat="server" />
<asp:TextBox ID="GenericField10Textbox" runat="server" />
<asp:CheckBox ID="GenericField10RequiredCheckBox" runat="server" Text="GenericField10RequiredCheckBox" />
<asp:CheckBox ID="GenericField10EncryptCheckBox" runat="server" Text="GenericField10EncryptCheckBox" />
<telerik:RadComboBox ID="GenField10FieldType" runat="server"><Items><telerik:RadComboBoxItem Text="Text Field" Value="1" /><telerik:RadComboBoxItem Text="Field Type 2" Value="2" /><telerik:RadComboBoxItem Text="Password" Value="3" /><telerik:RadComboBoxItem Text="Select List" Value="4" /><telerik:RadComboBoxItem Text="Radio Buttons" Value="5" /><telerik:RadComboBoxItem Text="Date" Value="6" /></Items></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField10PasswordStrengthPolicy" runat="server"></telerik:RadComboBox>
<telerik:RadComboBox ID="GenField10PasswordGenerator" runat="server"></telerik:RadComboBox>
<div id="PasswordField10Settings" runat="server"></div>
<asp:TextBox ID="SelectField10Values" runat="server" />
<div id="SelectField10Settings" runat="server"></div>
<asp:TextBox ID="RadioField10Values" runat="server" />
<div id="RadioField10Settings" runat="server"></div>
</telerik:RadPageView>
<telerik:RadPageView ID="GuidePage" runat="server">
<telerik:RadEditor ID="RadEditor1" runat="server"></telerik:RadEditor>
</telerik:RadPageView>
<telerik:RadPageView ID="APIKeyPage" runat="server">
<asp:Label ID="Label2" runat="server" />
<asp:TextBox ID="APIKey" runat="server" />
<asp:LinkButton ID="GenerateNewKeyButton" runat="server" Text="Generate New Key" />
<asp:CheckBox ID="API_RetrievePasswords" runat="server" Text="API_RetrievePasswords" />
<asp:CheckBox ID="API_UpdatePasswords" runat="server" Text="API_UpdatePasswords" />
<asp:CheckBox ID="API_AddPasswords" runat="server" Text="API_AddPasswords" />
<asp:CheckBox ID="API_RetrieveHistory" runat="server" Text="API_RetrieveHistory" />
<asp:CheckBox ID="API_ReturnBlankPasswords" runat="server" Text="API_ReturnBlankPasswords" />
<asp:CheckBox ID="API_ReturnBlankPasswordsGenericFields" runat="server" Text="API_ReturnBlankPasswordsGenericFields" />
<asp:TextBox ID="APIAllowedIPRanges" runat="server" TextMode="MultiLine" />
</telerik:RadPageView>
</telerik:RadMultiPage>
<asp:LinkButton ID="SaveButton" runat="server" Text="Save" />
<asp:LinkButton ID="SaveCloseButton" runat="server" Text="Save &amp; Close" />
<asp:LinkButton ID="CancelButton" runat="server" Text="Cancel" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="PasswordList" ErrorMessage="Password List is required" />
<asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="Description" ErrorMessage="Description is required" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="PreventPasswordReuse" ValidationExpression="\d+" ErrorMessage="Number required" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="SetExpiryDate" ValidationExpression="\d+" ErrorMessage="Number required" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator3" runat="server" ControlToValidate="ResetExpiryDate" ValidationExpression="\d+" ErrorMessage="Number required" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator5" runat="server" ControlToValidate="AddDaysToExpiryDate" ValidationExpression="\d+" ErrorMessage="Number required" />
<asp:ValidationSummary ID="ValidationSummary1" runat="server" />
<div style="display:none">
<asp:CheckBox ID="PrivatePasswordList" runat="server" Text="PrivatePasswordList" />
<asp:CheckBox ID="EnablePasswordResetScheduleOriginal" runat="server" Text="EnablePasswordResetScheduleOriginal" />
<asp:CheckBox ID="HD_UserName" runat="server" Text="HD_UserName" />
<asp:CheckBox ID="HD_Description" runat="server" Text="HD_Description" />
<asp:CheckBox ID="HD_AccountType" runat="server" Text="HD_AccountType" />
<asp:CheckBox ID="HD_URL" runat="server" Text="HD_URL" />
<asp:CheckBox ID="HD_Password" runat="server" Text="HD_Password" />
<asp:CheckBox ID="HD_PasswordStrength" runat="server" Text="HD_PasswordStrength" />
<asp:CheckBox ID="HD_ExpiryDate" runat="server" Text="HD_ExpiryDate" />
<asp:CheckBox ID="HD_GenericField1" runat="server" Text="HD_GenericField1" />
<asp:CheckBox ID="HD_GenericField2" runat="server" Text="HD_GenericField2" />
<asp:CheckBox ID="HD_GenericField3" runat="server" Text="HD_GenericField3" />
<asp:CheckBox ID="HD_GenericField4" runat="server" Text="HD_GenericField4" />
<asp:CheckBox ID="HD_GenericField5" runat="server" Text="HD_GenericField5" />
<asp:CheckBox ID="HD_GenericField6" runat="server" Text="HD_GenericField6" />
<asp:CheckBox ID="HD_GenericField7" runat="server" Text="HD_GenericField7" />
<asp:CheckBox ID="HD_GenericField8" runat="server" Text="HD_GenericField8" />
<asp:CheckBox ID="HD_GenericField9" runat="server" Text="HD_GenericField9" />
<asp:CheckBox ID="HD_GenericField10" runat="server" Text="HD_GenericField10" />
<asp:TextBox ID="GenericField1FieldType" runat="server" />
<asp:TextBox ID="GenericField2FieldType" runat="server" />
<asp:TextBox ID="GenericField3FieldType" runat="server" />
<asp:TextBox ID="GenericField4FieldType" runat="server" />
<asp:TextBox ID="GenericField5FieldType" runat="server" />
<asp:TextBox ID="GenericField6FieldType" runat="server" />
<asp:TextBox ID="GenericField7FieldType" runat="server" />
<asp:TextBox ID="GenericField8FieldType" runat="server" />
<asp:TextBox ID="GenericField9FieldType" runat="server" />
<asp:TextBox ID="GenericField10FieldType" runat="server" />
<asp:CheckBox ID="HD_PasswordResetEnabled" runat="server" Text="HD_PasswordResetEnabled" />
<asp:CheckBox ID="GenericField1Encrypted" runat="server" Text="GenericField1Encrypted" />
<asp:CheckBox ID="GenericField2Encrypted" runat="server" Text="GenericField2Encrypted" />
<asp:CheckBox ID="GenericField3Encrypted" runat="server" Text="GenericField3Encrypted" />
<asp:CheckBox ID="GenericField4Encrypted" runat="server" Text="GenericField4Encrypted" />
<asp:CheckBox ID="GenericField5Encrypted" runat="server" Text="GenericField5Encrypted" />
<asp:CheckBox ID="GenericField6Encrypted" runat="server" Text="GenericField6Encrypted" />
<asp:CheckBox ID="GenericField7Encrypted" runat="server" Text="GenericField7Encrypted" />
<asp:CheckBox ID="GenericField8Encrypted" runat="server" Text="GenericField8Encrypted" />
<asp:CheckBox ID="GenericField9Encrypted" runat="server" Text="GenericField9Encrypted" />
<asp:CheckBox ID="GenericField10Encrypted" runat="server" Text="GenericField10Encrypted" />
</div>
</telerik:RadAjaxPanel>
</form>
</body>
</html>
