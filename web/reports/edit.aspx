<%@ Page Language="VB" AutoEventWireup="false" Inherits="reports_edit" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Scheduled Report</title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
<telerik:RadAjaxPanel ID="MainPanel" runat="server">
<asp:Image ID="Image2" runat="server" />
<div id="PopUpMessage" runat="server"></div>
<telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1" SelectedIndex="0">
    <Tabs>
        <telerik:RadTab Text="Report Settings" />
        <telerik:RadTab Text="Schedule" />
        <telerik:RadTab Text="Expiring Passwords Settings" />
        <telerik:RadTab Text="Auditing Settings" />
    </Tabs>
</telerik:RadTabStrip>
<telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
<telerik:RadPageView ID="ReportSettingsPage" runat="server">
    Report Name <asp:TextBox ID="ReportName" runat="server" />
    <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="ReportName" ErrorMessage="Report Name is a required field." Display="None" />
    Description <asp:TextBox ID="ReportDescription" runat="server" />
    CC Email Addresses <asp:TextBox ID="CCEmailAddresses" runat="server" />
    <asp:RadioButtonList ID="EmailReportAs" runat="server" AutoPostBack="true">
        <asp:ListItem Value="0" Text="Email body" Selected="True" /><asp:ListItem Value="1" Text="Attachment" />
    </asp:RadioButtonList>
    File Name <asp:TextBox ID="FileName" runat="server" />
    <asp:CheckBox ID="AppendDate" runat="server" Text="Append date" />
    <asp:CheckBox ID="DoNotSendEmailNoResults" runat="server" Text="Do not send when there are no results" />
    <div id="WarningDiv" runat="server" visible="false"><asp:Image ID="WarningImage" runat="server" /><asp:Label ID="WarningLabel" runat="server" /></div>
    <asp:RadioButtonList ID="GeneralUsersReports" runat="server" AutoPostBack="true">
        <asp:ListItem Value="0" Text="Expiring Passwords" />
<asp:ListItem Value="1" Text="Custom Auditing Report" />
<asp:ListItem Value="13" />
    </asp:RadioButtonList>
    <asp:RadioButtonList ID="SecurityAdminsReports" runat="server" AutoPostBack="true">
        <asp:ListItem Value="2" Text="Custom Auditing Report" />
<asp:ListItem Value="3" Text="Audit Records - General" />
<asp:ListItem Value="4" Text="Audit Records - Passwords" />
<asp:ListItem Value="5" Text="Password List Permissions" />
<asp:ListItem Value="6" Text="Password Reuse Report" />
<asp:ListItem Value="7" Text="Aged Password Report" />
<asp:ListItem Value="8" Text="Enumerated Password Permissions" />
<asp:ListItem Value="9" Text="Password Strength Compliance Report" />
<asp:ListItem Value="10" Text="Security Group Membership" />
<asp:ListItem Value="11" Text="User Accounts" />
<asp:ListItem Value="12" Text="Security Administrators" />
<asp:ListItem Value="14" Text="Password Last Updated Report" />
    </asp:RadioButtonList>
    <div id="ReportDescriptionHelp" runat="server"></div>
</telerik:RadPageView>
<telerik:RadPageView ID="SchedulePage" runat="server">
    <asp:RadioButtonList ID="Interval" runat="server" AutoPostBack="true">
        <asp:ListItem Value="O" Text="One Time" Selected="True" /><asp:ListItem Value="D" Text="Daily" /><asp:ListItem Value="W" Text="Weekly" /><asp:ListItem Value="M" Text="Monthly" />
    </asp:RadioButtonList>
    <telerik:RadComboBox ID="ReportHour" runat="server"><Items>
