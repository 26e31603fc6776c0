<%@ Page Language="VB" AutoEventWireup="false" CodeFile="bulkpermissionspasswords.aspx.vb" Inherits="admin_passwords_bulkpermissionspasswords" ViewStateEncryptionMode="Always" %>
<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">

<style type="text/css">
.loadingImage
{
    float: left;
    padding-top: 5px;
    padding-left: 5px;
}
.style1
    {
        height: 25px;
    }
</style>

<link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
<title></title>
<asp:Literal runat="server" id="litHead" />

<telerik:RadCodeBlock runat="server">
<style type="text/css">
        .rlbTransparent {
            background-image: url('<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>');
            background-repeat: no-repeat;
            background-position: -31px 5px;
        }
</style>
</telerik:RadCodeBlock>

<telerik:RadCodeBlock runat="server" id="RadCodeBlock2">
       <script type="text/javascript">
           //<![CDATA[
           function pageLoad() {
               listBox1 = $find("<%= SearchResultsListBox.ClientID %>");
               listBox2 = $find("<%= ViewPasswordsAccessListBox.ClientID %>");
               listBox3 = $find("<%= ModifyPasswordsAccessListBox.ClientID %>");
               listBox4 = $find("<%= ListAdminAccessListBox.ClientID %>");
           } 
            function showLoadingPanel(selectObj) {
                pageLoad();

                listBox1.get_items().clear();
                listBox2.get_items().clear();
                listBox3.get_items().clear();
                listBox4.get_items().clear();
            }
            function viewSecurityGroupMembership() {
                var groupName = escape(listBox1.get_selectedItem().get_text());
                window.showModelessDialog('view_security_group_members.aspx?group=' + groupName, '', 'dialogHeight:500px; dialogWidth:425px; status:no;');
            }
            function enableViewDetailsButton(selectObj) {
                var viewDetailsButton = $get('ViewDetailsButton');
                if ((selectObj.value == 'Security Group') && ($find('SearchResultsListBox')._items.length > 0))
                    viewDetailsButton.disabled = false;
                else
                    viewDetailsButton.disabled = true;
            }
           //]]>
        </script>
<script type="text/javascript" language="javascript">
    //<![CDATA[
    var listBox1, listBox2, listBox3, listBox4;

    function clientSideValidation() {
        // Ensure that permissions are only being assigned to "Users" at the moment, and not Security Groups (Feature pending)
        if (document.getElementById('SearchForRadioButton_0').checked != true)
        {
            // Show the pop-up description box.
            document.getElementById('descriptionPopup').style.visibility = 'visible';

            // Hide the pop-up description box after 10 seconds.
            window.setTimeout("document.getElementById('descriptionPopup').style.visibility = 'hidden';", 10000);

            // Set the focus back to the Security Groups radio control.
            document.getElementById('SearchForRadioButton_1').focus();
            return false;
        }

        // Ensure that a value greater than 0 is entered if text is entered in the time text boxes
        if ((document.getElementById('SearchForRadioButton_1').checked)) {
            if (document.getElementById('ExpiresRadioButton_1').checked) {
                if (document.getElementById('DateEndPeriodDateInput').value == '') {
                    document.getElementById('ExpiresRadioButton_1').focus();
                    return false;
                }
                if (document.getElementById('TimeEndPeriodDateInput').value == '') {
                    document.getElementById('ExpiresRadioButton_1').focus();
                    return false;
                }
            }
            else if (document.getElementById('ExpiresRadioButton_2').checked) {
                var timeValue = document.getElementById('ExpiresTextBoxDays').value + document.getElementById('ExpiresTextBoxHours').value + document.getElementById('ExpiresTextBoxMinutes').value;

                if (timeValue == 0) {
                    alert('Please enter a value greater than 0');
                    document.getElementById('ExpiresRadioButton_2').focus();
                    return false;
                }
            }
        }

        var listBox1 = $find('SearchResultsListBox');

        if (listBox1.get_items().get_count() == 0) {
             alert('Please either search for an existing user or security group to continue.');
             document.getElementById('SearchTextBox').focus();
               
             return false;
        }

        showLoadingPanel();
        var button = document.getElementById('SaveButton');
        window.setTimeout("button.disabled = true;", 1);
        window.setTimeout("button.disabled = false;", 2000);
    }
