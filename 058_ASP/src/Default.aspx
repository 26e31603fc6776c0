<%@ Page Language="VB" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="passwords_auditing_default" ValidateRequest="true" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet-7721.css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/ralvetor-7623.min.js"></script>
<title></title>
    <asp:Literal runat="server" ID="litHead"></asp:Literal>
    <telerik:RadCodeBlock runat="server">
        <link href="<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>" rel="preload" as="image" />
    </telerik:RadCodeBlock>
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">

        <script type="text/javascript" language="javascript">

            function clientInsert(sender) {
                return !sender.get_insertMode();
            };

            function clientEdit(sender) {
                return sender.get_insertMode();
            };

            function DataBindEditing(control, e) {
                // DataBindEditing(control, '<%= PasswordListComboBox.ClientID %>', e.get_dataItem().PasswordListID, e.get_dataItem().PasswordList);
                var combobox = control.findControl(arguments[1]);
                var item = new Telerik.Web.UI.RadComboBoxItem();
                combobox.set_text(arguments[3]);
                item.set_value(arguments[2]);
                combobox.get_items().add(item);
                item.select();
            }

            function onRequestStart(sender, args) {
                var eventTarget = args.get_eventTarget();
                if (eventTarget == '<%= ActivityTypeComboBox.ClientID %>' || eventTarget == 'SearchButton' || eventTarget == 'ExportButton' || eventTarget == 'PasswordListComboBox') {
                    args.set_enableAjax(false);
                }
            }

        </script>
        <script id="grid-actions" type="text/javascript">
            function GridActionsIndexChanging(sender) {
                var masterTable = $find("RadGrid1").get_masterTableView();

                var action = sender.get_value();
                var scrollTop = jQuery(".ms-trv-viewport")[0].scrollTop;

                switch (action) {
                    case "10":
                        masterTable.set_pageSize(10);
                        break;
                    case "20":
                        masterTable.set_pageSize(20);
                        break;
                    case "30":
                        masterTable.set_pageSize(30);
                        break;
                    case "40":
                        masterTable.set_pageSize(40);
                        break;
                    case "50":
                        masterTable.set_pageSize(50);
                        break;
                    case "0":
                        masterTable.set_pageSize(0);
                        break;
                    case "Save":

                        // need a little delay here for the combobox to return to its original state
                        setTimeout(function () { SaveGridLayout(scrollTop); }, 250);
                        return;
                }

                sender.clearSelection();
            }
        </script>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <ClientEvents OnRequestStart="onRequestStart" />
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
            <telerik:AjaxSetting AjaxControlID="SearchButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="SearchButton" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" LoadingPanelID="RadAjaxLoadingPanel1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>

     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image runat="server" id="Image2" ImageUrl="~/images/black-auditing-16.png" ImageAlign="Baseline" /> Audit History<div id="platformText"></div>
              <asp:RadioButtonList runat="server" ID="Platform" RepeatDirection="Horizontal" AutoPostBack="false" onclick="UpdateAuditActivityList();" style="float: left;">
                <asp:ListItem Value="All Platforms" Selected="True" Text="All"></asp:ListItem>
                <asp:ListItem Value="0" Text="Web"></asp:ListItem>
                <asp:ListItem Value="1" Text="Mobile"></asp:ListItem>
                <asp:ListItem Value="2" Text="API"></asp:ListItem>
                <asp:ListItem Value="3" Text="Windows Service"></asp:ListItem>
                <asp:ListItem Value="4" Text="Browser Extension"></asp:ListItem>
            </asp:RadioButtonList>
          <div style="float: left; padding-top: 4px; padding-left: 70px;"><strong>Instance:</strong></div>
            <asp:RadioButtonList runat="server" ID="Instance" RepeatDirection="Horizontal" AutoPostBack="false" style="float: left;">
                <asp:ListItem Value="0" Selected="True" Text="Both"></asp:ListItem>
                <asp:ListItem Value="1" Text="Primary"></asp:ListItem>
                <asp:ListItem Value="2" Text="High Availability"></asp:ListItem>
            </asp:RadioButtonList>
        <br /><br />
        <table>
        <tr>
            <td valign="top">
                <div style="padding-bottom: 3px;font-weight: bold; width: 90px;">Max Records</div>
                <asp:TextBox runat="server" ID="MaximumRecords" Width="75" MaxLength="50" Text="5000"></asp:TextBox>
            </td>
            <td valign="top">

             <div style="padding-bottom: 3px; font-weight: bold;">Password List</div>
                <telerik:RadComboBox ID="PasswordListComboBox" runat="server" Skin="Metro" Width="300px" AutoPostBack="false" MaxHeight="300px" DropDownWidth="593" NoWrap="true" CausesValidation="false" EmptyMessage="All Password Lists" OnClientSelectedIndexChanged="UpdateAuditActivityList" Filter="Contains" AllowCustomText="false" MarkFirstMatch="false" DataTextField="PasswordList" DataValueField="PasswordListID"></telerik:RadComboBox>
            </td>
            <td valign="top" style="width: 10px;"></td>
            <td valign="top">

                <div style="padding-bottom: 3px; font-weight: bold;">Activity Type</div>
                <telerik:RadComboBox ID="ActivityTypeComboBox" runat="server" Skin="Metro" Width="280px" DropDownWidth="320px" AutoPostBack="false" MaxHeight="300px" CausesValidation="false" EmptyMessage="- Select Activity Type -" AllowCustomText="false" MarkFirstMatch="True">
                    <Items>
                        <telerik:RadComboBoxItem Text="All Activities" Value="All Activities" Selected="True" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Access Granted" Value="Access Granted" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access Removed" Value="Access Removed" Platform="0,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password Approved" Value="Access to Password Approved" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password Denied" Value="Access to Password Denied" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password Requested" Value="Access to Password Requested" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password List Approved" Value="Access to Password List Approved" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password List Denied " Value="Access to Password List Denied " Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access to Password List Requested" Value="Access to Password List Requested" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Access Updated" Value="Access Updated" Platform="0,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Discovery Job Added" Value="Discovery Job Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Discovery Job Completed" Value="Discovery Job Completed" Platform="3" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Discovery Job Deleted" Value="Discovery Job Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Discovery Job Updated" Value="Discovery Job Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Discovery Job Permissions Added" Value="Discovery Job Permissions Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Discovery Job Permissions Removed" Value="Discovery Job Permissions Removed" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Document Deleted" Value="Document Deleted" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Document Updated" Value="Document Updated" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Document Uploaded" Value="Document Uploaded" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Document Viewed" Value="Document Viewed" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Handshake Approval Requested" Value="Handshake Approval Requested" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Host Added" Value="Host Added" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Host Deleted" Value="Host Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Host Updated" Value="Host Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Added" Value="Password Added" Platform="0,2,4" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Checked In" Value="Password Checked In" Platform="0,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Checked Out" Value="Password Checked Out" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Copied Between Password Lists" Value="Password Copied Between Password Lists" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Copied to Clipboard" Value="Password Copied to Clipboard" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Deleted" Value="Password Deleted" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password History Exported" Value="Password History Exported" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password History Retrieved" Value="Password History Retrieved" Platform="2" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password List Added" Value="Password List Added" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password List Authentication" Value="Password List Authentication" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password List Deleted" Value="Password List Deleted" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password List Retrieved" Value="Password List Retrieved" Platform="2" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password List Updated" Value="Password List Updated" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Moved" Value="Password Moved" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Navigation Tree Updated" Value="Password Navigation Tree Updated" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Restored" Value="Password Restored" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Retrieved" Value="Password Retrieved" Platform="2,4" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Screen Opened" Value="Password Screen Opened" Platform="0,1" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Reset Added to Queue" Value="Password Reset Added to Queue" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Reset Failed" Value="Password Reset Failed" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Reset Removed from Queue" Value="Password Reset Removed from Queue" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Reset Successful" Value="Password Reset Successful" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Reset Task Added" Value="Password Reset Task Added" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Reset Task Deleted" Value="Password Reset Task Deleted" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Reset Task Updated" Value="Password Reset Task Updated" Platform="0" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Updated" Value="Password Updated" Platform="0,2,3" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Password Validation Failed" Value="Password Validation Failed" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Validation Successful" Value="Password Validation Successful" Platform="0,3" PLActivity="0" />
                        <telerik:RadComboBoxItem Text="Password Viewed" Value="Password Viewed" Platform="0,1" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="Passwords Exported" Value="Passwords Exported" Platform="0" PLActivity="1" />
                        <telerik:RadComboBoxItem Text="UserName Copied to Clipboard" Value="UserName Copied to Clipboard" Platform="0" PLActivity="1" />
                    </Items>
                </telerik:RadComboBox>

            </td>
            <td valign="top" style="width: 10px;"></td>
                
            <td valign="middle">
                <div style="padding-bottom: 3px;font-weight: bold;">Begin Date</div>
                <telerik:RadDatePicker runat="server" id="BeginDatePicker" Width="110px" Skin="Metro">
                    <DateInput ID="BeginDateInput">
                    </DateInput>
                </telerik:RadDatePicker>
            </td>

            <td valign="top" style="width: 10px;"></td>

            <td valign="middle">
                <div style="padding-bottom: 3px; font-weight: bold;">End Date</div>
                <telerik:RadDatePicker runat="server" id="EndDatePicker" Width="110px" Skin="Metro">
                    <DateInput ID="EndDateInput">
                    </DateInput>
                </telerik:RadDatePicker>
            </td>

            <td valign="top" style="width: 5px;"></td>

            <td>
                <br />
                <asp:LinkButton runat="server" ID="SearchButton" CssClass="stLink2">Search</asp:LinkButton>
            </td>
        </tr>
        </table>

        </div>
    </fieldset>

    <br /><br />
    </div>
     <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="False" AllowColumnResize="True" PageSize="15" ShowStatusBar="True" EnableLinqExpressions="false" AllowFilteringByColumn="True">
        <MasterTableView DataKeyNames="AuditDate" ClientDataKeyNames="AuditDate" PagerStyle-Mode="Advanced">
            <Columns>
                <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" DataType="System.DateTime" ItemStyle-Width="175" HeaderStyle-Width="175" FilterControlWidth="140" AutoPostbackOnFilter="true"></telerik:GridDateTimeColumn>
                <telerik:GridTemplateColumn DataField="Platform" UniqueName="Platform" SortExpression="Platform" HeaderText="Platform" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("Platform").ToString()%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("UserID").ToString()%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("FirstName").ToString()%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("Surname").ToString()%></ItemTemplate></telerik:GridTemplateColumn>
                 <telerik:GridTemplateColumn DataField="IPAddress" UniqueName="IPAddress" SortExpression="IPAddress" HeaderText="IP Address" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("IPAddress")%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="HAInstance" UniqueName="HAInstance" SortExpression="HAInstance" HeaderText="HA Instance" DataType="System.Boolean" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="100" Reorderable="false" AllowFiltering="false">
                    <ItemTemplate><asp:Image runat="server" ID="HAInstanceImage" BorderWidth="0" ImageUrl='<%#IIf(DataBinder.Eval(Container.DataItem, "HAInstance").ToString() = "True", "/images/yes.png", "~/images/spacer.gif")%>' Style="vertical-align: middle;" />
        </ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("Activity")%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="TreePath" UniqueName="TreePath" SortExpression="TreePath" HeaderText="Tree Path" datatype="System.String" AutoPostBackOnFilter="true"><ItemTemplate><%#: Eval("TreePath").ToString()%></ItemTemplate></telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" datatype="System.String" AutoPostBackOnFilter="true">
                    <ItemTemplate>
            <%#: Eval("Description")%>
            <asp:LinkButton runat="server" ID="ViewPasswordButtonFromAuditing" CssClass="GridHyperlink" CommandName="ViewPasswordFromAuditing"
                CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID"))%>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True")%>'>View Password</asp:LinkButton>
            <span id="LinkSpacer" runat="server" visible='<%# IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True")%>'>&nbsp;|&nbsp;</span>
            <asp:LinkButton runat="server" ID="ViewHistoryButtonFromAuditing" CssClass="GridHyperlink" CommandName="ViewHistoryFromAuditing"
                CommandArgument='<%# String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID"))%>' Visible='<%# IIf(DataBinder.Eval(Container.DataItem, "PasswordID").ToString() = "", "False", "True")%>'>View History</asp:LinkButton>
        </ItemTemplate>
                </telerik:GridTemplateColumn>
            </Columns>
        </MasterTableView>
        <GroupingSettings CaseSensitive="false" />
        <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="false" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
            <Selecting AllowRowSelect="False" />
            <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="False" EnableRealTimeResize="False"></Resizing>
        </ClientSettings>
        <FilterMenu EnableTheming="True" Skin="Metro">
            <CollapseAnimation Duration="200" Type="OutQuint" />
        </FilterMenu>
     </telerik:RadGrid>
    <div style="margin-top: 8px;">
    <asp:LinkButton runat="server" ID="ExportButton" CssClass="stLink" CausesValidation="false" ToolTip="Export all audit details to a csv file" OnClientClick="return ShowReportLoading();">Export</asp:LinkButton>&nbsp;|&nbsp;
    <div runat="server" id="GridActions" style="display:inline;">
        <telerik:RadComboBox runat="server" ID="GridActionsComboBox" Skin="Metro" Width="160px" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsIndexChanging">
            <Items>
                <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true" />
                <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-bars-10-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/black-bars-20-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 30 Records" Value="30" ImageUrl="/images/black-bars-30-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 40 Records" Value="40" ImageUrl="/images/black-bars-40-16.png" />
                <telerik:RadComboBoxItem Text="Reset to 50 Records" Value="50" ImageUrl="/images/black-bars-50-16.png" />
                <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/black-bars-all-16.png" />
            </Items>
        </telerik:RadComboBox>
    </div>
    </div>

    </div>
            </div>
    <telerik:RadAjaxLoadingPanel ID="RadAjaxLoadingPanel1" runat="server" Width="50px" Height="50px" Skin="Metro" EnableSkinTransparency="True" BackgroundTransparency="100"></telerik:RadAjaxLoadingPanel>
    </telerik:RadAjaxPanel>
    </div>

    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
