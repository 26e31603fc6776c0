<%@ Page Language="C#" Inherits="admin_emailtemplates_viewnotifications" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Email Notifications</title>
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server"><asp:Literal ID="litHead" runat="server" /></telerik:RadCodeBlock>
</head>
<body>
<form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
    <div id="PopUpMessage" runat="server"></div>
    <telerik:RadAjaxPanel ID="MainPanel" runat="server">
        <asp:Image ID="Image2" runat="server" ImageUrl="/images/icons/email.png" />
        Email Notifications for group <asp:Label ID="NotificationGroup" runat="server" />
        <telerik:RadGrid ID="RadGrid1" runat="server" AutoGenerateColumns="false" AllowPaging="true" PageSize="25">
            <MasterTableView DataKeyNames="NotificationID">
                <Columns>
                    <telerik:GridTemplateColumn UniqueName="Actions">
                        <ItemTemplate>
                            <%-- The row's menu item carries "Category¿NotificationID", as RadMenu1_ItemClick reads it. --%><span style="display:none"><%# ((Telerik.Web.UI.RadMenu)Container.FindControl("RadMenu1")).Items[0].Value = Eval("Category") + "¿" + Eval("NotificationID") %></span>
                            <telerik:RadMenu ID="RadMenu1" runat="server" OnItemClick="RadMenu1_ItemClick"><Items><telerik:RadMenuItem Text="Toggle status - Enabled or Disabled" /></Items></telerik:RadMenu>
                        </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridBoundColumn DataField="Category" HeaderText="Notification" UniqueName="Category" />
                    <telerik:GridBoundColumn DataField="GroupEnabled" HeaderText="Enabled" UniqueName="GroupEnabled" />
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
        </div>
        <asp:LinkButton ID="EnableAllNotificationsButton" runat="server" Text="Enable All" />
        <asp:LinkButton ID="DisableAllNotificationsButton" runat="server" Text="Disable All" />
        <asp:LinkButton ID="ReturnButton" runat="server" Text="Return" CausesValidation="false" />
    </telerik:RadAjaxPanel>
</form>
</body>
</html>
