<%@ Page Language="VB" AutoEventWireup="false" CodeFile="edittbapassword.aspx.vb" Inherits="passwords_Shared_edittbapassword" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="../../App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
	<title></title>
    <asp:Literal ID="litHead" runat="server"></asp:Literal>
    <telerik:RadCodeBlock runat="server">
    <style>
		.RadGrid_MetroTouch .rgGroupCol, .RadGrid_MetroTouch .rgFilterRow td, .RadGrid_MetroTouch .rgCommandRow td {background-image:url('<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>')}
	</style>
    </telerik:RadCodeBlock>
	<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
		<script type="text/javascript">


		</script>
	</telerik:RadCodeBlock>
</head>
<body>
	<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600">

	</telerik:RadScriptManager>
	<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
		<AjaxSettings>
			<telerik:AjaxSetting AjaxControlID="SaveButton">
				<UpdatedControls>
					<telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
				</UpdatedControls>
			</telerik:AjaxSetting>
		</AjaxSettings>
	</telerik:RadAjaxManager>
	<div id="outerPageContainer" class="outerPageContainer" style="overflow: auto !important;">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer">
     <div id="paddingContainer" class="paddingContainer">
	<div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-view-members-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;Modify Expiry Time</div> 
	<div class="line" style="width: 220px;"></div>  
		<div style="padding: 10px; padding-top: 25px;">
						<telerik:RadCodeBlock ID="RadCodeBlock3" runat="server">
							To modify the time based access, please use the appropriate options below.<br /><br />
						</telerik:RadCodeBlock>
						 <fieldset style="width: 430px;">
							<legend>Access Expires : <asp:Image ID="Image1" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can specify time based access for the<br />selected Users, or Security Groups, by chosing <br />one of the options below." /></legend>

							<table cellpadding="0" cellspacing="0">
							<tr>
								<td>
									<asp:RadioButtonList ID="TimeBasedRadioList" runat="server" RepeatDirection="Vertical" AutoPostBack="True" CellSpacing="10">
										<Items>
											<asp:ListItem Selected="True" Value="Expires_Never">Never</asp:ListItem>
											<asp:ListItem Value="Expires_In">In:</asp:ListItem>
											<asp:ListItem Value="Expires_At">At:</asp:ListItem>
										</Items>
									</asp:RadioButtonList>
								</td>
								<td style="padding-top: 35px;">
									<table cellpadding="0" cellspacing="0">
									<tr>
										<td>Days:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Days" runat="server" Width="20px" Enabled="False" MaxLength="50" Text="0"></asp:TextBox></td>
										<td>Hours:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Hours" runat="server" Width="20px" Enabled="False" MaxLength="50" Text="0"></asp:TextBox></td>
										<td>Minutes:</td>
										<td style="padding-left: 5px; padding-right: 5px;"><asp:TextBox ID="TBA_Expires_In_Minutes" runat="server" Width="20px" Enabled="False" MaxLength="50" Text="0"></asp:TextBox></td>
									</tr>
									</table>
								   <div style="padding-top: 10px;"></div>
									<asp:Label ID="Label8" runat="server" Text="Date:"></asp:Label>&nbsp;<telerik:RadDatePicker ID="TBA_Expires_At_Date" runat="server" Width="100px" Skin="Metro" Style="vertical-align: middle;">
                                          <DateInput ID="DateEndPeriod">
                                                      
                                          </DateInput>
                                        </telerik:RadDatePicker>
									<asp:Label ID="Label10" runat="server" Text="Time:"></asp:Label>&nbsp;<telerik:RadTimePicker ID="TBA_Expires_At_Time" runat="server" Width="100px" Skin="Metro" Style="vertical-align: middle;">
                                          <DateInput ID="TimeEndPeriod">
                                                      
                                          </DateInput>
                                        </telerik:RadTimePicker>
								</td>
							</tr>
							</table>
                             <div id="ResetPasswordAccessExpiresDIV" runat="server" style="padding-left: 10px;">
                                 <br />
                                 <asp:CheckBox ID="ResetPasswordAccessExpires" runat="server" 
                                     Text="Automatically generate new Password when this access expires (uses the Password List's Password Generator options, and will execute any associated Password Reset Tasks if there are any)" /><br /><br />
                            </div>
						</fieldset>  
						 <br />
						<fieldset runat="server" id="OnPasswordChangeFieldSet" style="width: 430px; height: 120px;">
							<legend>Access Expires when Password Changes : <asp:Image ID="Image3" runat="server" ImageUrl="~/images/comment.png" ToolTip="You can choose to have the access<br />automatically removed as soon as a <br />user changes the password." /></legend>
							<div style="padding: 10px">
								If you would like to have the access removed on next Password change, please select this checkbox.
								<br /><br />
								<asp:CheckBox ID="TBA_AccessExpiresOnPasswordChange" runat="server" Text="Remove Access on Next Password Change" /><br /><br />
								<br /><br />
							</div>
						</fieldset>                             
					</div>          
	 </div>
            </div>
     <div id="popupFooter" class="popupFooter">
        <asp:LinkButton ID="SaveButton" runat="server" Text="Save" CssClass="stLink2" OnClientClick="initiateSave();"></asp:LinkButton>	
        <asp:LinkButton ID="CancelButton" runat="server" Text="Cancel" CssClass="stLink2" causesvalidation="false" 
               style="margin-right: 35px;" OnClientClick="Cancel_Clicked();"></asp:LinkButton>
    </div> 

	</telerik:RadAjaxPanel>
	</div>
    <asp:LinkButton ID="SaveChangesButton" runat="server" Text="" style="display: none;"></asp:LinkButton>
	</form>
</body>
</html>