<telerik:RadComboBoxItem Value="00" Text="00" />
<telerik:RadComboBoxItem Value="01" Text="01" />
<telerik:RadComboBoxItem Value="02" Text="02" />
<telerik:RadComboBoxItem Value="03" Text="03" />
<telerik:RadComboBoxItem Value="04" Text="04" />
<telerik:RadComboBoxItem Value="05" Text="05" />
<telerik:RadComboBoxItem Value="06" Text="06" />
<telerik:RadComboBoxItem Value="07" Text="07" />
<telerik:RadComboBoxItem Value="08" Text="08" />
<telerik:RadComboBoxItem Value="09" Text="09" />
<telerik:RadComboBoxItem Value="10" Text="10" />
<telerik:RadComboBoxItem Value="11" Text="11" />
<telerik:RadComboBoxItem Value="12" Text="12" />
<telerik:RadComboBoxItem Value="13" Text="13" />
<telerik:RadComboBoxItem Value="14" Text="14" />
<telerik:RadComboBoxItem Value="15" Text="15" />
<telerik:RadComboBoxItem Value="16" Text="16" />
<telerik:RadComboBoxItem Value="17" Text="17" />
<telerik:RadComboBoxItem Value="18" Text="18" />
<telerik:RadComboBoxItem Value="19" Text="19" />
<telerik:RadComboBoxItem Value="20" Text="20" />
<telerik:RadComboBoxItem Value="21" Text="21" />
<telerik:RadComboBoxItem Value="22" Text="22" />
<telerik:RadComboBoxItem Value="23" Text="23" />
</Items></telerik:RadComboBox><telerik:RadComboBox ID="ReportMinute" runat="server"><Items>
<telerik:RadComboBoxItem Value="00" Text="00" />
<telerik:RadComboBoxItem Value="01" Text="01" />
<telerik:RadComboBoxItem Value="02" Text="02" />
<telerik:RadComboBoxItem Value="03" Text="03" />
<telerik:RadComboBoxItem Value="04" Text="04" />
<telerik:RadComboBoxItem Value="05" Text="05" />
<telerik:RadComboBoxItem Value="06" Text="06" />
<telerik:RadComboBoxItem Value="07" Text="07" />
<telerik:RadComboBoxItem Value="08" Text="08" />
<telerik:RadComboBoxItem Value="09" Text="09" />
<telerik:RadComboBoxItem Value="10" Text="10" />
<telerik:RadComboBoxItem Value="11" Text="11" />
<telerik:RadComboBoxItem Value="12" Text="12" />
<telerik:RadComboBoxItem Value="13" Text="13" />
<telerik:RadComboBoxItem Value="14" Text="14" />
<telerik:RadComboBoxItem Value="15" Text="15" />
<telerik:RadComboBoxItem Value="16" Text="16" />
<telerik:RadComboBoxItem Value="17" Text="17" />
<telerik:RadComboBoxItem Value="18" Text="18" />
<telerik:RadComboBoxItem Value="19" Text="19" />
<telerik:RadComboBoxItem Value="20" Text="20" />
<telerik:RadComboBoxItem Value="21" Text="21" />
<telerik:RadComboBoxItem Value="22" Text="22" />
<telerik:RadComboBoxItem Value="23" Text="23" />
<telerik:RadComboBoxItem Value="24" Text="24" />
<telerik:RadComboBoxItem Value="25" Text="25" />
<telerik:RadComboBoxItem Value="26" Text="26" />
<telerik:RadComboBoxItem Value="27" Text="27" />
<telerik:RadComboBoxItem Value="28" Text="28" />
<telerik:RadComboBoxItem Value="29" Text="29" />
<telerik:RadComboBoxItem Value="30" Text="30" />
<telerik:RadComboBoxItem Value="31" Text="31" />
<telerik:RadComboBoxItem Value="32" Text="32" />
<telerik:RadComboBoxItem Value="33" Text="33" />
<telerik:RadComboBoxItem Value="34" Text="34" />
<telerik:RadComboBoxItem Value="35" Text="35" />
<telerik:RadComboBoxItem Value="36" Text="36" />
<telerik:RadComboBoxItem Value="37" Text="37" />
<telerik:RadComboBoxItem Value="38" Text="38" />
<telerik:RadComboBoxItem Value="39" Text="39" />
<telerik:RadComboBoxItem Value="40" Text="40" />
<telerik:RadComboBoxItem Value="41" Text="41" />
<telerik:RadComboBoxItem Value="42" Text="42" />
<telerik:RadComboBoxItem Value="43" Text="43" />
<telerik:RadComboBoxItem Value="44" Text="44" />
<telerik:RadComboBoxItem Value="45" Text="45" />
<telerik:RadComboBoxItem Value="46" Text="46" />
<telerik:RadComboBoxItem Value="47" Text="47" />
<telerik:RadComboBoxItem Value="48" Text="48" />
<telerik:RadComboBoxItem Value="49" Text="49" />
<telerik:RadComboBoxItem Value="50" Text="50" />
<telerik:RadComboBoxItem Value="51" Text="51" />
<telerik:RadComboBoxItem Value="52" Text="52" />
<telerik:RadComboBoxItem Value="53" Text="53" />
<telerik:RadComboBoxItem Value="54" Text="54" />
<telerik:RadComboBoxItem Value="55" Text="55" />
<telerik:RadComboBoxItem Value="56" Text="56" />
<telerik:RadComboBoxItem Value="57" Text="57" />
<telerik:RadComboBoxItem Value="58" Text="58" />
<telerik:RadComboBoxItem Value="59" Text="59" />
</Items></telerik:RadComboBox>
    <asp:CheckBox ID="RepeatReport" runat="server" Text="Repeat" />
    <telerik:RadComboBox ID="RepeatReportHour" runat="server"><Items>
