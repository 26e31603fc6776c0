<%@ Page Language="C#" AutoEventWireup="true" Inherits="passwords_Shared_editpassword" %>
<%-- Plainest working form of the edit-password page (032_ASP): its generated class lacks most of its control
     builders, so the page is these controls, the ones its code-behind names, over that code-behind, with the validators
     of its generated class that the save honours (their messages as the same validators have them in 035). --%>
<!DOCTYPE html>
<html>
<head runat="server"><title>Edit Password</title></head>
<body>
  <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <telerik:RadTabStrip ID="RadTabStrip1" runat="server">
      <Tabs><telerik:RadTab Text="Password Details" /><telerik:RadTab Text="Security" /><telerik:RadTab Text="Active Directory Actions" /><telerik:RadTab Text="Reset Options" /></Tabs>
    </telerik:RadTabStrip>
    <div>Title <asp:TextBox ID="Title_Field" runat="server" /> UserName <asp:TextBox ID="UserName" runat="server" /> Description <asp:TextBox ID="Description" runat="server" /> URL <asp:TextBox ID="URL" runat="server" /></div>
    <div id="AccountTypeDiv" runat="server">Account Type <telerik:RadComboBox ID="ImageComboBox" runat="server" /></div>
    <div id="DomainHostDiv" runat="server">Domain or Host <telerik:RadAutoCompleteBox ID="DomainOrHost" runat="server" /></div>
    <div>Password <asp:TextBox ID="Password" runat="server" /> Confirm <asp:TextBox ID="ConfirmPassword" runat="server" />
      <asp:ImageButton ID="GeneratePasswordButton" runat="server" ImageUrl="~/images/generate-16.png" OnClick="GeneratePasswordButton_Click" AlternateText="Generate" CausesValidation="false" />
      <asp:ImageButton ID="CheckPasswordButton" runat="server" ImageUrl="~/images/black-confirm-16.png" OnClick="CheckPasswordButton_Click" AlternateText="Check" CausesValidation="false" />
      <span id="CopyClipboard" runat="server">Copy</span>
      <input type="hidden" id="hiddenPasswordField" runat="server" />
      <asp:LinkButton ID="AddAuditLink" runat="server" OnClick="AddAuditLink_Click" Text="" CausesValidation="false" /></div>
    <div>Expiry Date <telerik:RadDatePicker ID="Raddatepicker1" runat="server" /> Notes <telerik:RadEditor ID="RadEditor1" runat="server" /></div>
    <div><asp:Label ID="GenericField1Label" runat="server" /> <asp:TextBox ID="GenericField1FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField1" runat="server" /> <asp:TextBox ID="GenericField1FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField1Password" runat="server" />
      <telerik:RadComboBox ID="GenericField1Select" runat="server" /> <asp:RadioButtonList ID="GenericField1Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField1Date" runat="server" /></div>
    <div><asp:Label ID="GenericField2Label" runat="server" /> <asp:TextBox ID="GenericField2FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField2" runat="server" /> <asp:TextBox ID="GenericField2FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField2Password" runat="server" />
      <telerik:RadComboBox ID="GenericField2Select" runat="server" /> <asp:RadioButtonList ID="GenericField2Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField2Date" runat="server" /></div>
    <div><asp:Label ID="GenericField3Label" runat="server" /> <asp:TextBox ID="GenericField3FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField3" runat="server" /> <asp:TextBox ID="GenericField3FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField3Password" runat="server" />
      <telerik:RadComboBox ID="GenericField3Select" runat="server" /> <asp:RadioButtonList ID="GenericField3Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField3Date" runat="server" /></div>
    <div><asp:Label ID="GenericField4Label" runat="server" /> <asp:TextBox ID="GenericField4FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField4" runat="server" /> <asp:TextBox ID="GenericField4FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField4Password" runat="server" />
      <telerik:RadComboBox ID="GenericField4Select" runat="server" /> <asp:RadioButtonList ID="GenericField4Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField4Date" runat="server" /></div>
    <div><asp:Label ID="GenericField5Label" runat="server" /> <asp:TextBox ID="GenericField5FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField5" runat="server" /> <asp:TextBox ID="GenericField5FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField5Password" runat="server" />
      <telerik:RadComboBox ID="GenericField5Select" runat="server" /> <asp:RadioButtonList ID="GenericField5Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField5Date" runat="server" /></div>
    <div><asp:Label ID="GenericField6Label" runat="server" /> <asp:TextBox ID="GenericField6FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField6" runat="server" /> <asp:TextBox ID="GenericField6FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField6Password" runat="server" />
      <telerik:RadComboBox ID="GenericField6Select" runat="server" /> <asp:RadioButtonList ID="GenericField6Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField6Date" runat="server" /></div>
    <div><asp:Label ID="GenericField7Label" runat="server" /> <asp:TextBox ID="GenericField7FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField7" runat="server" /> <asp:TextBox ID="GenericField7FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField7Password" runat="server" />
      <telerik:RadComboBox ID="GenericField7Select" runat="server" /> <asp:RadioButtonList ID="GenericField7Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField7Date" runat="server" /></div>
    <div><asp:Label ID="GenericField8Label" runat="server" /> <asp:TextBox ID="GenericField8FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField8" runat="server" /> <asp:TextBox ID="GenericField8FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField8Password" runat="server" />
      <telerik:RadComboBox ID="GenericField8Select" runat="server" /> <asp:RadioButtonList ID="GenericField8Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField8Date" runat="server" /></div>
    <div><asp:Label ID="GenericField9Label" runat="server" /> <asp:TextBox ID="GenericField9FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField9" runat="server" /> <asp:TextBox ID="GenericField9FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField9Password" runat="server" />
      <telerik:RadComboBox ID="GenericField9Select" runat="server" /> <asp:RadioButtonList ID="GenericField9Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField9Date" runat="server" /></div>
    <div><asp:Label ID="GenericField10Label" runat="server" /> <asp:TextBox ID="GenericField10FieldType" runat="server" style="display:none" /> <asp:TextBox ID="GenericField10" runat="server" /> <asp:TextBox ID="GenericField10FreeText" runat="server" TextMode="MultiLine" /> <asp:TextBox ID="GenericField10Password" runat="server" />
      <telerik:RadComboBox ID="GenericField10Select" runat="server" /> <asp:RadioButtonList ID="GenericField10Radio" runat="server" RepeatLayout="Flow" /> <telerik:RadDatePicker ID="GenericField10Date" runat="server" /></div>
    <div><asp:CheckBox ID="RequiresCheckOut" runat="server" Text="RequiresCheckOut" /> <asp:CheckBox ID="ChangeOnCheckin" runat="server" Text="ChangeOnCheckin" /> Check-in <telerik:RadComboBox ID="CheckInHour" runat="server" />:<telerik:RadComboBox ID="CheckInMin" runat="server" /> <asp:CheckBox ID="AllowExport" runat="server" Text="AllowExport" /></div>
    <div><asp:CheckBox ID="UnlockAccountCheckbox" runat="server" Text="UnlockAccountCheckbox" /> <asp:CheckBox ID="ChangePasswordFirstLoginCheckbox" runat="server" Text="ChangePasswordFirstLoginCheckbox" /> <asp:CheckBox ID="DisableAccountCheckbox" runat="server" Text="DisableAccountCheckbox" /> <asp:CheckBox ID="EnableAccountCheckbox" runat="server" Text="EnableAccountCheckbox" /></div>
    <div><asp:CheckBox ID="PasswordResetEnabled" runat="server" Text="PasswordResetEnabled" /> Script <telerik:RadComboBox ID="Scripts" runat="server" /> Privileged Account <telerik:RadComboBox ID="PrivilegedAccounts" runat="server" /> <asp:CheckBox ID="EnablePasswordResetSchedule" runat="server" Text="EnablePasswordResetSchedule" /> <telerik:RadComboBox ID="AG_HourRadComboBox" runat="server" />:<telerik:RadComboBox ID="AG_MinuteRadComboBox" runat="server" /> Add days <asp:TextBox ID="AddDaysToExpiryDate" runat="server" /></div>
    <div><asp:CheckBox ID="HeartbeatEnabled" runat="server" Text="HeartbeatEnabled" /> Validation Script <telerik:RadComboBox ID="ValidationScripts" runat="server" /> <telerik:RadComboBox ID="Val_HourRadComboBox" runat="server" />:<telerik:RadComboBox ID="Val_MinuteRadComboBox" runat="server" /></div>
    <div>Web user field <asp:TextBox ID="WebUser_ID" runat="server" /> Web password field <asp:TextBox ID="WebPassword_ID" runat="server" /></div>
    <div><asp:LinkButton ID="SaveButton" runat="server" OnClick="SaveButton_Click" Text="Save" /></div>
    <asp:RequiredFieldValidator ID="Title_RequiredFieldValidator" runat="server" ControlToValidate="Title_Field" Display="None" ErrorMessage="Title is a required field" />
    <asp:CompareValidator ID="CompareValidator1" runat="server" ControlToValidate="ConfirmPassword" ControlToCompare="Password" Display="None" ErrorMessage="The Password and Confirm Password fields must match." />
    <asp:ValidationSummary ID="ValidationSummary1" runat="server" />
    <div style="display:none">
      <asp:TextBox ID="OriginalPassword" runat="server" /> <asp:TextBox ID="OriginalWebUser_ID" runat="server" /> <asp:TextBox ID="OriginalWebPassword_ID" runat="server" /> <asp:TextBox ID="BadPasswords" runat="server" />
      <asp:CheckBox ID="PG_IncludeAlphaSpecial" runat="server" Text="PG_IncludeAlphaSpecial" /> <asp:CheckBox ID="PG_IncludeWordPhrases" runat="server" Text="PG_IncludeWordPhrases" /> <asp:TextBox ID="MinLength" runat="server" /> <asp:TextBox ID="MaxLength" runat="server" /> <asp:CheckBox ID="LowerCaseChars" runat="server" Text="LowerCaseChars" /> <asp:CheckBox ID="UpperCaseChars" runat="server" Text="UpperCaseChars" /> <asp:CheckBox ID="NumberChars" runat="server" Text="NumberChars" />
      <asp:CheckBox ID="IncludeHigherAlphaRatio" runat="server" Text="IncludeHigherAlphaRatio" /> <asp:CheckBox ID="IncludeAmbiguousChars" runat="server" Text="IncludeAmbiguousChars" /> <asp:CheckBox ID="IncludeSpecialChars" runat="server" Text="IncludeSpecialChars" /> <asp:TextBox ID="SpecialChars" runat="server" /> <asp:CheckBox ID="IncludeBrackets" runat="server" Text="IncludeBrackets" /> <asp:TextBox ID="BracketChars" runat="server" />
      <asp:CheckBox ID="PG_GeneratePattern" runat="server" Text="PG_GeneratePattern" /> <asp:TextBox ID="PG_Pattern" runat="server" /> <asp:TextBox ID="PG_NumberOfWords" runat="server" /> <asp:TextBox ID="PG_MaximumWordLength" runat="server" /> <asp:TextBox ID="PG_PrefixAppendWords" runat="server" /> <asp:TextBox ID="PG_SeparateWordsWith" runat="server" /> <asp:TextBox ID="PG_ExcludeChars" runat="server" />
    </div>
  </form>
</body>
</html>
