<%@ Page Language="C#" AutoEventWireup="false" Inherits="passwords_hosts_default" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Hosts</title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"><asp:Literal ID="litHead" runat="server" /></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="PopUpMessage" runat="server"></div>
    <telerik:RadAjaxPanel ID="MainPanel" runat="server">
        <asp:Image ID="Image2" runat="server" ImageUrl="/images/icons/hosts.png" /> Hosts
        <div>
            Host Name <asp:TextBox ID="HostName" runat="server" />
            Host Type <telerik:RadComboBox ID="HostTypes" runat="server" AutoPostBack="true" />
            Operating Systems <telerik:RadComboBox ID="OperatingSystems" runat="server" CheckBoxes="true" />
            <asp:CheckBoxList ID="AdditionalFilters" runat="server" RepeatLayout="Flow" RepeatDirection="Horizontal">
                <asp:ListItem Text="SQL Server" Value="SQLServer" />
                <asp:ListItem Text="MySQL" Value="MySQLServer" />
                <asp:ListItem Text="Oracle" Value="OracleServer" />
            </asp:CheckBoxList>
            <asp:RadioButtonList ID="ShowAllHosts" runat="server" RepeatLayout="Flow" RepeatDirection="Horizontal">
                <asp:ListItem Text="Managed Hosts" Value="False" Selected="True" />
                <asp:ListItem Text="All Hosts" Value="True" />
            </asp:RadioButtonList>
            <asp:LinkButton ID="SearchButton" runat="server" Text="Search" />
        </div>
        <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false" AllowPaging="true" PageSize="25" AllowMultiRowSelection="true">
            <ClientSettings><Selecting AllowRowSelect="true" /></ClientSettings>
            <MasterTableView DataKeyNames="HostID,HostName,Unmanaged,RemoteConnectionPortNumber">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="Actions">
                        <ItemTemplate>
                            <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick"><Items><telerik:RadMenuItem Text="Send Heartbeat Request for Host" /><telerik:RadMenuItem Text="Toggle Managed Status" /><telerik:RadMenuItem Text="Delete" /></Items></telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridTemplateColumn UniqueName="HostName" HeaderText="Host Name">
                        <ItemTemplate><asp:LinkButton ID="EditLink" runat="server" CommandName="EditHost" CommandArgument='<%# Eval("HostID") %>' Text='<%# Eval("HostName") %>' /></ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn DataField="HostType" HeaderText="Host Type" UniqueName="HostType" />
                    <telerik:GridBoundColumn DataField="OperatingSystem" HeaderText="Operating System" UniqueName="OperatingSystem" />
                    <telerik:GridBoundColumn DataField="RemoteConnectionType" HeaderText="Connection Type" UniqueName="RemoteConnectionType" />
                    <telerik:GridBoundColumn DataField="RemoteConnectionPortNumber" HeaderText="Port" UniqueName="RemoteConnectionPortNumber" />
                    <telerik:GridBoundColumn DataField="Unmanaged" HeaderText="Unmanaged" UniqueName="Unmanaged" />
                    <telerik:GridBoundColumn DataField="LastOnline" HeaderText="Last Online" UniqueName="LastOnline" />
                </Columns>
            </MasterTableView>
        </telerik:RadGrid>
        <div id="GridActions" runat="server">
            <telerik:RadComboBox ID="GridActionsComboBox" runat="server" AutoPostBack="true">
                <Items>
                    <telerik:RadComboBoxItem Text="Grid Layout Actions..." Value="Grid Layout Actions..." />
                    <telerik:RadComboBoxItem Text="Show 10 rows per page" Value="10" />
                    <telerik:RadComboBoxItem Text="Show 25 rows per page" Value="25" />
                    <telerik:RadComboBoxItem Text="Show 50 rows per page" Value="50" />
                    <telerik:RadComboBoxItem Text="Show all rows" Value="0" />
                    <telerik:RadComboBoxItem Text="Save grid layout" Value="Save" />
                </Items>
            </telerik:RadComboBox>
            <telerik:RadComboBox ID="BulkActionsCombobox" runat="server" AutoPostBack="true">
                <Items>
                    <telerik:RadComboBoxItem Text="Bulk Actions..." Value="" />
                    <telerik:RadComboBoxItem Text="Toggle Managed Status" Value="Toggle Managed Status" />
                    <telerik:RadComboBoxItem Text="Delete" Value="Delete" />
                </Items>
            </telerik:RadComboBox>
        </div>
        <asp:LinkButton ID="AddButton" runat="server" Text="Add" />
        <asp:LinkButton ID="ImportButton" runat="server" Text="Import" />
        <asp:LinkButton ID="ExportButton" runat="server" Text="Export" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