<telerik:RadComboBoxItem Value="00" Text="00" />
<telerik:RadComboBoxItem Value="01" Text="01" />
<telerik:RadComboBoxItem Value="02" Text="02" />
<telerik:RadComboBoxItem Value="03" Text="03" />
<telerik:RadComboBoxItem Value="04" Text="04" />
<telerik:RadComboBoxItem Value="05" Text="05" />
<telerik:RadComboBoxItem Value="06" Text="06" />
<telerik:RadComboBoxItem Value="07" Text="07" />
<telerik:RadComboBoxItem Value="08" Text="08" />
<telerik:RadComboBoxItem Value="09" Text="09" />
<telerik:RadComboBoxItem Value="10" Text="10" />
<telerik:RadComboBoxItem Value="11" Text="11" />
<telerik:RadComboBoxItem Value="12" Text="12" />
<telerik:RadComboBoxItem Value="13" Text="13" />
<telerik:RadComboBoxItem Value="14" Text="14" />
<telerik:RadComboBoxItem Value="15" Text="15" />
<telerik:RadComboBoxItem Value="16" Text="16" />
<telerik:RadComboBoxItem Value="17" Text="17" />
<telerik:RadComboBoxItem Value="18" Text="18" />
<telerik:RadComboBoxItem Value="19" Text="19" />
<telerik:RadComboBoxItem Value="20" Text="20" />
<telerik:RadComboBoxItem Value="21" Text="21" />
<telerik:RadComboBoxItem Value="22" Text="22" />
<telerik:RadComboBoxItem Value="23" Text="23" />
</Items></telerik:RadComboBox><telerik:RadComboBox ID="RepeatReportMinute" runat="server"><Items>
<telerik:RadComboBoxItem Value="00" Text="00" />
<telerik:RadComboBoxItem Value="01" Text="01" />
<telerik:RadComboBoxItem Value="02" Text="02" />
<telerik:RadComboBoxItem Value="03" Text="03" />
<telerik:RadComboBoxItem Value="04" Text="04" />
<telerik:RadComboBoxItem Value="05" Text="05" />
<telerik:RadComboBoxItem Value="06" Text="06" />
<telerik:RadComboBoxItem Value="07" Text="07" />
<telerik:RadComboBoxItem Value="08" Text="08" />
<telerik:RadComboBoxItem Value="09" Text="09" />
<telerik:RadComboBoxItem Value="10" Text="10" />
<telerik:RadComboBoxItem Value="11" Text="11" />
<telerik:RadComboBoxItem Value="12" Text="12" />
<telerik:RadComboBoxItem Value="13" Text="13" />
<telerik:RadComboBoxItem Value="14" Text="14" />
<telerik:RadComboBoxItem Value="15" Text="15" />
<telerik:RadComboBoxItem Value="16" Text="16" />
<telerik:RadComboBoxItem Value="17" Text="17" />
<telerik:RadComboBoxItem Value="18" Text="18" />
<telerik:RadComboBoxItem Value="19" Text="19" />
<telerik:RadComboBoxItem Value="20" Text="20" />
<telerik:RadComboBoxItem Value="21" Text="21" />
<telerik:RadComboBoxItem Value="22" Text="22" />
<telerik:RadComboBoxItem Value="23" Text="23" />
<telerik:RadComboBoxItem Value="24" Text="24" />
<telerik:RadComboBoxItem Value="25" Text="25" />
<telerik:RadComboBoxItem Value="26" Text="26" />
<telerik:RadComboBoxItem Value="27" Text="27" />
<telerik:RadComboBoxItem Value="28" Text="28" />
<telerik:RadComboBoxItem Value="29" Text="29" />
<telerik:RadComboBoxItem Value="30" Text="30" />
<telerik:RadComboBoxItem Value="31" Text="31" />
<telerik:RadComboBoxItem Value="32" Text="32" />
<telerik:RadComboBoxItem Value="33" Text="33" />
<telerik:RadComboBoxItem Value="34" Text="34" />
<telerik:RadComboBoxItem Value="35" Text="35" />
<telerik:RadComboBoxItem Value="36" Text="36" />
<telerik:RadComboBoxItem Value="37" Text="37" />
<telerik:RadComboBoxItem Value="38" Text="38" />
<telerik:RadComboBoxItem Value="39" Text="39" />
<telerik:RadComboBoxItem Value="40" Text="40" />
<telerik:RadComboBoxItem Value="41" Text="41" />
<telerik:RadComboBoxItem Value="42" Text="42" />
<telerik:RadComboBoxItem Value="43" Text="43" />
<telerik:RadComboBoxItem Value="44" Text="44" />
<telerik:RadComboBoxItem Value="45" Text="45" />
<telerik:RadComboBoxItem Value="46" Text="46" />
<telerik:RadComboBoxItem Value="47" Text="47" />
<telerik:RadComboBoxItem Value="48" Text="48" />
<telerik:RadComboBoxItem Value="49" Text="49" />
<telerik:RadComboBoxItem Value="50" Text="50" />
<telerik:RadComboBoxItem Value="51" Text="51" />
<telerik:RadComboBoxItem Value="52" Text="52" />
<telerik:RadComboBoxItem Value="53" Text="53" />
<telerik:RadComboBoxItem Value="54" Text="54" />
<telerik:RadComboBoxItem Value="55" Text="55" />
<telerik:RadComboBoxItem Value="56" Text="56" />
<telerik:RadComboBoxItem Value="57" Text="57" />
<telerik:RadComboBoxItem Value="58" Text="58" />
<telerik:RadComboBoxItem Value="59" Text="59" />
</Items></telerik:RadComboBox>
    <div id="OneTimeDiv" runat="server"></div>
    <div id="DailyDiv" runat="server" visible="false"></div>
    <div id="WeeklyDiv" runat="server" visible="false"><asp:RadioButtonList ID="DayOfWeek" runat="server"><asp:ListItem Value="Monday" /><asp:ListItem Value="Tuesday" /><asp:ListItem Value="Wednesday" /><asp:ListItem Value="Thursday" /><asp:ListItem Value="Friday" /><asp:ListItem Value="Saturday" /><asp:ListItem Value="Sunday" /></asp:RadioButtonList></div>
    <div id="MonthlyDiv" runat="server" visible="false"><asp:RadioButtonList ID="DayOfMonth" runat="server"><asp:ListItem Value="1" /><asp:ListItem Value="2" /><asp:ListItem Value="3" /><asp:ListItem Value="4" /><asp:ListItem Value="5" /><asp:ListItem Value="6" /><asp:ListItem Value="7" /><asp:ListItem Value="8" /><asp:ListItem Value="9" /><asp:ListItem Value="10" /><asp:ListItem Value="11" /><asp:ListItem Value="12" /><asp:ListItem Value="13" /><asp:ListItem Value="14" /><asp:ListItem Value="15" /><asp:ListItem Value="16" /><asp:ListItem Value="17" /><asp:ListItem Value="18" /><asp:ListItem Value="19" /><asp:ListItem Value="20" /><asp:ListItem Value="21" /><asp:ListItem Value="22" /><asp:ListItem Value="23" /><asp:ListItem Value="24" /><asp:ListItem Value="25" /><asp:ListItem Value="26" /><asp:ListItem Value="27" /><asp:ListItem Value="28" /><asp:ListItem Value="29" /><asp:ListItem Value="30" /><asp:ListItem Value="31" /></asp:RadioButtonList></div>
