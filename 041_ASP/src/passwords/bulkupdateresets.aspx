<%@ Page Language="VB" MasterPageFile="~/skins/melralio/melralio.master" AutoEventWireup="true" ValidateRequest="false" Inherits="passwords_shared_bulkupdateresets" CodeFile="~/passwords/bulkupdateresets.aspx.vb" %>

<asp:Content ID="Content1" ContentPlaceHolderID="MainContent" runat="Server">

                <telerik:RadPageView ID="PasswordResetOptionsTab" runat="server">

                                <h3>Password Reset Options</h3>
                                <div class="container">
                                    <asp:CheckBox ID="ChangeCheckBox1" runat="server" AutoPostBack="true" />&nbsp;<b>Privileged
                                        Account Credentials</b><br />
                                    <br />
                                    In order to allow reset password change tasks to run against devices it will be
                                    necessary to provide a credential capable of connecting to and running the relevant
                                    password change script. This setup information is configured within the device
                                    objects of the passwords tab allowing Group Managed Systems to run under different
                                    credentials with the same device object.<br />
                                    <br />
                                    Updates to privileged accounts will also update any other Group Managed Systems
                                    tied to an account, so if the same account details need to be updated across the
                                    condition, there is no need to select them all one by one.<br />
                                    <table style="width: 100%;">
                                        <tr>
                                            <td class="auto-style1">
                                                <asp:Label ID="Label4" runat="server" Text="Validation Scripts" Font-Bold="True"></asp:Label>
                                                    </td>
                                                    <td style="height: 25px;">
                                                        <telerik:RadComboBox ID="Scripts" runat="server">
                                                        </telerik:RadComboBox>
                                            </td>
                                        </tr>
                                        <tr>
                                            <td class="auto-style1">
                                                <asp:Label ID="Label15" runat="server" Text="Preferred Accounts" Font-Bold="True"></asp:Label>
                                                    </td>
                                                    <td style="height: 25px;">
                                                        <telerik:RadComboBox ID="PrivilegedAccounts" runat="server">
                                                        </telerik:RadComboBox>
                                            </td>
                                        </tr>
                                    </table>
                                    <br />
                                    Independent Password Reset Scheduling, select this option if you want the Group
                                    to follow the same password reset schedule as the Condition or a unique password
                                    reset schedule.<br />
                                    <br />
                                    <fieldset>
                                        <legend>
                                        <asp:CheckBox ID="ChangeCheckBox2" runat="server" AutoPostBack="true" /> <span style="color: red;">Change Password Reset Schedule</span></legend>
                                        <div style="padding: 5px;">
                                            <div id="Div1" runat="server" style="padding-top: 5px;">
                                                <asp:CheckBox ID="EnablePasswordResetSchedule" runat="server" Enabled="false" />
                                                <div>
                                                    <div style="padding-top: 5px;">
                                                    Reset passwords every&nbsp;
                                                    <telerik:RadComboBox ID="AG_HourRadComboBox" runat="server" Skin="Metro" Width="45px"
                                                        DropDownWidth="280px" DropDownCssClass="multipleRowsColumns">
                                                    </telerik:RadComboBox>
                                                    &nbsp;Hour&nbsp;
                                                            <telerik:RadComboBox ID="AG_MinuteRadComboBox" runat="server" Skin="Metro" Width="45px"
                                                        DropDownWidth="280px" DropDownCssClass="multipleRowsColumns">
                                                        <Items>
                                                            <telerik:RadComboBoxItem runat="server" Text="00" Value="00"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="01" Value="01"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="02" Value="02"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="03" Value="03"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="04" Value="04"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="05" Value="05"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="06" Value="06"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="07" Value="07"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="08" Value="08"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="09" Value="09"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="10" Value="10"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="11" Value="11"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="12" Value="12"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="13" Value="13"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="14" Value="14"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="15" Value="15"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="16" Value="16"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="17" Value="17"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="18" Value="18"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="19" Value="19"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="20" Value="20"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="21" Value="21"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="22" Value="22"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="23" Value="23"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="24" Value="24"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="25" Value="25"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="26" Value="26"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="27" Value="27"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="28" Value="28"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="29" Value="29"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="30" Value="30"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="31" Value="31"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="32" Value="32"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="33" Value="33"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="34" Value="34"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="35" Value="35"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="36" Value="36"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="37" Value="37"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="38" Value="38"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="39" Value="39"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="40" Value="40"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="41" Value="41"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="42" Value="42"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="43" Value="43"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="44" Value="44"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="45" Value="45"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="46" Value="46"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="47" Value="47"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="48" Value="48"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="49" Value="49"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="50" Value="50"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="51" Value="51"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="52" Value="52"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="53" Value="53"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="54" Value="54"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="55" Value="55"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="56" Value="56"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="57" Value="57"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="58" Value="58"></telerik:RadComboBoxItem>
                                                            <telerik:RadComboBoxItem runat="server" Text="59" Value="59"></telerik:RadComboBoxItem>
                                                        </Items>
                                                    </telerik:RadComboBox>
                                                    &nbsp;Minute, and add
                                                    <asp:TextBox ID="AddDaysToExpiryDate" runat="server" Width="30px" MaxLength="255"
                                                        Text="90"></asp:TextBox>
                                                    Days to the Expiry Date
                                                </div>
                                            </div>
                                            </div>
                                        </div>
                                    </fieldset>
                                    <br />                         
                                </div>
                            </telerik:RadPageView>

                                    <table style="width: 100%;">
                                        <tr>
                                            <td style="height: 25px;">
                                                <telerik:RadComboBox ID="ValidationScripts" runat="server" Enabled="false" Skin="Metro" Width="414px"
                                                    AutoPostBack="True" MaxHeight="220px" NoWrap="True" CausesValidation="False" EmptyMessage="- Select Validation Script -" Filter="Contains" AllowCustomText="false"
                                                    MarkFirstMatch="false">
                                                <Items>
                                                    <telerik:RadComboBoxItem runat="server" Font-Italic="True" Text="- Select Validation Script -" Value="0" />
                                                </Items>
                                                </telerik:RadComboBox>
                                            </td>
                                        </tr>
                                    </table>
                                    <br />
                                    <b>Privileged Accounts</b><br />
                                    <br />
                                    Assign privileged change accounts to the selected group managed devices.<br />
                                    <div style="clear: both; height: 8px;">
                                        &nbsp;</div>
                                    <asp:RadioButton ID="PreferPrimaryAccount" runat="server" AutoPostBack="True" GroupName="System" Text="Prefer Primary Account when possible" />
                                    <br />
                                    <asp:RadioButton ID="PreferSecondaryAccount" runat="server" AutoPostBack="True" GroupName="System" Text="Prefer Secondary Account when possible" />
                                    <br />
                                    <br />
                                    <div style="clear: both; height: 8px;">
                                    &nbsp;</div>
                                    <asp:Label ID="Label16" runat="server" Text="Account Routing" Font-Bold="True"></asp:Label><br />
                                    <br />
                                    <asp:Label ID="SystemOneLabel" runat="server" Text="Dual Account Option" Font-Bold="True"></asp:Label><br />
                                    <br />
                                    <asp:Label ID="AccountGroupLabel" runat="server" Text="Account Groups" Font-Bold="True"></asp:Label><br />
                                    <br />
                                    <div style="clear: both; height: 8px;">
                                    &nbsp;</div>
                                    <asp:CheckBox ID="ChangeCheckBox4" runat="server" AutoPostBack="true" />
                                    <b>Password Reset Options</b><br />
                                    <br />
                                    <asp:CheckBox ID="ChangeCheckBox3" runat="server" AutoPostBack="true" />
                                    <div style="padding: 5px;">
                                        <table>
                                            <tr>
                                                <td>
                                                    &nbsp;</td>
                                                <td>
                                                    <asp:RadioButton ID="Val_DailyRadioButton" runat="server" Checked="True" GroupName="PasswordReset"
                                                        Text="Daily" Enabled="False" /><br />
                                                    <asp:RadioButton ID="Val_WeeklyRadioButton" runat="server" GroupName="PasswordReset"
                                                        Text="Weekly" Enabled="False" 
                                                        ToolTip="Select the permitted days of week, recurring week day, and times." />
                                                    <br />
                                                    <asp:RadioButton ID="Val_MonthlyRadioButton" runat="server" GroupName="PasswordReset"
                                                        Text="Monthly" Enabled="False" 
                                                        ToolTip="Select the permitted days or months, days of month and recurring month day of the month and times." />
                                                    <br />
                                                    <asp:RadioButton ID="Val_IntervalRadioButton" runat="server" GroupName="PasswordReset" Text="Interval" Enabled="False" ToolTip="Select the hours and minutes between password reset." />
                                                    <br />
                                                </td>
                                            </tr>
                                        </table>
                                        <br />
                                        <div id="Div2" runat="server" style="padding-top: 5px;">
                                            <table>
                                                <tr>
                                                    <td>
                                                        &nbsp;</td>
                                                    <td>
                                                        Reset passwords every&nbsp;
                                                        <telerik:RadComboBox ID="Val_HourRadComboBox" runat="server" Skin="Metro"
                                                            Width="45px" DropDownWidth="280px" DropDownCssClass="multipleRowsColumns">
                                                            <Items>
                                                                <telerik:RadComboBoxItem runat="server" Text="00" Value="00"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="01" Value="01"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="02" Value="02"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="03" Value="03"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="04" Value="04"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="05" Value="05"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="06" Value="06"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="07" Value="07"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="08" Value="08"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="09" Value="09"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="10" Value="10"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="11" Value="11"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="12" Value="12"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="13" Value="13"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="14" Value="14"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="15" Value="15"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="16" Value="16"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="17" Value="17"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="18" Value="18"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="19" Value="19"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="20" Value="20"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="21" Value="21"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="22" Value="22"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="23" Value="23"></telerik:RadComboBoxItem>
                                                            </Items>
                                                        </telerik:RadComboBox>&nbsp;Hour&nbsp;
                                                        <telerik:RadComboBox ID="Val_MinuteRadComboBox" runat="server" Skin="Metro" Width="45px"
                                                            DropDownWidth="280px" DropDownCssClass="multipleRowsColumns">
                                                            <Items>
                                                                <telerik:RadComboBoxItem runat="server" Text="00" Value="00"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="01" Value="01"></telerik:RadComboBoxItem>
                                                                <telerik:RadComboBoxItem runat="server" Text="02" Value="02"></telerik:RadComboBoxItem>
                                                            </Items>
                                                        </telerik:RadComboBox>&nbsp;Minutes.
                                                    </td>
                                                </tr>
                                            </table>
                                        </div>
                                        <table>
                                            <tr>
                                                <td>
                                                    &nbsp;</td>
                                                <td>
                                                    <asp:RadioButton ID="AG_DailyRadioButton" runat="server" GroupName="PasswordReset"
                                                        Text="Daily" Enabled="False" /><br />
                                                    <asp:RadioButton ID="AG_WeeklyRadioButton" runat="server" GroupName="PasswordReset"
                                                        Text="Weekly" Enabled="False" 
                                                        ToolTip="Select the permitted days of week, recurring week day, and times." />
                                                    <br />
                                                    <asp:RadioButton ID="AG_MonthlyRadioButton" runat="server" GroupName="PasswordReset"
                                                        Text="Monthly" Enabled="False" 
                                                        ToolTip="Select the permitted days or months, days of month and recurring month day of the month and times." />
                                                    <br />
                                                    <asp:RadioButton ID="AG_IntervalRadioButton" runat="server" Checked="True" GroupName="PasswordReset" Text="Interval" Enabled="False" ToolTip="Select the hours and minutes between password reset." />
                                                    <br />
                                                    <asp:Label runat="server" Text="Reset passwords every" ID="lblPasswordReset" AssociatedControlID="Val_HourRadComboBox"></asp:Label>
                                                </td>
                                            </tr>
                                        </table>
                                    </div>
                                    <br />
                                    <p>
                                        <asp:CheckBox ID="ChangeCheckBox5" runat="server" AutoPostBack="true" />
                                        <b>Module Specific Options</b><br />
                                        <br />
                                        Incorporates the following functionality into your group:<br />
                                        <div style="padding: 3px 5px;">
                                            <ul>
                                                <%= RenderReportOptions() %>
                                            </ul>
                                        </div>
                                        Enable Password Reports?
                                        <asp:CheckBox ID="EnablePasswordReports" runat="server" Text="Yes" Enabled="False" /></p>

</asp:Content>
