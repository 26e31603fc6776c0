<%@ Page Language="VB" AutoEventWireup="false" Inherits="upgrades_DefaultHA" CodeFile="DefaultHA.aspx.vb" ViewStateEncryptionMode="Always" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link rel="stylesheet" href="~/App_Themes/stylesheet-7721.css" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title><asp:Literal ID="litHead" runat="server" /></head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" AsyncPostBackTimeout="3600" runat="server" />
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;" runat="server">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" ImageUrl="~/images/black-upgrade-16.png" ImageAlign="Baseline" runat="server" />&nbsp;Passwordstate Upgrade</div> 
                    <div class="line" style="width: 230px;"></div>
                                    
                    <div id="HALatestBuildDiv1FromAdminArea" runat="server">
                        <asp:Image ID="Image7" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" runat="server" />
                        In the event that the application upgrade process from the Administration area fails, you have the option of completing the deployment process manually.  To upgrade Passwordstate manually, simply follow the instructions in the <u>code snippet</u> below:<br /><br />
                        <div class="readonlyPageMsgBox" style="width:100%; padding: 2px 5px 2px 5px;"><pre style="margin: 0px;"></pre></div>
                    </div>
                                    
                    <div id="BeginUpgradeDiv" runat="server">
                        <asp:Image ID="Image1" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" runat="server" />
                        For an upgrade of the High Availability Instance of Passwordstate, there is only one main process for upgrading, which is to download the latest build and extract the files.<br /><br />
                        <asp:Image ID="Image3" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" runat="server" />
                        &nbsp;Once this stage of the upgrade is complete, you will be logged out of Passwordstate, at which time you can simply log back in and the upgrade will be complete.
                        <br /><br />
                        <asp:LinkButton ID="BeginUpgradeButton" CssClass="stLink2" CausesValidation="false" runat="server">Begin Upgrade</asp:LinkButton>
                    </div>
                    
                    <div id="ManualDownloadDiv1" runat="server">
                        <asp:Image ID="Image5" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" runat="server" />
                        In the event that the application upgrade process from the Administration area fails, you have the option of completing the deployment process manually.  To upgrade Passwordstate manually, simply follow the instructions in the <u>code snippet</u> below:<br /><br />
                        <div class="readonlyPageMsgBox" style="width:100%; padding: 2px 5px 2px 5px;"><pre style="margin: 0px;"></pre></div>
                    </div>

                    <div id="ManualDownloadDiv2" runat="server">
                        <asp:Image ID="Image4" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" runat="server" />
                        The manual instructions above assume you have Internet access from your High Availability node to download the Passwordstate files.  If, however, you do not have direct Internet access from this High Availability node of Passwordstate, then you should follow these instructions:<br />
                        <ul style="padding: 10px;">
                            <li style="padding-left: 5px;">Using the same process as above manually upgrade your other High Availability nodes if you have them</li>            
                            <li style="padding-left: 5px;">Ensure the same website URL for all High Availability nodes is accessible from your Primary node</li>
                            <li style="padding-left: 5px;">Once all node's have the same website URL, then simply click the button below to sync all files and all database instances to your other nodes</li>
                        </ul>
                        <asp:LinkButton ID="BeginUpgradeButton2" CssClass="stLink2" CausesValidation="false" runat="server">Begin Upgrade</asp:LinkButton>
                    </div>
                <br /><br /><br />
       </div>
            </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