</telerik:RadPageView>
<telerik:RadPageView ID="ExpiringPasswordsPage" runat="server">
    <asp:TextBox ID="ExpiringPasswordsPeriod" runat="server" Text="0" />
    <asp:CheckBox ID="QueryExpiredPasswords" runat="server" Text="Include expired passwords" />
</telerik:RadPageView>
<telerik:RadPageView ID="AuditingPage" runat="server">
    <asp:RadioButtonList ID="Platform" runat="server"><asp:ListItem Value="" Text="All" Selected="True" /><asp:ListItem Value="0" Text="Web" /><asp:ListItem Value="2" Text="API" /><asp:ListItem Value="1" Text="Mobile" /><asp:ListItem Value="4" Text="Browser Extension" /></asp:RadioButtonList>
    <asp:RadioButtonList ID="Instance" runat="server"><asp:ListItem Value="" Text="All" Selected="True" /><asp:ListItem Value="Primary" /><asp:ListItem Value="HA" /></asp:RadioButtonList>
    <telerik:RadComboBox ID="PasswordListComboBox" runat="server" />
    <telerik:RadComboBox ID="ActivityTypeComboBox" runat="server" CheckBoxes="true"><Items>
<telerik:RadComboBoxItem Text="All Passwords Exported" Value="All Passwords Exported" />
<telerik:RadComboBoxItem Text="Audit Records Purged" Value="Audit Records Purged" />
<telerik:RadComboBoxItem Text="Email Sent" Value="Email Sent" />
<telerik:RadComboBoxItem Text="Email Template Enabled" Value="Email Template Enabled" />
<telerik:RadComboBoxItem Text="Email Template Disabled" Value="Email Template Disabled" />
<telerik:RadComboBoxItem Text="Email Template Updated" Value="Email Template Updated" />
<telerik:RadComboBoxItem Text="Emergency Access Event" Value="Emergency Access Event" />
<telerik:RadComboBoxItem Text="Encryption Key Rotation" Value="Encryption Key Rotation" />
<telerik:RadComboBoxItem Text="Encryption Keys Exported" Value="Encryption Keys Exported" />
<telerik:RadComboBoxItem Text="Failed API Call" Value="Failed API Call" />
<telerik:RadComboBoxItem Text="Login Attempt Failed" Value="Login Attempt Failed" />
<telerik:RadComboBoxItem Text="Login Attempt Succeeded" Value="Login Attempt Succeeded" />
<telerik:RadComboBoxItem Text="Password Reset Script Added" Value="Password Reset Script Added" />
<telerik:RadComboBoxItem Text="Password Reset Script Deleted" Value="Password Reset Script Deleted" />
<telerik:RadComboBoxItem Text="Password Reset Script Updated" Value="Password Reset Script Updated" />
<telerik:RadComboBoxItem Text="Password Reset Script Permissions Added" Value="Password Reset Script Permissions Added" />
<telerik:RadComboBoxItem Text="Password Reset Script Permissions Removed" Value="Password Reset Script Permissions Removed" />
<telerik:RadComboBoxItem Text="Password Validation Script Added" Value="Password Validation Script Added" />
<telerik:RadComboBoxItem Text="Password Validation Script Deleted" Value="Password Validation Script Deleted" />
<telerik:RadComboBoxItem Text="Password Validation Script Updated" Value="Password Validation Script Updated" />
<telerik:RadComboBoxItem Text="Password Validation Script Permissions Removed" Value="Password Validation Script Permissions Removed" />
<telerik:RadComboBoxItem Text="Password Validation Script Permissions Added" Value="Password Validation Script Permissions Added" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Added" Value="Privileged Account Credentials Added" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Deleted" Value="Privileged Account Credentials Deleted" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Updated" Value="Privileged Account Credentials Updated" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Viewed" Value="Privileged Account Credentials Viewed" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Permissions Added" Value="Privileged Account Credentials Permissions Added" />
<telerik:RadComboBoxItem Text="Privileged Account Credentials Permissions Removed" Value="Privileged Account Credentials Permissions Removed" />
<telerik:RadComboBoxItem Text="Remote Session Connection" Value="Remote Session Connection" />
<telerik:RadComboBoxItem Text="Reporting" Value="Reporting" />
<telerik:RadComboBoxItem Text="Security Administrator Added" Value="Security Administrator Added" />
<telerik:RadComboBoxItem Text="Security Administrator Removed" Value="Security Administrator Removed" />
<telerik:RadComboBoxItem Text="Security Administrator Role Updated" Value="Security Administrator Role Updated" />
<telerik:RadComboBoxItem Text="Security Group Added" Value="Security Group Added" />
<telerik:RadComboBoxItem Text="Security Group Updated" Value="Security Group Updated" />
<telerik:RadComboBoxItem Text="Security Group Deleted" Value="Security Group Deleted" />
<telerik:RadComboBoxItem Text="Self Destruct Message Read" Value="Self Destruct Message Read" />
<telerik:RadComboBoxItem Text="Self Destruct Message Sent" Value="Self Destruct Message Sent" />
<telerik:RadComboBoxItem Text="Template Access Granted" Value="Template Access Granted" />
<telerik:RadComboBoxItem Text="Template Access Removed" Value="Template Access Removed" />
<telerik:RadComboBoxItem Text="Template Access Updated" Value="Template Access Updated" />
<telerik:RadComboBoxItem Text="Template Added" Value="Template Added" />
<telerik:RadComboBoxItem Text="Template Deleted" Value="Template Deleted" />
<telerik:RadComboBoxItem Text="Template Updated" Value="Template Updated" />
<telerik:RadComboBoxItem Text="User Account Added" Value="User Account Added" />
<telerik:RadComboBoxItem Text="User Account Added to Security Group" Value="User Account Added to Security Group" />
<telerik:RadComboBoxItem Text="User Account Disabled" Value="User Account Disabled" />
<telerik:RadComboBoxItem Text="User Account Enabled" Value="User Account Enabled" />
<telerik:RadComboBoxItem Text="User Account Updated" Value="User Account Updated" />
<telerik:RadComboBoxItem Text="User Account Deleted" Value="User Account Deleted" />
<telerik:RadComboBoxItem Text="User Accounts Exported" Value="User Accounts Exported" />
<telerik:RadComboBoxItem Text="User Removed From Security Group" Value="User Removed From Security Group" />
</Items></telerik:RadComboBox>
    <asp:TextBox ID="AuditingQueryLastDays" runat="server" Text="0" />
    <asp:TextBox ID="AuditingQueryLastHours" runat="server" Text="0" />
    <asp:TextBox ID="AuditingQueryLastMins" runat="server" Text="0" />
</telerik:RadPageView>
</telerik:RadMultiPage>
<asp:LinkButton ID="SaveButton" runat="server" Text="Save" />
<asp:LinkButton ID="CancelButton" runat="server" Text="Cancel" CausesValidation="false" />
<asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="ExpiringPasswordsPeriod" ValidationExpression="\d*" Display="None" ErrorMessage="Expiring period must be a number." />
<asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="AuditingQueryLastDays" ValidationExpression="\d*" Display="None" ErrorMessage="Days must be a number." />
<asp:RegularExpressionValidator ID="RegularExpressionValidator3" runat="server" ControlToValidate="AuditingQueryLastHours" ValidationExpression="\d*" Display="None" ErrorMessage="Hours must be a number." />
<asp:RegularExpressionValidator ID="RegularExpressionValidator4" runat="server" ControlToValidate="AuditingQueryLastMins" ValidationExpression="\d*" Display="None" ErrorMessage="Minutes must be a number." />
<asp:ValidationSummary ID="ValidationSummary1" runat="server" />
</telerik:RadAjaxPanel>
</form>
</body>
</html>
