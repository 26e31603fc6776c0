<%@ Page Language="VB" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="admin_auditing_default" EnableViewState="true" ValidateRequest="true" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
<title></title>
<asp:Literal ID="litHead" runat="server"></asp:Literal>
<telerik:RadCodeBlock runat="server">
<style type="text/css">
        .button {
            padding: 1px;
            height: 21px;
            max-height: 21px;
            min-height: 21px;
            background-image: url('<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>');
        }
    </style>
</telerik:RadCodeBlock>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">

        <script type="text/javascript">
            Skin = "Metro";
            var onRequestStartDone;
            function onRequestStart(sender, args) {
                if (args.get_eventTarget() == "ExportButton" || args.get_eventTarget() == "ExportAllButton" || args.get_eventTarget() == "ExportKeyButton" || args.get_eventTarget() == "RotateKeysButton") {
                    args.set_enableAjax(false);
                }
            }

            function purgeClicked(sender, args) {
                if (args.get_item().get_text() != "Purge Audit Records...") {
                    <% If Session("PassiveNode") = False Then %>
                    var text = args.get_item().get_text();
                    <% End If %>
                    openRadWindow("/apps/wizards/DataPurgeWizard.aspx", "Audit Data Purge", 430, 260, null, "No");
                } else {
                    args.set_cancelled(true);
                    $("#PurgeAuditing").getKendoComboBox().trigger("close");
                }
            }

            function UpdateAuditActivityList() {
                var comboPasswordList = $find("<% = PasswordListComboBox.ClientID %>");
                var comboActivityType = $find("<%=ActivityTypeComboBox.ClientID%>");

                comboActivityType.trackChanges();
                comboPasswordList.trackChanges();

                var ActivityItems = comboActivityType.get_items();
                var ActivityCount = ActivityItems.get_count();

                if (comboPasswordList.get_text() == "All Password Lists" || comboPasswordList.get_text() == "") {
                    var PlatformItems = $("input[name=Platform]:checked");
                    if (PlatformItems.val() != "All Platforms") {
                        for (i = 0; i < ActivityCount; i++) {
                            var platformSplit = ActivityItems.getItem(i)._attributes._attributes["Platform"].split(",");
                            if (platformSplit.indexOf(PlatformItems.val()) == -1) {
                                ActivityItems.getItem(i).hide();
                            }
                            else {
                                ActivityItems.getItem(i).show();
                            }
                        }
                    } else {
                        for (i = 0; i < ActivityCount; i++) {
                            ActivityItems.getItem(i).show();
                        }
                    }
                }
                else {
                    for (i = 0; i < ActivityCount; i++) {
                        if (ActivityItems.getItem(i)._attributes._attributes["PLActivity"] == 0) {
                            ActivityItems.getItem(i).hide();
                        } else {
                            ActivityItems.getItem(i).show();
                        }
                    }
                }
                comboActivityType.commitChanges();
                comboPasswordList.commitChanges();
            }

            function GridActionsIndexChanging(sender, args) {
                if (args.get_item().get_text() == "Save Grid Layout") {
                    refreshGrid();
                } else if (args.get_item().get_text() == "Purge Audit Records...") {
                    args.set_cancelled(true);
                } else {
                    var grid = $find("RadGrid1");
                    var MasterTable = grid.get_masterTableView();

                    grid.sort('descending');

                    MasterTable.set_pageSize(args.get_item().get_value())

                    refreshGrid();
                }
            }

            function refreshGrid() {
                var grid = $find("RadAjaxManager1");
                grid.ajaxRequest();
            }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
     <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <ClientEvents OnRequestStart="onRequestStart"></ClientEvents>
        <AjaxSettings> 
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>

            <telerik:AjaxSetting AjaxControlID="ExportButton">
                <UpdatedControls>

                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />

                </UpdatedControls>

            </telerik:AjaxSetting>

            <telerik:AjaxSetting AjaxControlID="ExportAllButton">
                <UpdatedControls>

                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />

                </UpdatedControls>

            </telerik:AjaxSetting>

        </AjaxSettings>
    </telerik:RadAjaxManager>

     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-auditing-16.png" ImageAlign="Baseline" />&nbsp;Auditing</div>
    
    <fieldset class="auditing-panel"> 
        <legend>Enter Search Parameters</legend>
    <div>

        <div style="float: left; padding-top: 4px; padding-left: 70px;"><strong>Platform:</strong></div> 
        <asp:RadioButtonList ID="Platform" runat="server" RepeatDirection="Horizontal" AutoPostBack="False" onclick="UpdateAuditActivityList();" style="float: left;">

            <asp:ListItem Value="All Platforms" Selected="true" Text="All"></asp:ListItem>
            <asp:ListItem Value="0" Text="Web"></asp:ListItem>
            <asp:ListItem Value="1" Text="Mobile"></asp:ListItem>
            <asp:ListItem Value="2" Text="API"></asp:ListItem>
            <asp:ListItem Value="3" Text="Windows Service"></asp:ListItem>
            <asp:ListItem Value="4" Text="Browser Extension"></asp:ListItem>

        </asp:RadioButtonList>

        <div style="float: left; padding-top: 4px; padding-left: 70px;"><strong>Instance:</strong></div>
            <asp:RadioButtonList ID="Instance" runat="server" RepeatDirection="Horizontal" AutoPostBack="False" style="float: left;">

            <asp:ListItem Value="0" Selected="true" Text="Both"></asp:ListItem>
            <asp:ListItem Value="1" Text="Primary"></asp:ListItem>
            <asp:ListItem Value="2" Text="High Availability"></asp:ListItem>

        </asp:RadioButtonList>
        <br /><br />
        <table>
        <tr>
            <td valign="top">
                <div style="padding-bottom: 3px;font-weight: bold; width: 90px;">Max Records</div>
                <asp:TextBox ID="MaximumRecords" runat="server" width="75px" MaxLength="50" Text="5000"></asp:TextBox>
            </td>
            <td valign="top">

             <div style="padding-bottom: 3px; font-weight: bold;">Password List</div>
                <telerik:RadComboBox ID="PasswordListComboBox" runat="server" Width="270px" MaxHeight="300" CausesValidation="False" DropDownWidth="593" NoWrap="true" Skin="Metro"
                            Filter="Contains" AllowCustomText="false" MarkFirstMatch="false" EmptyMessage="All Password Lists" OnClientSelectedIndexChanged="UpdateAuditActivityList" AutoPostBack="False" DataTextField="PasswordList" DataValueField="PasswordListID">

                   
                </telerik:RadComboBox>
            </td>
            <td valign="top" style="width: 10px;"></td>
            <td valign="top">

                <div style="padding-bottom: 3px; font-weight: bold;">Activity Type</div>
                <telerik:RadComboBox ID="ActivityTypeComboBox" runat="server" Skin="Metro" Width="250px" DropDownWidth="340" AutoPostBack="false" MaxHeight="300" 
                                CausesValidation="False" EmptyMessage="- Select Activity Type -" Filter="Contains" AllowCustomText="false" MarkFirstMatch="false">
                    <Items>
                        <telerik:RadComboBoxItem Value="All Activities" Text="All Activities" Selected="true" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Access Granted" Text="Access Granted" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Access Removed" Text="Access Removed" Platform="0,3" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Access to Password Approved" Text="Access to Password Approved" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Access to Password Denied" Text="Access to Password Denied" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Access to Password Requested" Text="Access to Password Requested" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Access to Password List Approved" Text="Access to Password List Approved" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Access to Password List Denied " Text="Access to Password List Denied " Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Access to Password List Requested" Text="Access to Password List Requested" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Access Updated" Text="Access Updated" Platform="0,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="All Passwords Exported" Text="All Passwords Exported" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Audit Records Purged" Text="Audit Records Purged" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Discovery Job Added" Text="Discovery Job Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Discovery Job Completed" Text="Discovery Job Completed" Platform="3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Discovery Job Deleted" Text="Discovery Job Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Discovery Job Updated" Text="Discovery Job Updated" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Discovery Job Permissions Added" Text="Discovery Job Permissions Added" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Discovery Job Permissions Removed" Text="Discovery Job Permissions Removed" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Document Deleted" Text="Document Deleted" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Document Updated" Text="Document Updated" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Document Uploaded" Text="Document Uploaded" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Document Viewed" Text="Document Viewed" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Email Sent" Text="Email Sent" Platform="3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Email Template Enabled" Text="Email Template Enabled" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Email Template Disabled" Text="Email Template Disabled" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Email Template Updated" Text="Email Template Updated" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Emergency Access Event" Text="Emergency Access Event" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Encryption Key Rotation" Text="Encryption Key Rotation" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Encryption Keys Exported" Text="Encryption Keys Exported" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Failed API Call" Text="Failed API Call" Platform="2" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Handshake Approval Requested" Text="Handshake Approval Requested" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Host Added" Text="Host Added" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Host Deleted" Text="Host Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Host Updated" Text="Host Updated" Platform="0" PLActivity="0" />
                        
                        <telerik:RadComboBoxItem Value="Login Attempt Failed" Text="Login Attempt Failed" Platform="0,1,4" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Login Attempt Succeeded" Text="Login Attempt Succeeded" Platform="0,1,4" PLActivity="0" />
                        
                        <telerik:RadComboBoxItem Value="Password Added" Text="Password Added" Platform="0,2,4" PLActivity="1" />

                        <telerik:RadComboBoxItem Value="Password Checked In" Text="Password Checked In" Platform="0,3" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Password Checked Out" Text="Password Checked Out" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Password Copied Between Password Lists" Text="Password Copied Between Password Lists" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Password Copied to Clipboard" Text="Password Copied to Clipboard" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Deleted" Text="Password Deleted" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password History Exported" Text="Password History Exported" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password History Retrieved" Text="Password History Retrieved" Platform="2" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password List Added" Text="Password List Added" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password List Authentication" Text="Password List Authentication" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password List Deleted" Text="Password List Deleted" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password List Retrieved" Text="Password List Retrieved" Platform="2" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password List Updated" Text="Password List Updated" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Moved" Text="Password Moved" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Navigation Tree Updated" Text="Password Navigation Tree Updated" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Restored" Text="Password Restored" Platform="0" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Password Retrieved" Text="Password Retrieved" Platform="2,4" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Screen Opened" Text="Password Screen Opened" Platform="0,1" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Reset Added to Queue" Text="Password Reset Added to Queue" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Reset Failed" Text="Password Reset Failed" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Reset Removed from Queue" Text="Password Reset Removed from Queue" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Reset Successful" Text="Password Reset Successful" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Password Reset Script Added" Text="Password Reset Script Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Script Deleted" Text="Password Reset Script Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Script Updated" Text="Password Reset Script Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Script Permissions Added" Text="Password Reset Script Permissions Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Script Permissions Removed" Text="Password Reset Script Permissions Removed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Task Added" Text="Password Reset Task Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Task Deleted" Text="Password Reset Task Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Reset Task Updated" Text="Password Reset Task Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Updated" Text="Password Updated" Platform="0,2,3" PLActivity="1" />
	                    <telerik:RadComboBoxItem Value="Password Validation Failed" Text="Password Validation Failed" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Validation Script Added" Text="Password Validation Script Added" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Password Validation Script Deleted" Text="Password Validation Script Deleted" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Password Validation Script Updated" Text="Password Validation Script Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Validation Script Permissions Removed" Text="Password Validation Script Permissions Removed" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="Password Validation Script Permissions Added" Text="Password Validation Script Permissions Added" Platform="0" PLActivity="0" />				
                        <telerik:RadComboBoxItem Value="Password Validation Successful" Text="Password Validation Successful" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Password Viewed" Text="Password Viewed" Platform="0,1" PLActivity="1" />
                        <telerik:RadComboBoxItem Value="Passwords Exported" Text="Passwords Exported" Platform="0" PLActivity="1" />
						<telerik:RadComboBoxItem Value="Privileged Account Credentials Added" Text="Privileged Account Credentials Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Privileged Account Credentials Deleted" Text="Privileged Account Credentials Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Privileged Account Credentials Permissions Added" Text="Privileged Account Credentials Permissions Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Privileged Account Credentials Permissions Removed" Text="Privileged Account Credentials Permissions Removed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Privileged Account Credentials Updated" Text="Privileged Account Credentials Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Privileged Account Credentials Viewed" Text="Privileged Account Credentials Viewed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Remote Session Connection" Text="Remote Session Connection" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Reporting" Text="Reporting" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Administrator Added" Text="Security Administrator Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Administrator Removed" Text="Security Administrator Removed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Administrator Role Updated" Text="Security Administrator Role Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Group Added" Text="Security Group Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Group Updated" Text="Security Group Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Security Group Deleted" Text="Security Group Deleted" Platform="0,3" PLActivity="0" />
						<telerik:RadComboBoxItem Value="Self Destruct Message Read" Text="Self Destruct Message Read" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Self Destruct Message Sent" Text="Self Destruct Message Sent" Platform="0" PLActivity="0" />	
						<telerik:RadComboBoxItem Value="Template Access Granted" Text="Template Access Granted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Template Access Removed" Text="Template Access Removed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Template Access Updated" Text="Template Access Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Template Added" Text="Template Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Template Deleted" Text="Template Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="Template Updated" Text="Template Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="User Account Added" Text="User Account Added" Platform="0,3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="User Account Added to Security Group" Text="User Account Added to Security Group" Platform="0,3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="User Account Disabled" Text="User Account Disabled" Platform="0,3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="User Account Enabled" Text="User Account Enabled" Platform="0,3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="User Account Updated" Text="User Account Updated" Platform="0" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="User Account Deleted" Text="User Account Deleted" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="User Accounts Exported" Text="User Accounts Exported" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="User Identity Impersonated" Text="User Identity Impersonated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Value="User Removed From Security Group" Text="User Removed From Security Group" Platform="0,3" PLActivity="0" />
	                    <telerik:RadComboBoxItem Value="UserName Copied to Clipboard" Text="UserName Copied to Clipboard" Platform="0" PLActivity="1" />
                       
                    </Items>
                </telerik:RadComboBox>

            </td>
            <td valign="top" style="width: 10px;"></td>
                
            <td valign="middle">
                <div style="padding-bottom: 3px;font-weight: bold;">Begin Date</div>
                <telerik:RadDatePicker ID="BeginDatePicker" runat="server" Width="110px" Skin="Metro">
                    <DateInput ID="BeginDateInput"></DateInput>
                </telerik:RadDatePicker>
            </td>

            <td valign="top" style="width: 10px;"></td>

            <td valign="middle">
                <div style="padding-bottom: 3px; font-weight: bold;">End Date</div>
                <telerik:RadDatePicker ID="EndDatePicker" runat="server" Width="110px" Skin="Metro">
                    <DateInput ID="EndDateInput"></DateInput>
                </telerik:RadDatePicker>
            </td>

            <td valign="top" style="width: 5px;"></td>

            <td>
                <br />
                <asp:LinkButton id="SearchButton" runat="server" CssClass="stLink2">Search</asp:LinkButton>
            </td>
        </tr>
        </table>
        </div>
    </fieldset>

    <br /><br />
    </div>
     <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" AllowSorting="true" ShowStatusBar="true" Skin="Metro" 
            AutoGenerateColumns="false" AllowFilteringByColumn="true" AllowColumnResize="True" PageSize="15" EnableLinqExpressions="false">
            <MasterTableView DataKeyNames="AuditDate" ClientDataKeyNames="AuditDate" PagerStyle-Mode="Advanced">
                <Columns>
                    <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" DataType="System.DateTime" ItemStyle-Width="175px" 
                        HeaderStyle-Width="175px" FilterControlWidth="140px" AutoPostBackOnFilter="true">
                    </telerik:GridDateTimeColumn>

                    <telerik:GridTemplateColumn DataField="Platform" UniqueName="Platform" SortExpression="Platform" HeaderText="Platform" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("Platform").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("UserID").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("FirstName").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("Surname").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="IPAddress" UniqueName="IPAddress" SortExpression="IPAddress" HeaderText="IP Address" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("IPAddress").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="HAInstance" UniqueName="HAInstance" SortExpression="HAInstance" HeaderText="HA Instance" DataType="System.Boolean" 
                        HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="100px" Reorderable="false" AllowFiltering="false">
                        <ItemTemplate><asp:Image ID="HAInstanceImage" runat="server" BorderWidth="0" Style="vertical-align: middle;" ImageUrl='<%# IIf(System.Web.UI.DataBinder.Eval(CType(Container, GridItem).DataItem, "HAInstance").ToString = "True", "/images/yes.png", "~/images/spacer.gif") %>' />
        </ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("Activity").ToString())%></ItemTemplate>

                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="TreePath" UniqueName="TreePath" SortExpression="TreePath" HeaderText="Tree Path" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate><%#System.Web.HttpUtility.HtmlEncode(Eval("TreePath").ToString())%></ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description"  DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate>
            <%#System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())%>
            <asp:LinkButton ID="ViewPasswordButtonFromAuditing" runat="server" CssClass="GridHyperlink" CommandName="ViewPasswordFromAuditing" CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")) %>' Visible='<%# IIf(System.Web.UI.DataBinder.Eval(CType(Container, GridItem).DataItem, "PasswordID").ToString = "", "False", "True") %>'>View Password</asp:LinkButton>
            <span id="LinkSpacer" runat="server" Visible='<%# IIf(System.Web.UI.DataBinder.Eval(CType(Container, GridItem).DataItem, "PasswordID").ToString = "", "False", "True") %>'>&nbsp;|&nbsp;</span>
            <asp:LinkButton ID="ViewHistoryButtonFromAuditing" runat="server" CssClass="GridHyperlink" CommandName="ViewHistoryFromAuditing" CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")) %>' Visible='<%# IIf(System.Web.UI.DataBinder.Eval(CType(Container, GridItem).DataItem, "PasswordID").ToString = "", "False", "True") %>'>View History</asp:LinkButton>
         </ItemTemplate>
                        <ItemStyle />
                    </telerik:GridTemplateColumn>

                </Columns>
            </MasterTableView>
            <GroupingSettings CaseSensitive="false" />
            <ClientSettings AllowColumnsReorder="True" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="True">
                <Selecting AllowRowSelect="False" />
                <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="False" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="False" />
            </ClientSettings>
            <FilterMenu Skin="Metro" EnableTheming="True">
                <CollapseAnimation Type="OutQuint" Duration="200"></CollapseAnimation>
            </FilterMenu>
        </telerik:RadGrid>
    <div style="margin-top: 8px;">
    <asp:LinkButton id="ExportButton" runat="server" CssClass="stLink" CausesValidation="False" ToolTip="Export displayed audit details to a csv file" OnClientClick="return ShowReportLoading();">Export</asp:LinkButton>&nbsp;|&nbsp;
    <div id="PurgeAuditingDiv" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="PurgeAuditing" runat="server" Width="180px"  AutoPostBack="True" OnClientSelectedIndexChanging="purgeClicked" Skin="Metro">
            <Items>
                <telerik:RadComboBoxItem Text="Purge Audit Records..." Font-Italic="true" />
                <telerik:RadComboBoxItem Text="" IsSeparator="true" CssClass="BaseColor" style="height: 10px !important;" />
                <telerik:RadComboBoxItem Text="Purge Records > 3 months" Value="1" />
                <telerik:RadComboBoxItem Text="Purge Records > 6 months" Value="2" />
                <telerik:RadComboBoxItem Text="Purge Records > 1 year" Value="3" />
                <telerik:RadComboBoxItem Text="Purge Records > 2 years" Value="4" />
                <telerik:RadComboBoxItem Text="Purge Records > 3 years" Value="5" />
                <telerik:RadComboBoxItem Text="Purge All Records" Value="0" />
        </Items>
        </telerik:RadComboBox>
    </div>&nbsp;
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Width="160px"  AutoPostBack="True" OnClientSelectedIndexChanging="GridActionsIndexChanging" Skin="Metro">
            <Items>
                <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true" />
                <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-bars-10-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20"  ImageUrl="/images/black-bars-20-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 30 Records" Value="30"  ImageUrl="/images/black-bars-30-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 40 Records" Value="40" ImageUrl="/images/black-bars-40-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 50 Records" Value="50" ImageUrl="/images/black-bars-50-16.png" />
                <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/black-bars-all-16.png" />
                </Items>
        </telerik:RadComboBox>
    </div>
    </div>

    </div>
            </div>
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server" Width="50px" Height="50px" Skin="Metro" EnableSkinTransparency="true" BackgroundTransparency="100"></telerik:RadAjaxLoadingPanel>
    </telerik:RadAjaxPanel>
    </div>

    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
