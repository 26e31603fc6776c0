<%@ Page Language="VB" AutoEventWireup="false" CodeFile="queuedpasswordresets.aspx.vb" Inherits="passwords_shared_queuedpasswordresets" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />

    <title></title>
    <asp:Literal ID="litHead" runat="server" />

    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
        <style type="text/css">
            .RadMenu_Metro .rspOut a span.rspExpandable
            {
                background-image: url('<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>') !important;
                background-position: -240px -161px !important;
            }
        </style>
    </telerik:RadCodeBlock>

</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600">
        </telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="QueuedResetsGrid" >
                    <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="RefreshQueuedResetsButton" >
                    <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="RefreshAuditingButton" >
                    <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="QueuedResetsGrid" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="ClearFilterButton" >
                    <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="ClearFilterButton" UpdatePanelRenderMode="Inline" />
                            <telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

            </AjaxSettings>
        </telerik:RadAjaxManager>

        <div id="outerPageContainer" class="outerPageContainer">
            <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" Style="overflow: auto;" >
                <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                    <div id="paddingContainer" class="paddingContainer">
                        <div class="title">
                            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-pending-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;<asp:Image ID="Image3" runat="server" ImageUrl="~/images/black-auditing-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;Queued Password Resets
    <telerik:RadGrid ID="QueuedResetsGrid" runat="server" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="false" AllowColumnResize="True" PageSize="10" ShowStatusBar="true" AllowFilteringByColumn="true" EnableLinqExpressions="false" AllowMultiRowSelection="false">
        <MasterTableView DataKeyNames="PasswordID" ClientDataKeyNames="PasswordID">
            <PagerStyle Mode="Advanced" />
            <Columns>
                <telerik:GridTemplateColumn DataField="PasswordID" UniqueName="PasswordID" SortExpression="PasswordID" HeaderText="PasswordID" DataType="System.Int32" Visible="false" >
                    <ItemTemplate>
                        <%# Eval("PasswordID") %>
                    </ItemTemplate>
                    <ItemStyle /></telerik:GridTemplateColumn><telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="false">
                    <ItemTemplate>
                        <telerik:RadMenu ID="RadMenu1" runat="server" Skin="Metro" Style="padding-left: 15px; z-index: 10;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" OnItemClick="RadMenu1_ItemClick">
                            <CollapseAnimation Duration="1" />
                            <ExpandAnimation Duration="1" />
                            <Items>
                                <telerik:RadMenuItem GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="False" Style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png" ExpandedImageUrl="~/images/action3_expanded.png" Value="RootMenu">
                                    <Items>
                                        <telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Filter Recent Activity" ImageUrl="~/images/black-delete-16.png" Style="cursor: pointer;" />
                                    </Items>
                                </telerik:RadMenuItem>
                            </Items>
                        </telerik:RadMenu>
                    </ItemTemplate>
                    <HeaderStyle Width="60px" HorizontalAlign="Center" />
                    <ItemStyle Width="60px" HorizontalAlign="Left" />
                </telerik:GridTemplateColumn>
                <telerik:GridDateTimeColumn DataField="QueuedAt" HeaderText="Queued At" SortExpression="QueuedAt" UniqueName="QueuedAt" DataType="System.DateTime">
                    <ItemStyle Wrap="False" Width="140px" HorizontalAlign="Left" />
                    <HeaderStyle Width="140px" HorizontalAlign="Left" />
                </telerik:GridDateTimeColumn>
                <telerik:GridTemplateColumn DataField="Title" UniqueName="Title" SortExpression="Title" HeaderText="Title" DataType="System.String">
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Title")) %></ItemTemplate>
                    <ItemStyle Wrap="False" />
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn HeaderText="Domain or Host" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" DataField="DomainOrHost" UniqueName="DomainOrHost" SortExpression="DomainOrHost" AutoPostBackOnFilter="True">
                    <ItemTemplate>
                        <asp:Image id="DomainHostImage" runat="server" BorderWidth="0px" Width="14px" ImageUrl='<%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"ADAccount").ToString) = "False", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png") %>' Height="14px" Style="vertical-align: top;" visible='<%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"DomainOrHost").ToString)="", "false", "true") %>'></asp:Image>
                        <%# iif (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"DomainOrHost").ToString)="","&nbsp;",HttpUtility.HtmlEncode(Eval("DomainOrHost").ToString)) %>
                </div>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="UserName" UniqueName="UserName" SortExpression="UserName" HeaderText="UserName" DataType="System.String" AllowFiltering="false">
                    <ItemTemplate>
                        <%# HttpUtility.HtmlEncode(Eval("UserName")) %>
                    </ItemTemplate>
                    <ItemStyle /></telerik:GridTemplateColumn><telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="True" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                    <ItemTemplate>
                        <asp:Image id="AccountTypeImage" runat="server" BorderWidth="0px" ImageUrl='<%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"ImageFileName").ToString)="", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString)) %>' Style="vertical-align: text-top;" title='<%# DataBinder.Eval(Container.DataItem,"AccountType").ToString %>'></asp:Image>
                        <%# iif (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccountType").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccountType").ToString)="","&nbsp;",HttpUtility.HtmlEncode(Eval("AccountType"))) %>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String" AutoPostBackOnFilter="True">
                    <ItemTemplate>
                        <%# iif (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Description").ToString)="","&nbsp;",HttpUtility.HtmlEncode(Eval("Description"))) %>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
                <telerik:GridTemplateColumn DataField="Dependencies" UniqueName="Dependencies" SortExpression="Dependencies" HeaderText="Dependencies" DataType="System.String" >
                    <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Dependencies")) %></ItemTemplate>
                    <ItemStyle Width="80px" HorizontalAlign="Center" />
                    <HeaderStyle Width="80px" HorizontalAlign="Center" />
                </telerik:GridTemplateColumn>
            </Columns>
        </MasterTableView>
        <GroupingSettings CaseSensitive="false" />
        <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="True"><Selecting AllowRowSelect="false" /><Resizing AllowColumnResize="true" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="False" EnableRealTimeResize="False" AllowResizeToFit="True" /></ClientSettings>
        <FilterMenu Skin="Metro" EnableTheming="True">
            <CollapseAnimation Type="OutQuint" Duration="200"></CollapseAnimation>
        </FilterMenu>
    </telerik:RadGrid>
                            <div style="margin-top: 8px;">

                                <asp:LinkButton
                                    ID="RefreshQueuedResetsButton"
                                    runat="server"
                                    CssClass="stLink"
                                    CausesValidation="false"
                                    ToolTip="Refresh the contents of both Grids"
                                    OnClientClick="RefreshGrid();">Refresh Both Grids</asp:LinkButton>&nbsp;|&nbsp;

    <div id="GridActions" runat="server" style="display: inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Metro" Width="160px" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsIndexChanging">
            <Items>
                <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" />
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

                            <!-- Beginning of Recent Activity Grid -->
                            <telerik:RadAjaxPanel ID="RecentActivityPanel" runat="server">
                                <div class="title" style="padding-top: 25px;">
                                    <asp:Image ID="RecentyActivityImage" runat="server" ImageUrl="~/images/black-auditing-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;Recent Activity&nbsp;<asp:LinkButton
                                        ID="ClearFilterButton"
                                        runat="server"
                                        CssClass="stLink"
                                        CausesValidation="false"
                                        Visible="false"
                                        OnClientClick="HideClearFilterButton();"
                                        Style="font-size: 14px;">Clear Filter</asp:LinkButton></div>
                                <telerik:RadGrid ID="RadGrid2" runat="server" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="false" PageSize="10" EnableLinqExpressions="false" ShowStatusBar="true">
                                    <MasterTableView DataKeyNames="AuditDate" ClientDataKeyNames="AuditDate" AllowFilteringByColumn="true">
                                        <PagerStyle Mode="NextPrev" />
                                        <Columns>
                                            <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" DataType="System.DateTime">
                                                <ItemStyle Width="150px" />
                                                <HeaderStyle Width="150px" />
                                            </telerik:GridDateTimeColumn>

                                            <telerik:GridTemplateColumn DataField="Platform" UniqueName="Platform" SortExpression="Platform" HeaderText="Platform" DataType="System.String" AutoPostBackOnFilter="True">
                                                <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Platform").ToString) %></ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                            <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID" DataType="System.String" AutoPostBackOnFilter="True">
                                                <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("UserID").ToString) %></ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                            <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" DataType="System.String" AutoPostBackOnFilter="True">
                                                <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("FirstName").ToString) %></ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                            <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" DataType="System.String" AutoPostBackOnFilter="True">
                                                <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Surname").ToString) %></ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                            <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" DataType="System.String" AutoPostBackOnFilter="True">
                                                <ItemTemplate><%# HttpUtility.HtmlEncode(Eval("Activity").ToString) %></ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                            <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String">
                                                <ItemTemplate>
                                                    <%# HttpUtility.HtmlEncode(Eval("Description")) %>
                                                </ItemTemplate>
                                                <ItemStyle />
                                            </telerik:GridTemplateColumn>

                                        </Columns>
                                    </MasterTableView>
                                    <GroupingSettings CaseSensitive="false" />
                                    <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="True"><Selecting AllowRowSelect="false" /><Resizing AllowColumnResize="true" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="False" EnableRealTimeResize="False" AllowResizeToFit="True" /></ClientSettings>
                                </telerik:RadGrid>
                                <div style="margin-top: 8px;">
                                    <div id="GridActions3" runat="server" style="display: inline;">
                                        <asp:LinkButton
                                            ID="RefreshAuditingButton"
                                            runat="server"
                                            CssClass="stLink"
                                            CausesValidation="false"
                                            OnClientClick="RefreshGrid();">Refresh Both Grids</asp:LinkButton>&nbsp;|&nbsp;
                <telerik:RadComboBox ID="GridActionsComboBox2" runat="server" Skin="Metro" Width="160px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="true">
                <Items>
                    <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True" />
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
                            </telerik:RadAjaxPanel>
                            <!-- End of Recent Activity Grid -->

                        </div>
                    </div>
                </div>
            </telerik:RadAjaxPanel>
        </div>

        <asp:TextBox ID="PasswordAuditingFilter" runat="server" Text="" Visible="false"></asp:TextBox>
        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
