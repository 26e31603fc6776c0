<%@ Page Language="vb" AutoEventWireup="false" ViewStateEncryptionMode="Always" CodeFile="default.aspx.vb" Inherits="admin_securityadmins_default" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
<link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
<title></title>
<asp:Literal ID="litHead" runat="server"></asp:Literal>
<telerik:RadCodeBlock runat="server">
    <style type="text/css">
    .RadGrid .rgExpandCol {
        background: url('<%=Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png")%>') no-repeat 8px -16px;
    }
    </style>
</telerik:RadCodeBlock>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
     <style type="text/css">
         #cph_Header { border-bottom: 0; }
         .rcbHeader ul, .rcbFooter ul, .rcbItem ul, .rcbHovered ul, .rcbDisabled ul { margin: 0; padding: 0; width: 90%; display: inline-table; list-style: none; }
         .rcbHeader li, .rcbFooter li, .rcbItem li, .rcbHovered li, .rcbDisabled li { margin: 0; padding: 0; float: left; zoom: 1; width: 145px; }
         .rcbArrowCell a { visibility:hidden; }
     </style>
</telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
     <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <AjaxSettings>
             <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>

<div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" runat="server" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-security-admins-16.png" ImageAlign="Baseline" /> Security Administrators</div>
            <telerik:RadGrid ID="RadGrid1" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="False" AllowColumnResize="True" ShowStatusBar="true" EnableLinqExpressions="false" PageSize="10" runat="server" >
                <PagerStyle Mode="NextPrevAndNumeric" />
                <MasterTableView DataKeyNames="SecurityAdminID,SecurityGroupID,ADSecurityGroup,UserID,UserSecurityGroup" ClientDataKeyNames="SecurityAdminID,SecurityGroupID,ADSecurityGroup,UserID,UserSecurityGroup" HierarchyLoadMode="ServerBind">
                    <NestedViewSettings DataSourceID="SqlDataSource2">
                        <ParentTableRelation>
                            <telerik:GridRelationFields DetailKeyField="SecurityGroupID" MasterKeyField="SecurityGroupID" />
                        </ParentTableRelation>
                    </NestedViewSettings>
                    <NestedViewTemplate>
        <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->
        <asp:Label ID="Label1" runat="server" Visible="false" Text='<%# Bind("SecurityGroupID") %>' ></asp:Label>
        
        <asp:Repeater ID="Repeater1" runat="server" DataSourceID="SqlDataSource2">
            <ItemTemplate>
             
                 <div style="padding-left: 83px; padding-bottom: 5px;">
                     <asp:Image ID="SecurityGroupImage2" BorderWidth="0" runat="server" ImageUrl="~/images/useraccount.png" Style="vertical-align: middle; width: 12px; height: 12px;"/>
                     <%#HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "FirstName"))%> 
                     <%#HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Surname"))%> 
                     (<%#HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserID"))%>) 
                     <br />
                </div>

          </ItemTemplate>
        </asp:Repeater>
    </NestedViewTemplate>
                   <Columns>                       

                        <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False" headerstyle-horizontalalign="Center" ItemStyle-Width="60" itemstyle-horizontalalign="Left">
                            <ItemTemplate>
        <telerik:RadMenu ID="RadMenu1" runat="server" Skin="Metro" 
                                    style="padding-left: 15px; z-index: 10;" 
                                    OnClientItemClicking="onGridMenuClicked" 
                                    BorderColor="Transparent" 
                                    BackColor="Transparent" 
                                    ForeColor="Transparent" 
                                    ClickToOpen="true" 
                                    OnItemClick="RadMenu1_ItemClick" >
                                    <ExpandAnimation Duration="1"></ExpandAnimation>
                                    <CollapseAnimation Duration="1"></CollapseAnimation>
                                      <Items>
                                          <telerik:RadMenuItem style="height:18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png" ExpandedImageUrl="~/images/action3_expanded.png" PostBack="false" GroupSettings-OffsetY="2" GroupSettings-OffsetX="1">
                                              <Items>
                                                    <telerik:RadMenuItem FocusedCssClass="BaseColor" Text="Delete" ImageUrl="~/images/black-delete-16.png" style="cursor: pointer;" />
                                              </Items>
                                          </telerik:RadMenuItem>
                                     </Items>
                                </telerik:RadMenu>
                    </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="UserSecurityGroup" DataField="UserSecurityGroup" SortExpression="UserSecurityGroup" HeaderText="User or Security Group" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                            <ItemTemplate>
            <asp:Image ID="SecurityGroupImage" BorderWidth="0" runat="server" Style="vertical-align: middle; width: 12px; height: 12px;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "SecurityGroupID").ToString() <> "", iif(DataBinder.Eval(Container.DataItem, "ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png"), "~/images/useraccount.png"))%>'  />
                <asp:LinkButton ID="LinkButton1" runat="server" CssClass="GridHyperlink" CommandName="EditRecord" 
                                    CommandArgument='<%#string.Format("{0}¿{1}¿{2}¿{3}¿{4}", Eval("SecurityAdminID"), Eval("SecurityGroupID"), Eval("ADSecurityGroup"), HttpUtility.HtmlEncode(Eval("UserID")), Eval("UserSecurityGroup"))%>' ><%#HttpUtility.HtmlEncode(Convert.ToString(Eval("UserSecurityGroup")))%></asp:LinkButton>
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_ADDomains" DataField="Role_ADDomains" SortExpression="Role_ADDomains" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-active-directory-16.png" HeaderTooltip="Active Directory Domains" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_ADDomains" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_ADDomains") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_ADDomains") = "1", "Provides access to Active Directory Domains", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_Auditing" DataField="Role_Auditing" SortExpression="Role_Auditing" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-auditing-16.png" HeaderTooltip="Auditing" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Auditing" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Auditing") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Auditing") = "1", "Provides access to Auditing & Auditing Graphs", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_BadPasswords" DataField="Role_BadPasswords" SortExpression="Role_BadPasswords" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-bad-passwords-16.png" HeaderTooltip="Bad Passwords" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_BadPasswords" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_BadPasswords") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_BadPasswords") = "1", "Provides access to Bad Passwords", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_EmailTemplates" DataField="Role_EmailTemplates" SortExpression="Role_EmailTemplates" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-email-templates-16.png" HeaderTooltip="Email Templates" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_EmailTemplates" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_EmailTemplates") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_EmailTemplates") = "1", "Provides access to Email Notification Groups & Email Templates", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_EmergencyAccess" DataField="Role_EmergencyAccess" SortExpression="Role_EmergencyAccess" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-emergency-access-16.png" HeaderTooltip="Emergency Access" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_EmergencyAccess" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_EmergencyAccess") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_EmergencyAccess") = "1", "Provides access to Emergency Access", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_ExportPasswords" DataField="Role_ExportPasswords" SortExpression="Role_ExportPasswords" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-export-16.png" HeaderTooltip="Export All Passwords" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_ExportPasswords" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_ExportPasswords") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>' 
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_ExportPasswords") = "1", "Provides access to Export All Passwords", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_Licensing" DataField="Role_Licensing" SortExpression="Role_Licensing" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-licensing-16.png" HeaderTooltip="Licensing" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Licensing" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Licensing") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>' 
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Licensing") = "1", "Provides access to License Information", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_PasswordGenerator" DataField="Role_PasswordGenerator" SortExpression="Role_PasswordGenerator" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-password-generators-16.png" HeaderTooltip="Password Generator" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordGenerator" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordGenerator") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordGenerator") = "1", "Provides access to Password Generator Policies", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_PasswordLists" DataField="Role_PasswordLists" SortExpression="Role_PasswordLists" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-password-lists-16.png" HeaderTooltip="Password Lists & Account Type Images" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordLists" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordLists") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordLists") = "1", "Provides access to Images and Account Types, Password Folders, Password Lists and Password List Templates", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_PasswordStrengthPolicy" DataField="Role_PasswordStrengthPolicy" SortExpression="Role_PasswordStrengthPolicy" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-strength-policies-16.png" HeaderTooltip="Password Strength Policy" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_PasswordStrengthPolicy" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordStrengthPolicy") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_PasswordStrengthPolicy") = "1", "Provides access to Password Strength Policies", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_Reporting" DataField="Role_Reporting" SortExpression="Role_Reporting" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-reporting-16.png" HeaderTooltip="Reporting" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_Reporting" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Reporting") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_Reporting") = "1", "Provides access to Reporting", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                       <telerik:GridTemplateColumn UniqueName="Role_SecurityAdministrators" DataField="Role_SecurityAdministrators" SortExpression="Role_SecurityAdministrators" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-security-admins-16.png" HeaderTooltip="Security Administrators" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SecurityAdministrators" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SecurityAdministrators") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>' 
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SecurityAdministrators") = "1", "Provides access to Security Administrators", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_SecurityGroups" DataField="Role_SecurityGroups" SortExpression="Role_SecurityGroups" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-security-groups-16.png" HeaderTooltip="Security Groups" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SecurityGroups" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SecurityGroups") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>' 
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SecurityGroups") = "1", "Provides access to Security Groups", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                        <telerik:GridTemplateColumn UniqueName="Role_SystemSettings" DataField="Role_SystemSettings" SortExpression="Role_SystemSettings" HeaderText="" 
                                                    HeaderImageUrl="~/images/black-system-settings-16.png" HeaderTooltip="System Settings" DataType="System.String" 
                                                    Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_SystemSettings" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SystemSettings") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_SystemSettings") = "1", "Provides access to Authorized Web Servers, Backups and Upgrades, Hosts & Password Resets, Host Types & Operating Systems, Menu Access, Privileged Account Credentials and System Settings", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                       <telerik:GridTemplateColumn UniqueName="Role_UserAccounts" DataField="Role_UserAccounts" SortExpression="Role_UserAccounts" 
                                                   HeaderImageUrl="~/images/black-user-accounts-16.png" HeaderTooltip="User Accounts" DataType="System.String" 
                                                   Reorderable="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center">
                            <ItemTemplate>
            <asp:Image ID="Image_Role_UserAccounts" BorderWidth="0" runat="server" Style="vertical-align: middle;" 
                                    ImageUrl='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_UserAccounts") = "1", "/images/yes.png", "~/images/spacer.gif" ))%>'  
                                    title='<%#Convert.ToString(iif(DataBinder.Eval(Container.DataItem, "Role_UserAccounts") = "1", "Provides access to User Accounts & User Account Policies", ""))%>' /> 
            </ItemTemplate>
                        </telerik:GridTemplateColumn>

                   </Columns>
                </MasterTableView>
                <GroupingSettings CaseSensitive="false" />
                <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="false" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
                    <Selecting AllowRowSelect="False" />
                    <Resizing AllowResizeToFit="true" AllowColumnResize="true" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
                </ClientSettings>
                <FilterMenu Skin="Metro" EnableTheming="true">
                    <CollapseAnimation Type="OutQuint" Duration="200"></CollapseAnimation>
                </FilterMenu>
            </telerik:RadGrid>
 <asp:SqlDataSource ID="SqlDataSource2" runat="server" ProviderName="System.Data.SqlClient" SelectCommand="SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY FirstName, Surname" ConnectionString="<%$ ConnectionStrings:PasswordstateConnectionString %>">
                <SelectParameters>
                    <asp:Parameter Name="SecurityGroupID"></asp:Parameter>
                </SelectParameters>
            </asp:SqlDataSource>
    <div style="margin-top: 8px;">
    <asp:LinkButton ID="AddButton" runat="server" CssClass="stLink" CausesValidation="false" ToolTip="Add a user, specifying all details manually">Add</asp:LinkButton>&nbsp;|&nbsp;
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" Skin="Metro" Width="160" AutoPostBack="true" OnClientSelectedIndexChanging="GridActionsIndexChanging" runat="server">
                    <Items>
                        <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="true"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-bars-10-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to 20 Records" Value="20" ImageUrl="/images/black-bars-20-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to 30 Records" Value="30" ImageUrl="/images/black-bars-30-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to 40 Records" Value="40" ImageUrl="/images/black-bars-40-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to 50 Records" Value="50" ImageUrl="/images/black-bars-50-16.png"></telerik:RadComboBoxItem>
                        <telerik:RadComboBoxItem Text="Reset to All Records" Value="0" ImageUrl="/images/black-bars-all-16.png"></telerik:RadComboBoxItem>
                    </Items>
                </telerik:RadComboBox>
    </div>
    </div>
</div>
            </div>
        </telerik:RadAjaxPanel>
        <!-- popupmessage is used to display a message from the bottom of the screen informing the user of certain progress to their actions -->
        <div id="popupmessage" runat="server" class="popupmessage"></div>
    </div>
    </form>
</body>
</html>
