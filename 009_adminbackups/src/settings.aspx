<%@ Page Language="VB" AutoEventWireup="false" CodeFile="settings.aspx.vb" Inherits="admin_backups_settings" ValidateRequest="false" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server" />

    <%=Resources._SharedStrings.Admin_Status_BackupSettingsTab%>
</head>
<body>
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server" />
     <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script type="text/javascript">
            
        function TestBackupPathPreCheck() {
            
            <%If Session("PassiveNode") = False Then%>
            <%=Resources._SharedStrings.Admin_Status_CheckingPermissionsOnBackupPath%>
            <%End If%>
        }

        //We need to ensure the user does not use a literal path here, instead uses a UNC path
        function ValidateSettings() {

            if ($('#<%= PerformBackupBeforeUpgrade.ClientID %>').is(':checked') || $('#<%= EnableSchedule.ClientID %>').is(':checked')) {
                //We should just check whether the backupfilepath is a literal path
                if ($('#<%= BackupFilePath.ClientID %>').val().substring(1, 2) != "\\") {
                    alert("<%=Resources._SharedStrings.Admin_Status_InvalidBackupPath%>");
                    return false;
                }
            }
        }

    </script>
    </telerik:RadCodeBlock>
     <telerik:RadAjaxManager ID="RadAjaxManager1" AsyncPostBackTimeout="3600" runat="server">
    <AjaxSettings>
        <telerik:AjaxSetting AjaxControlID="TestPermissionsButton">
            <UpdatedControls>
                <telerik:AjaxUpdatedControl ControlID="TestPermissionsButton" UpdatePanelRenderMode="Inline" />
            </UpdatedControls>
        </telerik:AjaxSetting>
    </AjaxSettings>
    <ClientEvents></ClientEvents>
    </telerik:RadAjaxManager>
    <table cellpadding="0" cellspacing="0" border="0" style="position: absolute;">
    <tr>
        <td valign="top">

          <div id="outerPageContainer" class="outerPageContainer">
          <telerik:RadAjaxPanel Width="100%" Height="100%" CssClass="mainPanel" ID="MainPanel" runat="server" style="overflow: hidden;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                <div id="paddingContainer" class="paddingContainer">
             <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-backups-16.png" ImageAlign="Baseline" /><%=Resources._SharedStrings.Admin_Status_BackupSettingsTitle%></div>
            <telerik:RadTabStrip Width="932px" ID="RadTabStrip1" runat="server" CausesValidation="false" Orientation="HorizontalTop" SelectedIndex="1" MultiPageID="RadMultiPage1" Skin="Metro">
                <Tabs>
                <telerik:RadTab Text="Backup settings" />
                </Tabs>
            </telerik:RadTabStrip>
             <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
            <telerik:RadMultiPage Width="930px" Height="755px" ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage">
               
                <!-- Beginning of Backup Settings Tab -->
                <telerik:RadPageView ID="PolicySettings" runat="server" Selected="True" BackColor="White" style="position: absolute; z-index: 100;">
                    <%=Resources._SharedStrings.Admin_Status_BackupMachineAccountDetails%><br />

                    <asp:Image ID="Image1" runat="server" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsMiddle" /> <%=Resources._SharedStrings.Admin_Status_BackupWillRunAsService%>
                    <br /><br />
                <table border="0" cellspacing="0" cellpadding="2" style="width:75%;">
                    <tr><td style="width:200px;"><%=Resources._SharedStrings.Admin_Status_BackupUserName%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupUserName');">?</a></td><td>
                        <asp:TextBox Width="360px" ID="BackupUserName" runat="server" MaxLength="100" />
                        </td>
                        </tr>
                    <tr><td><%=Resources._SharedStrings.Admin_Status_BackupPassword%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupPassword');">?</a></td><td>
                        <asp:TextBox MaxLength="100" Width="360px" ID="BackupPassword" runat="server" TextMode="Password" />
                                        <asp:ImageButton ID="VisibilityButton" TabIndex="101" CausesValidation="false" runat="server" ToolTip="Click to toggle password visibility" ImageUrl="~/images/zoomin.png" ImageAlign="AbsMiddle" />&nbsp;
                                        <asp:ImageButton ID="CheckPasswordButton" TabIndex="101" CausesValidation="false" ToolTip="Check the password matches" OnClientClick="ShowADCheckImage();" runat="server" ImageUrl="~/images/checkpassword.png" ImageAlign="AbsMiddle" />
                        </td>
                        </tr>
                       <tr>
                        <td><%=Resources._SharedStrings.Admin_Status_BackupAutomatedSchedule%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupAutomatedSchedule');">?</a></td><td><asp:CheckBox AutoPostBack="true" ID="EnableSchedule" runat="server" /></td></tr>
                        <tr><td><%=Resources._SharedStrings.Admin_Status_BackupHowManyToKeep%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupHowManyToKeep');">?</a></td><td>
                            
                           <telerik:RadComboBox Width="50px" MaxHeight="300px" Skin="Metro" ID="BackupsToKeep" runat="server">
                                <Items>
                                    <telerik:RadComboBoxItem Text="1" Value="1" />
                                    <telerik:RadComboBoxItem Text="2" Value="2" />
                                    <telerik:RadComboBoxItem Text="3" Value="3" />
                                    <telerik:RadComboBoxItem Text="4" Value="4" />
                                    <telerik:RadComboBoxItem Text="5" Value="5" />
                                    <telerik:RadComboBoxItem Text="6" Value="6" />
                                    <telerik:RadComboBoxItem Text="7" Value="7" />
                                    <telerik:RadComboBoxItem Text="8" Value="8" />
                                    <telerik:RadComboBoxItem Text="9" Value="9" />
                                    <telerik:RadComboBoxItem Text="10" Value="10" />
                                    <telerik:RadComboBoxItem Text="11" Value="11" />
                                    <telerik:RadComboBoxItem Text="12" Value="12" />
                                    <telerik:RadComboBoxItem Text="13" Value="13" />
                                    <telerik:RadComboBoxItem Text="14" Value="14" />
                                    <telerik:RadComboBoxItem Text="15" Value="15" />
                                    <telerik:RadComboBoxItem Text="16" Value="16" />
                                    <telerik:RadComboBoxItem Text="17" Value="17" />
                                    <telerik:RadComboBoxItem Text="18" Value="18" />
                                    <telerik:RadComboBoxItem Text="19" Value="19" />
                                    <telerik:RadComboBoxItem Text="20" Value="20" />
                                    <telerik:RadComboBoxItem Text="21" Value="21" />
                                    <telerik:RadComboBoxItem Text="22" Value="22" />
                                    <telerik:RadComboBoxItem Text="23" Value="23" />
                                    <telerik:RadComboBoxItem Text="24" Value="24" />
                                    <telerik:RadComboBoxItem Text="25" Value="25" />
                                    <telerik:RadComboBoxItem Text="26" Value="26" />
                                    <telerik:RadComboBoxItem Text="27" Value="27" />
                                    <telerik:RadComboBoxItem Text="28" Value="28" />
                                    <telerik:RadComboBoxItem Text="29" Value="29" />
                                    <telerik:RadComboBoxItem Text="30" Value="30" />
                                    <telerik:RadComboBoxItem Text="31" Value="31" />
                                    <telerik:RadComboBoxItem Text="32" Value="32" />
                                    <telerik:RadComboBoxItem Text="33" Value="33" />
                                    <telerik:RadComboBoxItem Text="34" Value="34" />
                                    <telerik:RadComboBoxItem Text="35" Value="35" />
                                    <telerik:RadComboBoxItem Text="36" Value="36" />
                                    <telerik:RadComboBoxItem Text="37" Value="37" />
                                    <telerik:RadComboBoxItem Text="38" Value="38" />
                                    <telerik:RadComboBoxItem Text="39" Value="39" />
                                    <telerik:RadComboBoxItem Text="40" Value="40" />
                                    <telerik:RadComboBoxItem Text="41" Value="41" />
                                    <telerik:RadComboBoxItem Text="42" Value="42" />
                                    <telerik:RadComboBoxItem Text="43" Value="43" />
                                    <telerik:RadComboBoxItem Text="44" Value="44" />
                                    <telerik:RadComboBoxItem Text="45" Value="45" />
                                    <telerik:RadComboBoxItem Text="46" Value="46" />
                                    <telerik:RadComboBoxItem Text="47" Value="47" />
                                    <telerik:RadComboBoxItem Text="48" Value="48" />
                                    <telerik:RadComboBoxItem Text="49" Value="49" />
                                    <telerik:RadComboBoxItem Text="50" Value="50" />
                                </Items>
                            </telerik:RadComboBox>

                            </td>
                            </tr>
                        <tr><td><%=Resources._SharedStrings.Admin_Status_BackupStartTime%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupStartTime');">?</a></td><td>
                            <telerik:RadComboBox Width="45px" Skin="Metro" ID="StartTimeHour" runat="server">
                                        <Items>
                                    <telerik:RadComboBoxItem Text="00" Value="00" />
                                    <telerik:RadComboBoxItem Text="01" Value="01" />
                                    <telerik:RadComboBoxItem Text="02" Value="02" />
                                    <telerik:RadComboBoxItem Text="03" Value="03" />
                                    <telerik:RadComboBoxItem Text="04" Value="04" />
                                    <telerik:RadComboBoxItem Text="05" Value="05" />
                                    <telerik:RadComboBoxItem Text="06" Value="06" />
                                    <telerik:RadComboBoxItem Text="07" Value="07" />
                                    <telerik:RadComboBoxItem Text="08" Value="08" />
                                    <telerik:RadComboBoxItem Text="09" Value="09" />
                                    <telerik:RadComboBoxItem Text="10" Value="10" />
                                    <telerik:RadComboBoxItem Text="11" Value="11" />
                                    <telerik:RadComboBoxItem Text="12" Value="12" />
                                    <telerik:RadComboBoxItem Text="13" Value="13" />
                                    <telerik:RadComboBoxItem Text="14" Value="14" />
                                    <telerik:RadComboBoxItem Text="15" Value="15" />
                                    <telerik:RadComboBoxItem Text="16" Value="16" />
                                    <telerik:RadComboBoxItem Text="17" Value="17" />
                                    <telerik:RadComboBoxItem Text="18" Value="18" />
                                    <telerik:RadComboBoxItem Text="19" Value="19" />
                                    <telerik:RadComboBoxItem Text="20" Value="20" />
                                    <telerik:RadComboBoxItem Text="21" Value="21" />
                                    <telerik:RadComboBoxItem Text="22" Value="22" />
                                    <telerik:RadComboBoxItem Text="23" Value="23" />
                                        </Items>
                                    </telerik:RadComboBox>
                                            &nbsp;Hour
                                            <telerik:RadComboBox Width="45px" Skin="Metro" ID="StartTimeMinute" runat="server">
                                        <Items>
                                    <telerik:RadComboBoxItem Text="00" Value="00" />
                                    <telerik:RadComboBoxItem Text="05" Value="05" />
                                    <telerik:RadComboBoxItem Text="10" Value="10" />
                                    <telerik:RadComboBoxItem Text="15" Value="15" />
                                    <telerik:RadComboBoxItem Text="20" Value="20" />
                                    <telerik:RadComboBoxItem Text="25" Value="25" />
                                    <telerik:RadComboBoxItem Text="30" Value="30" />
                                    <telerik:RadComboBoxItem Text="35" Value="35" />
                                    <telerik:RadComboBoxItem Text="40" Value="40" />
                                    <telerik:RadComboBoxItem Text="45" Value="45" />
                                    <telerik:RadComboBoxItem Text="50" Value="50" />
                                    <telerik:RadComboBoxItem Text="55" Value="55" />
                                        </Items>
                                    </telerik:RadComboBox>
                            </td>
                            </tr>
                        <tr><td><%=Resources._SharedStrings.Admin_Status_BackupInterval%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupHowManyToKeep');">?</a></td><td>
                            <telerik:RadComboBox Width="131px" Skin="Metro" ID="BackupInterval" runat="server">
                                 <Items>
                                        <telerik:RadComboBoxItem Text="Hour" Value="1" />
                                        <telerik:RadComboBoxItem Text="2 Hours" Value="2" />
                                        <telerik:RadComboBoxItem Text="3 Hours" Value="3" />
                                        <telerik:RadComboBoxItem Text="4 Hours" Value="4" />
                                        <telerik:RadComboBoxItem Text="5 Hours" Value="5" />
                                        <telerik:RadComboBoxItem Text="6 Hours" Value="6" />
                                        <telerik:RadComboBoxItem Text="7 Hours" Value="7" />
                                        <telerik:RadComboBoxItem Text="8 Hours" Value="8" />
                                        <telerik:RadComboBoxItem Text="9 Hours" Value="9" />
                                        <telerik:RadComboBoxItem Text="10 Hours" Value="10" />
                                        <telerik:RadComboBoxItem Text="11 Hours" Value="11" />
                                        <telerik:RadComboBoxItem Text="12 Hours" Value="12" />
                                        <telerik:RadComboBoxItem Text="13 Hours" Value="13" />
                                        <telerik:RadComboBoxItem Text="14 Hours" Value="14" />
                                        <telerik:RadComboBoxItem Text="15 Hours" Value="15" />
                                        <telerik:RadComboBoxItem Text="16 Hours" Value="16" />
                                        <telerik:RadComboBoxItem Text="17 Hours" Value="17" />
                                        <telerik:RadComboBoxItem Text="18 Hours" Value="18" />
                                        <telerik:RadComboBoxItem Text="19 Hours" Value="19" />
                                        <telerik:RadComboBoxItem Text="20 Hours" Value="20" />
                                        <telerik:RadComboBoxItem Text="21 Hours" Value="21" />
                                        <telerik:RadComboBoxItem Text="22 Hours" Value="22" />
                                        <telerik:RadComboBoxItem Text="23 Hours" Value="23" />
                                        <telerik:RadComboBoxItem Text="24 Hours" Value="24" />
                                        </Items>
                                </telerik:RadComboBox>
                            </td>
                            </tr>

                        <tr><td><%=Resources._SharedStrings.Admin_Status_BackupFilePath%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupFilePath');">?</a></td><td>
                            
                            <asp:TextBox Width="360px" MaxLength="500" ID="BackupFilePath" runat="server" />

                            </td>
                            </tr>

                    <tr><td><%=Resources._SharedStrings.Admin_Status_BackupExcludeDB%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupExcludeDB');">?</a><br /></td><td>
                            
                            <asp:CheckBox ID="ExcludeDBBackup" runat="server" /><br />
                            </td>
                            </tr>
                            <tr><td><%=Resources._SharedStrings.Admin_Status_BackupBeforeUpgrade%> <a class="help-icon" href="javascript://" onclick="popHelp('start', 'Admin_Status_BackupBeforeUpgrade');">?</a><br /><i></i></td><td>
                            
                            <asp:CheckBox AutoPostBack="true" ID="PerformBackupBeforeUpgrade" runat="server" /><br />
                            </td>
                            </tr>
                           
                    </table>
                         </telerik:RadPageView>
                <!-- End of Backup Settings Tab -->

            </telerik:RadMultiPage>
                      
        
            <table cellpadding="0" cellspacing="0" border="0" style="width: 933px; padding-top: 5px;">
                <tr><td align="right">
                    <asp:LinkButton CssClass="stLink2" ID="TestPermissionsButton" CausesValidation="false" OnClientClick="return TestBackupPathPreCheck()" runat="server">Test Permissions</asp:LinkButton>
                    <asp:LinkButton ID="SaveButton" CssClass="stLink2" OnClientClick="return ValidateSettings()" runat="server">Save</asp:LinkButton>
                    <asp:LinkButton ID="CancelButton" CssClass="stLink2" runat="server" CausesValidation="false">Cancel</asp:LinkButton>
                    </td>
                </tr>
            </table>
            </div>
                </div>
            </telerik:RadAjaxPanel>

            </div>
        </td>
    </tr>
    </table>
    <asp:TextBox ID="PermissionsStatus" style="display: none;" runat="server" />
    <div id="PopUpMessage" class="popupmessage" runat="server" />
    </form>
</body>
</html>
