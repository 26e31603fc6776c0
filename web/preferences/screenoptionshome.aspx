<%@ Page Language="VB" AutoEventWireup="false" Inherits="preferences_screenoptionshome" %>
<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Screen Options</title>
    <asp:Literal ID="litHead" runat="server" />
</head>
<body>
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"></telerik:RadCodeBlock>
<telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
<telerik:RadAjaxPanel ID="MainPanel" runat="server">
    <asp:Image ID="Image2" runat="server" /><asp:Image ID="Image11" runat="server" />
    <span id="UserAccountPolicyLabel" runat="server" visible="false">Some settings are set by a User Account Policy.</span>
    <telerik:RadTabStrip ID="RadTabStrip1" runat="server" MultiPageID="RadMultiPage1" SelectedIndex="0">
        <Tabs>
            <telerik:RadTab Text="Dashboard Layout" />
            <telerik:RadTab Text="Search Results Columns" />
            <telerik:RadTab Text="Number of Records" />
            <telerik:RadTab Text="Pager Style" />
            <telerik:RadTab Text="Statistics" />
        </Tabs>
    </telerik:RadTabStrip>
    <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0">
        <telerik:RadPageView ID="RadPageView1" runat="server">
            <asp:Image ID="DockSettingsAlert" runat="server" Visible="false" />
            <asp:CheckBox ID="ShowSearchPasswords" runat="server" Text="Search Passwords" />
            <asp:CheckBox ID="ShowSearchHosts" runat="server" Text="Search Hosts" />
            <asp:CheckBox ID="ShowFavoritePasswords" runat="server" Text="Favorite Passwords" />
            <asp:CheckBox ID="ShowRecentHosts" runat="server" Text="Recent Hosts" />
            <asp:CheckBox ID="ShowRecentPasswords" runat="server" Text="Recent Passwords" />
            <asp:CheckBox ID="ShowFavoritePasswordLists" runat="server" Text="Favorite Password Lists" />
            <telerik:RadDockLayout ID="DashLayout1" runat="server">
                <telerik:RadDockZone ID="Zone1" runat="server" />
                <telerik:RadDockZone ID="Zone2" runat="server" />
                <telerik:RadDockZone ID="Zone3" runat="server" />
                <telerik:RadDockZone ID="Zone4" runat="server" />
                <telerik:RadDockZone ID="Zone5" runat="server" />
                <telerik:RadDockZone ID="Zone6" runat="server" />
                <telerik:RadDock ID="SearchPasswordsDock" runat="server" Title="Search Passwords" DockZoneID="Zone1" />
                <telerik:RadDock ID="SearchHostsDock" runat="server" Title="Search Hosts" DockZoneID="Zone2" />
                <telerik:RadDock ID="FavoritePasswordsDock" runat="server" Title="Favorite Passwords" DockZoneID="Zone3" />
                <telerik:RadDock ID="RecentHostsDock" runat="server" Title="Recent Hosts" DockZoneID="Zone4" />
                <telerik:RadDock ID="RecentPasswordsDock" runat="server" Title="Recent Passwords" DockZoneID="Zone5" />
                <telerik:RadDock ID="FavoritePasswordListsDock" runat="server" Title="Favorite Password Lists" DockZoneID="Zone6" />
            </telerik:RadDockLayout>
        </telerik:RadPageView>
        <telerik:RadPageView ID="RadPageView3" runat="server">
            <telerik:RadListBox ID="SearchResultsColumns" runat="server" CheckBoxes="true">
                <Items>
                    <telerik:RadListBoxItem Text="UserName" Value="UserName" Checked="true" />
                    <telerik:RadListBoxItem Text="Description" Value="Description" Checked="true" />
                    <telerik:RadListBoxItem Text="Account Type" Value="AccountType" Checked="true" />
                    <telerik:RadListBoxItem Text="URL" Value="URL" Checked="true" />
                    <telerik:RadListBoxItem Text="Password" Value="Password" Checked="true" />
                    <telerik:RadListBoxItem Text="Password Strength" Value="PasswordStrength" Checked="true" />
                    <telerik:RadListBoxItem Text="Expiry Date" Value="ExpiryDate" Checked="true" />
                    <telerik:RadListBoxItem Text="Tree Path" Value="TreePath" Checked="true" />
                </Items>
            </telerik:RadListBox>
        </telerik:RadPageView>
        <telerik:RadPageView ID="NumberRecordsPage" runat="server">
            <asp:TextBox ID="NumberOfRecords" runat="server" />
        </telerik:RadPageView>
        <telerik:RadPageView ID="PagerStylePage" runat="server">
            <asp:RadioButtonList ID="PagerStyleRadioButton" runat="server">
                <asp:ListItem Value="NextPrev" Selected="True" />
                <asp:ListItem Value="Slider" />
                <asp:ListItem Value="Numeric Pages" />
            </asp:RadioButtonList>
            <asp:Image ID="PagerStyleAlert" runat="server" Visible="false" />
            <asp:Image ID="Image4" runat="server" /><asp:Image ID="Image5" runat="server" /><asp:Image ID="Image1" runat="server" /><asp:Image ID="Image3" runat="server" />
            <asp:Image ID="Image8" runat="server" /><asp:Image ID="Image9" runat="server" /><asp:Image ID="Image10" runat="server" />
        </telerik:RadPageView>
        <telerik:RadPageView ID="StatisticsPage" runat="server">
            <asp:CheckBox ID="CB_ShowStatisticsChart" runat="server" Text="Show the statistics chart" />
            <asp:Image ID="StatisticsVisibleAlert" runat="server" Visible="false" />
            <asp:Label ID="Label1" runat="server" Text="Chart type" />
            <asp:RadioButtonList ID="StatisticsGraphType" runat="server">
                <asp:ListItem Value="Bar" /><asp:ListItem Value="Line" /><asp:ListItem Value="Area" />
            </asp:RadioButtonList>
            <asp:Image ID="StatisticsGraphTypeAlert" runat="server" Visible="false" />
            <asp:Label ID="Label2" runat="server" Text="Stacked" />
            <asp:RadioButtonList ID="StatisticsGraphStacked" runat="server">
                <asp:ListItem Value="True" /><asp:ListItem Value="False" />
            </asp:RadioButtonList>
            <asp:Image ID="StatisticsGraphStackedAlert" runat="server" Visible="false" />
            <asp:Label ID="Label3" runat="server" Text="Theme" />
            <telerik:RadComboBox ID="StatisticsGraphTheme" runat="server">
                <Items>
                    <telerik:RadComboBoxItem Text="Metro" Value="Metro" />
                    <telerik:RadComboBoxItem Text="Default" Value="Default" />
                </Items>
            </telerik:RadComboBox>
            <asp:Image ID="StatisticsGraphThemeAlert" runat="server" Visible="false" />
        </telerik:RadPageView>
    </telerik:RadMultiPage>
    <asp:LinkButton ID="SaveButton" runat="server" Text="Save" />
    <asp:LinkButton ID="CancelButton" runat="server" Text="Cancel" />
</telerik:RadAjaxPanel>
</form>
</body>
</html>