function setSelection(rblClientId) {
   var rbl = document.getElementById(rblClientId);             
   rbl.style.display="none";
 }
function setTarget() {

    document.forms('form1').target = '_blank';

}
//]]>
</script>
    </telerik:RadCodeBlock>

</head>
<body>
    <form runat="server" id="form1">
    <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server"></telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" AsyncPostBackTimeout="3600" runat="server">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="SearchResultsListBox">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="AvailablePasswordLists" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="ViewPasswordsAccessListBox" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="ModifyPasswordsAccessListBox" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="ListAdminAccessListBox" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Hidden_ViewPasswordsAccessListBox" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Hidden_ModifyPasswordsAccessListBox" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Hidden_ListAdminAccessListBox" UpdatePanelRenderMode="Inline" />

                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GrantViewButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RevokeViewButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GrantModifyButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RevokeModifyButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="GrantListAdminButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="RevokeListAdminButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="CountdownTimerRadioList">           
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>       

            <telerik:AjaxSetting AjaxControlID="SaveButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>

    </telerik:RadAjaxManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel id="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
<div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-bulk-permissions-16.png" ImageAlign="Baseline" />
		        &nbsp;Grant or Revoke Permissions on Passwords and Folders
		    <br />
		    <p>
		        <img id="invisiblePTO" class="passwordValidityChecker" src="../../images/pass_invis_progbar.gif" alt="" style="width: 0px;" />
            </p>
		    <br />
		    <p></p>

        </div>			

    <!-- Next define a RadTabStrip with Tabs for each row that needs to be displayed -->
		<telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop"
                             SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" Width="978px"
                                         CausesValidation="False">
            <tabs>
                <telerik:RadTab text="Access Permissions"/>
                <telerik:RadTab text="Time Based Access"/>
            </tabs>
		</telerik:RadTabStrip>
		    
		    <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" CssClass="multiPage" Width="976px">

            <!-- Start of AccessPermissionsPage -->
		        <telerik:RadPageView ID="AccessPermissionsPage" runat="server">

	                   <div style="padding: 10px; padding-top: 25px;">
		            <table cellpadding="0" cellspacing="0" style="position: relative;">
                    <tr><td>
                    <telerik:RadCodeBlock runat="server" id="RadCodeBlock1">
                    Search for an appropriate user or security group, and apply the required permissions for passwords in the Password List <strong>'<%=HttpUtility.HtmlEncode(Session("PasswordList"))%>'</strong> (use * to search for all).
                    </telerik:RadCodeBlock>
                    <br /><br />
                    <table cellpadding="0" cellspacing="0">
                     <tr>
                        <td style="width: 75px;" valign="middle">
                        <asp:Label ID="Label9" runat="server"  Text="Search :"></asp:Label>&nbsp;</td>
                        <td><asp:TextBox ID="SearchTextBox" runat="server" Width="218px" MaxLength="50" Text="*" onkeydown="if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }"></asp:TextBox></td>
                        <td>&nbsp;<asp:ImageButton ID="SearchButton" ImageUrl="/images/search.gif" CausesValidation="false" runat="server" OnClientClick="showLoadingPanel(this);" /></td>
                        </tr>
                        <tr>
                        <td style="width: 75px;" valign="middle">Search For :</td>
                        <td>
                            <asp:RadioButtonList ID="SearchForRadioButton" RepeatDirection="Horizontal" runat="server" AutoPostBack="True">
                                <asp:ListItem Selected="True" Value="User">User</asp:ListItem>
                                <asp:ListItem Value="Security Group">Security Group</asp:ListItem>
                            </asp:RadioButtonList> 
                                    <asp:Image ID="VertSpacingImage1" runat="server" ImageUrl="~/images/spacer.gif" ImageAlign="TextTop" Width="0px" Height="16px" /><asp:ImageButton ID="ViewDetailsButton" runat="server" ImageUrl="~/images/grey-view-members-16.png" ImageAlign="TextTop" AlternateText="Click to view membership of the selected Security Group" Width="16px" Height="16px" CausesValidation="false" OnClientClick="viewSecurityGroupMembership();" enabled="False" Style="padding-left: 95px;"/>
                                    <telerik:RadAjaxPanel ID="RadAjaxPanel1" runat="server" Width="200px" Style="padding-top: 3px;" > 
                                         <telerik:RadListBox ID="SearchResultsListBox" runat="server" Height="350px" Width="200px" Skin="Metro" SelectionMode="Single" Sort="Ascending" AutoPostBack="True"></telerik:RadListBox>   
                                    </telerik:RadAjaxPanel> 
                                </td>
                                <td style="width: 200px; vertical-align: top; padding-left: 5px;">
                                   <b>Available Passwords</b>
                                    <telerik:RadAjaxPanel ID="RadAjaxPanel5" runat="server" Width="200px" Style="padding-top: 3px;" > 
                                         <telerik:RadListBox ID="AvailablePasswordLists" runat="server" Height="350px" Width="200px" Skin="Metro" SelectionMode="Multiple" Sort="Ascending"></telerik:RadListBox>   
                                    </telerik:RadAjaxPanel>                 
                                </td>
                                <td>
                                    <telerik:RadButton id="GrantViewButton" runat="server" Width="20" Skin="Metro" Text=">>" Style="margin-bottom: 5px;">
                                    </telerik:RadButton>
                                            <telerik:RadButton id="RevokeViewButton" runat="server" Width="20" Skin="Metro" Text="<<">
                                    </telerik:RadButton>
                                        </td>
                                        <td>&nbsp;</td>
                                        <td style="width: 125px; vertical-align: top;">
                                            <telerik:RadAjaxPanel ID="RadAjaxPanel2" runat="server" Width="200px" > 
                                                <telerik:RadListBox ID="ViewPasswordsAccessListBox" runat="server" Height="95px" Width="200px" Skin="Metro" SelectionMode="Multiple" AutoPostBack="true" Sort="Ascending" CausesValidation="false"></telerik:RadListBox>
                                            </telerik:RadAjaxPanel>
                                            <telerik:RadButton id="GrantModifyButton" runat="server" Width="20" Skin="Metro" Text=">>" Style="margin-bottom: 5px;">
                                    </telerik:RadButton>
                                            <telerik:RadButton id="RevokeModifyButton" runat="server" Width="20" Skin="Metro" Text="<<">
                                    </telerik:RadButton>
                                            </td>
                                        <td>
                                            &nbsp;</td>
                                            <td>
                                            <telerik:RadAjaxPanel ID="RadAjaxPanel3" runat="server" Width="200px" > 
                                                <telerik:RadListBox ID="ModifyPasswordsAccessListBox" runat="server" Height="95px" Width="200px" Skin="Metro" SelectionMode="Multiple" CausesValidation="false"></telerik:RadListBox>
                                            </telerik:RadAjaxPanel>
                                            <telerik:RadButton id="GrantListAdminButton" runat="server" Width="20" Skin="Metro" Text=">>" Enabled="False" Style="margin-bottom: 5px;">
                                    </telerik:RadButton>
                                            <telerik:RadButton id="RevokeListAdminButton" runat="server" Width="20" Skin="Metro" Text="<<" Enabled="False">
                                    </telerik:RadButton>
                                            </td>
                                        <td>
                                            &nbsp;</td>
                                            <td>
                                            <telerik:RadAjaxPanel ID="RadAjaxPanel4" runat="server" Width="200px" > 
                                                <telerik:RadListBox ID="ListAdminAccessListBox" runat="server" Height="95px" Width="200px" Skin="Metro" SelectionMode="Multiple" CausesValidation="false"></telerik:RadListBox>
                                            </telerik:RadAjaxPanel>
                                            <asp:Image ID="Image5" runat="server" ImageUrl="~/images/spacer.gif" ImageAlign="TextTop" Width="0px" Height="16px" /><br />
                                    <asp:TextBox ID="AccessNotes" runat="server" Width="230px" 
                                                Height="348px" MaxLength="8000" 
                                                TextMode="MultiLine" Rows="10"></asp:TextBox>
                                </td>
                            </tr>

                        </table>
                    </td>
                    </tr>
                   </table>
			        </div>  
            </telerik:RadPageView>
		    <!-- End of AccessPermissionsPage -->

            <!-- Start of TimeBasedAccessPage -->
                <telerik:RadPageView ID="TimeBasedAccessPage" runat="server">
		            
                    <div style="padding: 10px; padding-top: 25px;">
                        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock3">
                            <!-- Adding permissions for an individual Password -->
                            To apply time based access to the selected Password, please use the appropriate options below.<br /><br />
		                </telerik:RadCodeBlock>
		                 <fieldset style="width: 620px;">
                            <legend>Access Expires : <asp:Image id="Image1" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can specify time based access for the<br />selected Users, or Security Groups, by chosing <br />on of the options below."/></legend>

                            <table cellpadding="0" cellspacing="0">
                            <tr>
                                <td>
                                    <asp:RadioButtonList ID="TimeBasedRadioList" runat="server" RepeatDirection="Vertical" AutoPostBack="true" CellSpacing="10">
                                        <asp:ListItem  Selected="True" value="Expires_Never">Never</asp:ListItem>
                                        <asp:ListItem value="Expires_In">In:</asp:ListItem>
                                        <asp:ListItem value="Expires_At">At:</asp:ListItem>
                                    </asp:RadioButtonList>
                                    <asp:TextBox ID="TBA_Expires_In_Days" runat="server" Width="20px" MaxLength="50" Text='0' Enabled="false"></asp:TextBox></td>
                                        <td>Hours:</td>
                                        <td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Hours" runat="server" Width="20px" MaxLength="50" Text='0' Enabled="false"></asp:TextBox></td>
                                        <td>Minutes:</td>
                                        <td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Minutes" runat="server"
                                                Width="20px" MaxLength="50" Text='0' Enabled="false"></asp:TextBox></td>
                                    </tr>
                                    </table>
                                   <div style="padding-top: 10px;"></div>
                                    <asp:Label ID="Label8" runat="server"  Text="Date:"></asp:Label>&nbsp;<telerik:RadDatePicker ID="TBA_Expires_At_Date" runat="server" Width="100px" Skin="Metro" Enabled="false" Style="vertical-align: middle;">
        <DateInput ID="DateEndPeriod" runat="server">
        </DateInput>
    </telerik:RadDatePicker>
                                    <asp:Label ID="Label10" runat="server"  Text="Time:" style="margin-left: 10px;"></asp:Label>&nbsp;<telerik:RadTimePicker runat="server" ID="TBA_Expires_At_Time" Width="100px" 
                        Skin="Metro" Enabled="false" Style="vertical-align: middle;">
                        <DateInput runat="server" ID="TimeEndPeriod">
                        </DateInput>
                    </telerik:RadTimePicker>
                                    
                                </td>
                            </tr>
                            </table>
                            <div id="ResetPasswordAccessExpiresDIV" runat="server" style="padding-left: 10px;">
                                 <br />
                                 <asp:CheckBox ID="ResetPasswordAccessExpires" runat="server" Text="Automatically generate new Password when this access expires (uses the Password List's Password       Generator options, and will execute any associated Password Reset Tasks if there are any)"></asp:CheckBox><br /><br />
                            </div>
                        </fieldset>  
                        <br /><br />
                        <fieldset id="OnPasswordChangeFieldSet" runat="server" style="width: 620px; height: 85px;">
                            <legend>Access Expires when Password Changes : <asp:Image id="Image3" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can choose to have the access<br />automatically removed as soon as a <br />user changes the password."/>
                            </legend>
                                <asp:CheckBox ID="TBA_AccessExpiresOnPasswordChange" runat="server" Text="Remove Access on Next Password Change"></asp:CheckBox><br /><br />
                            </div>
                        </fieldset>                          
                        <br /><br />
                        <fieldset id="OneTimeAccessFieldset" runat="server" style="width: 620px;">
                            <legend>One-Time Access : <asp:Image id="Image6" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can choose to allow the user or security group<br />to only access this password once."/>
                            </legend>
                                <asp:CheckBox ID="OneTimeAccess" runat="server" Text="Provide One-Time Access to this Password"></asp:CheckBox><br /><br />
                            </div>
                        </fieldset> 
		            </div>          

		        </telerik:RadPageView>
             <!-- End of TimeBasedAccessPage -->
             </telerik:RadMultiPage>
	        </td>
        </tr>
        <tr><td>
                <table style="width: 980px; margin-top: 3px;">
                   <tr><td><div style="text-align: left"><asp:Label ID="StatusLabel" runat="server" Text="Status: "/></div></td>
                   <td><div style="text-align: right">
                    <asp:LinkButton ID="SaveButton" runat="server" 
                           CssClass="stLink2" onclientclick="return clientSideValidation();">Save</asp:LinkButton>
                    <asp:LinkButton ID="BackButton" runat="server" 
                           CssClass="stLink2" causesvalidation="False">Cancel</asp:LinkButton>
                    </div>
                       </td>
                   </tr>
                </table>
                </td>
        </tr>
