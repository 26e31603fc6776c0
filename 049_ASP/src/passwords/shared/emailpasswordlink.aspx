<%@ Page Language="VB" AutoEventWireup="false" CodeFile="emailpasswordlink.aspx.vb" Inherits="passwords_shared_emailpasswordlink" ViewStateEncryptionMode="Always" EnableSessionState="True" ValidateRequest="False" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
<script type="text/javascript" src="/App_JScript/clipboard.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server"></asp:Literal>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        <script type="text/javascript">
            
            function checkPageValid() {
                Page_ClientValidate("Val");
            }

            function checkPageIsValid() {
                if (Page_IsValid == false) {
                    return false;
                }

                return true;
            }
        </script>
        
    </telerik:RadCodeBlock>
   
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <div id="outerPageContainer" class="outerPageContainer" style="overflow: auto !important;">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-email-templates-16.png" ImageAlign="Baseline" />
        <table>
            <tr>
                <td>
                    <div style="height: 30px;">
                        <asp:Label ID="Label1" runat="server" Text="Select Email Address" Font-Bold="True"></asp:Label>
                    </div>
                    <telerik:RadComboBox ID="UserCombobox" runat="server" DataSourceID="SqlDataSource1" DataTextField="UserDetails" DataValueField="EmailAddress" EmptyMessage="Search for people..." Height="150px" Width="350px" Filter="Contains" AllowCustomText="True" MarkFirstMatch="False" Skin="Metro">
                    </telerik:RadComboBox>
                                 <asp:SqlDataSource ID="SqlDataSource1" runat="server" ConnectionString='<%$ ConnectionStrings:PasswordstateConnectionString %>' ProviderName="System.Data.SqlClient" SelectCommand="SELECT COALESCE(FirstName, '') + ' ' + COALESCE(Surname, '') + '(' + COALESCE(EmailAddress, '') + ')' AS UserDetails, EmailAddress FROM [UserAccounts] WHERE (EmailAddress <> '') AND (Enabled = 1) ORDER BY FirstName, Surname"></asp:SqlDataSource>
                            </td>
                        </tr>
                        <tr>
                            <td style="height: 25px; width: 160px;"><asp:Label ID="Label3" runat="server" Text="Subject" Font-Bold="True"></asp:Label>
                            </td>
                            <td style="height: 25px;"><asp:TextBox ID="EmailSubject" runat="server" MaxLength="100" Width="345px" Text=""></asp:TextBox>
                            </td>
                        </tr>
                        <tr>
                            <td style="height: 25px; width: 160px;"><asp:Label ID="Label2" runat="server" Text="Permalink" Font-Bold="True"></asp:Label>
                            </td>
                            <td style="height: 25px;"><asp:TextBox ID="Permalink" runat="server" Width="345px" ></asp:TextBox></td>
                                        <td>
                                            <div style="margin-left: 20px;">
								                <div class="multiple" id="d_clip_button" runat="server"></div>
                                            </div>
                                        </td>
                                        </tr>
                                        <tr>
                                        <td valign="top" style="width: 165px; height: 25px; padding-top: 5px;">
                                        </td>
                            <td>
                    <telerik:RadEditor ID="RadEditor1" runat="server" CssFiles="~/App_Themes/EditorContentArea.css" Width="655px" Height="250px" ToolsFile="~/App_Data/RadEditorToolbarBasic.xml" ToolbarMode="Floating" AutoResizeHeight="False" StripFormattingOnPaste="All" NewLineMode="P" Skin="Metro">
                    </telerik:RadEditor>
                </td><td valign="top">&nbsp;</td><td valign="top"></td></tr>
                </table>
                </td>
            </tr>
        </table>
        <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="UserCombobox" ErrorMessage="Email Address is a required field" Display="None" ValidationGroup="Val"></asp:RequiredFieldValidator>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" Height="67px" ShowMessageBox="True" ShowSummary="False"/>
        </div>
            </div>
          
         <div id="popupFooter" class="popupFooter">
            <asp:LinkButton ID="SendEmailButton" runat="server" CssClass="stLink2" Text="Send Email" OnClientClick="checkPageValid();" ValidationGroup="Val"></asp:LinkButton>
            <asp:LinkButton ID="CloseButton" runat="server" CssClass="stLink2" Text="Close" CausesValidation="False" style="margin-right: 32px;"></asp:LinkButton>
        </div> 
        </telerik:RadAjaxPanel>
         <div id="PopUpMessage" class="popupmessage" runat="server"></div>
        </div>
    </form>
</body>
</html>