</table>
        <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" Width="220px" Height="300px" runat="server">
                 <asp:Image ID="loadingImage1" runat="server" ImageUrl="~/images/loading.gif" CssClass="loadingImage" />
</telerik:RadAjaxLoadingPanel>
        <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel2" Width="220px" Height="300px" runat="server">
                 <asp:Image ID="loadingImage2" runat="server" ImageUrl="~/images/loading.gif" CssClass="loadingImage" />
</telerik:RadAjaxLoadingPanel> 

         <!-- Beginning of Hidden Listboxes -->

         <telerik:RadListBox ID="Hidden_ViewPasswordsAccessListBox" runat="server" Height="95px" Width="220px" Skin="Metro" SelectionMode="Multiple" AutoPostBack="true" Sort="Ascending" CausesValidation="false" Visible="false"></telerik:RadListBox>
         <telerik:RadListBox ID="Hidden_ModifyPasswordsAccessListBox" runat="server" Height="95px" Width="220px" Skin="Metro" SelectionMode="Multiple" CausesValidation="false" Visible="false"></telerik:RadListBox>
         <telerik:RadListBox ID="Hidden_ListAdminAccessListBox" runat="server" Height="95px" Width="220px" Skin="Metro" SelectionMode="Multiple" CausesValidation="false" Visible="false"></telerik:RadListBox>

         <!-- End of Hidden Listboxes -->
       </div>
            </div>
      </telerik:RadAjaxPanel>

     <div id="PopUpMessage" runat="server" class="popupmessage"></div>

    </div>

        <asp:RequiredFieldValidator ID="Validator_TBA_Expires_At_Date" runat="server" ControlToValidate="TBA_Expires_At_Date" Enabled="false" ErrorMessage="Please enter a valid date value for the Date field in the 'Time Based Access' tab"></asp:RequiredFieldValidator>
        <asp:RequiredFieldValidator ID="Validator_TBA_Expires_At_Time" runat="server" ControlToValidate="TBA_Expires_At_Time" Enabled="false" ErrorMessage="Please enter a valid time value for the Time field in the 'Time Based Access' tab"></asp:RequiredFieldValidator>
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Days" runat="server" ControlToValidate="TBA_Expires_In_Days" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for the Days field in the 'Time Based Access' tab"></asp:RegularExpressionValidator>
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Hours" runat="server" ControlToValidate="TBA_Expires_In_Hours" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for the Hours field in the 'Time Based Access' tab"></asp:RegularExpressionValidator>
        <asp:RegularExpressionValidator ID="Validator_TBA_Expires_In_Minutes" runat="server" ControlToValidate="TBA_Expires_In_Minutes" Display="None" ValidationExpression="\b\d+\b" ErrorMessage="Please enter a positive integer value for the Minutes field in the 'Time Based Access' tab"></asp:RegularExpressionValidator>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" ShowMessageBox="True" ShowSummary="False" />
    </form>
</body>
</html>
