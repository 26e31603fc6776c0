<%@ Page Language="VB" AutoEventWireup="false" CodeFile="viewpasswordlistpermissions.aspx.vb" Inherits="passwords_Shared_viewpasswordlistpermissions" ViewStateEncryptionMode="Always" %>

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
        width: 25px;
    }
</style>

    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" /><link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
<title></title><asp:Literal ID="litHead" runat="server"></asp:Literal><telerik:RadCodeBlock runat="server">
    <link href="<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png")%>" rel="stylesheet" type="text/css" />
</telerik:RadCodeBlock><telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">

<script type="text/javascript">
function pageLoad() {
    //We need to check if there are any Access Exists Alerts being sent back from addpermission.aspx
    <% If Session("AccessExistsAlert") <> "" Then %>
            top.openMyRadWindow("/passwords/shared/accessexistsalert.aspx", 500, 300);
    <% End If %>
                
    //$telerik.findControl(document, "<%=RadAjaxManager1.ClientID%>").ajaxRequest();
    }

</script>
</telerik:RadCodeBlock></head>
<body>
    <form id="form1" runat="server">
    <asp:HiddenField ID="hdnBtnPostback" runat="server" />
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <AjaxSettings>

                <telerik:AjaxSetting AjaxControlID="RadAjaxManager1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="RadGrid1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

                <telerik:AjaxSetting AjaxControlID="AddAuditLink">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                    </UpdatedControls>
                </telerik:AjaxSetting>

            </AjaxSettings>
        </telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel CssClass="mainPanel" ID="MainPanel" runat="server" Width="100%" Height="100%" style="overflow: auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
    <div class="title"><asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-user-accounts-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;Password List Permissions</div> 
    <div class="line" style="width: 250px;"></div>  

    <div id="NormalPermissiondDiv" runat="server">To grant additional access simply click on the 'Grant Permissions' button, or to modify existing permissions click on the appropriate 'Actions' drop-down menu.<br /><br /></div>

    <div id="PropPermissionsDiv" visible="False" runat="server"><asp:Image ID="Image5" runat="server" ImageUrl="~/images/red-info-16.png" ImageAlign="Baseline" />&nbsp;&nbsp;This Password List is inheriting permissions from its upper-level Folder, and cannot have its permissions changed here.<br /><br /></div> 

    <table cellpadding="0" cellspacing="0" style="width: 100%;">
    <tr>
    <td>
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <div style="text-overflow:ellipsis; overflow:hidden; white-space:nowrap;">
            <h3 class="passwordList"><asp:Image ID="PasswordListImage" runat="server" style="margin-bottom: 2px;" ImageAlign="Baseline" />&nbsp;<%: Session("PasswordList")%></h3>
        </div>
        </telerik:RadCodeBlock>
    </td>
    <td style="width: 460px; padding-top: 9px; text-align: right;">
        <asp:Image ID="Image1" runat="server" ImageUrl="~/images/useraccount.png" ImageAlign="NotSet" Height="12px" Width="12px" /> User Account&nbsp;&nbsp;
        <asp:Image ID="Image3" runat="server" ImageUrl="~/images/securitygroupslocal.png" ImageAlign="NotSet" Height="12px" Width="12px" /> Local Security Group
        <span id="AD_UI1" runat="server">&nbsp;&nbsp;<asp:Image ID="Image4" runat="server" ImageUrl="~/images/securitygroups.png" ImageAlign="NotSet" Height="12px" Width="12px" /> Active Directory Security Group</span>
    </td>
    </tr>
    </table>
    
    <!-- HierarchyLoadMode is required as part of MasterTableView so the expand/collapse images show for the Security Groups rows -->
    <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="False" AllowColumnResize="True" ShowStatusBar="True" EnableLinqExpressions="False" PageSize="10">

        <PagerStyle Mode="Advanced" />

        <MasterTableView DataKeyNames="PasswordListACLID, Permissions, SecurityGroupID, ADSecurityGroup, UserID, UserSecurityGroup, AccessExpiresAt, MobileAccess, PropagatePermissions" ClientDataKeyNames="PasswordListACLID, Permissions, SecurityGroupID, ADSecurityGroup, UserID, UserSecurityGroup, AccessExpiresAt, MobileAccess, PropagatePermissions" HierarchyLoadMode="ServerBind">

            <NestedViewSettings DataSourceID="SqlDataSource2">
                <ParentTableRelation>
                    <telerik:GridRelationFields DetailKeyField="SecurityGroupID" MasterKeyField="SecurityGroupID" />
                </ParentTableRelation>
            </NestedViewSettings>

            <NestedViewTemplate>
        <!-- Don't need to see the following label - it's just there so we can test in the RadGrid1_PreRender method if we need to hide the expansion arrow image if there are no records -->
        <asp:Label ID="Label1" runat="server" Visible="False" Text='<%# Bind("SecurityGroupID") %>'></asp:Label>
        
        <asp:Repeater ID="Repeater1" DataSourceID="SqlDataSource2" runat="server">
            <ItemTemplate>
             
                 <div style="padding-left: 83px; padding-bottom: 5px;">
                     <asp:Image ID="SecurityGroupImage2" runat="server" BorderWidth="0px" ImageUrl="~/images/useraccount.png" Style="vertical-align: middle; width: 12px; height: 12px;" />
                     <%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"FirstName"))%> 
                     <%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Surname"))%> 
                     (<%# HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"UserID"))%>) 
                     <br />
                </div>

          </ItemTemplate>
        </asp:Repeater>
    </NestedViewTemplate>

            <Columns>

                <telerik:GridTemplateColumn AllowFiltering="False" UniqueName="ActionsColumn" HeaderText="Actions" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" ItemStyle-Width="60px">
                    <ItemTemplate>
        <telerik:RadMenu ID="RadMenu1" Skin="Metro" runat="server" style="padding-left: 15px; z-index: 10;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" OnItemClick="RadMenu1_ItemClick" ClickToOpen="True">
            <Items>
                <telerik:RadMenuItem Height="18px" style="height: 18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png" ExpandedImageUrl="~/images/action3_expanded.png" PostBack="False" GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" Value="RootMenu">
                    <Items>
                        <telerik:RadMenuItem runat="server" Text="Change Access to 'View'" ImageUrl="~/images/black-change-access-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Change Access to 'Modify'" ImageUrl="~/images/black-change-access-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Change Access to 'Admin'" ImageUrl="~/images/black-change-access-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Enable/Disable Mobile Access" ImageUrl="~/images/black-mobile-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Modify Expiry Time" ImageUrl="~/images/black-history-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="View Local Security Group Membership" ImageUrl="~/images/black-membership-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor" Visible="False"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="View Active Directory Security Group Membership" ImageUrl="~/images/black-membership-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor" Visible="False"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Update Access Notes" ImageUrl="~/images/black-alert-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                        <telerik:RadMenuItem runat="server" Text="Remove Access" ImageUrl="~/images/black-delete-16.png" style="cursor: pointer;" FocusedCssClass="BaseColor"></telerik:RadMenuItem>
                    </Items>
                </telerik:RadMenuItem>
            </Items>
        </telerik:RadMenu>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="UserSecurityGroup" UniqueName="UserSecurityGroup" SortExpression="UserSecurityGroup" HeaderText="User or Security Group" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                    <ItemTemplate>
            <asp:Image ID="SecurityGroupImage" runat="server" BorderWidth="0px" Style="vertical-align: middle; width: 12px; height: 12px;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"SecurityGroupID").ToString <> "", IIf(DataBinder.Eval(Container.DataItem,"ADSecurityGroup") = "1", "~/images/securitygroups.png", "~/images/securitygroupslocal.png"), "~/images/useraccount.png") %>' />
            <%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"UserSecurityGroup").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserSecurityGroup").ToString)) %>
             <asp:Image ID="AccessNotesImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccessNotes").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccessNotes").ToString) = "", "~/images/spacer.gif", "~/images/comment.png") %>' Visible='<%# IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccessNotes").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"AccessNotes").ToString) = "", "false", "true") %>' />
             <telerik:RadToolTip ID="RadToolTip1" runat="server" TargetControlID="AccessNotesImage" RelativeTo="Element" Position="BottomCenter" Skin="Silk" AutoCloseDelay="60000"><%# HttpUtility.HtmlEncode(Eval("AccessNotes").ToString)%></telerik:RadToolTip>
            </ItemTemplate>
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="Permissions" UniqueName="GuestPermissions" SortExpression="Permissions" HeaderText="Guest" DataType="System.String" HeaderTooltip="Guest access only for individual password(s), not the entire list" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="80px" Reorderable="False">
                    <ItemTemplate>
            <asp:Image ID="GrantPermissionsImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"Permissions") = "G", "/images/yes.png", "~/images/spacer.gif") %>' />
        </ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="Permissions" UniqueName="ViewPermissions" SortExpression="Permissions" HeaderText="View" HeaderTooltip="Read only access to passwords" DataType="System.String" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="80px" Reorderable="False">
                    <ItemTemplate><asp:Image ID="ViewPermissionsImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"Permissions") = "V", "/images/yes.png", "~/images/spacer.gif") %>' ToolTip="" /></ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="Permissions" UniqueName="ModifyPermissions" SortExpression="Permissions" HeaderText="Modify" HeaderTooltip="Add, edit & delete passwords" DataType="System.String" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="85px" Reorderable="False">
                    <ItemTemplate><asp:Image ID="ModifyPermissionsImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"Permissions") = "M", "/images/yes.png", "~/images/spacer.gif") %>' /></ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="Permissions" UniqueName="AdminPermissions" SortExpression="Permissions" HeaderText="Admin" HeaderTooltip="Modify access to passwords and Password List, plus administer permissions" DataType="System.String" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="80px" Reorderable="False">
                    <ItemTemplate><asp:Image ID="AdminPermissionsImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"Permissions") = "A", "/images/yes.png", "~/images/spacer.gif") %>' /></ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="MobileAccess" UniqueName="MobileAccess" SortExpression="MobileAccess" HeaderText="Mobile Access" HeaderTooltip="Indicates whether Mobile Access is allowed for this permission" DataType="System.String" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="110px" Reorderable="False">
                    <ItemTemplate><asp:Image ID="MobileAccessImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"MobileAccess") = "True", "/images/yes.png", "~/images/spacer.gif") %>' /></ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

                <telerik:GridTemplateColumn DataField="AccessExpiresAt" UniqueName="AccessExpiresAt" SortExpression="AccessExpiresAt" HeaderText="Expires" HeaderTooltip="At what time will access be removed from the Password List" DataType="System.String" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="80px" Reorderable="False">
                    <ItemTemplate>
            <asp:Image ID="ExpiresAtImage" runat="server" BorderWidth="0px" Style="vertical-align: middle;" ImageUrl='<%# IIf(DataBinder.Eval(Container.DataItem,"AccessExpiresAt").ToString <> "", "~/images/expires_at.png", "~/images/spacer.gif") %>' />
        </ItemTemplate>
                    <ItemStyle />
                </telerik:GridTemplateColumn>

            </Columns>

        </MasterTableView>

        <ClientSettings AllowColumnsReorder="False" EnableRowHoverStyle="True">
            <Selecting AllowRowSelect="False" />
            <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="False" ResizeGridOnColumnResize="False" ClipCellContentOnResize="False" EnableRealTimeResize="False" />
        </ClientSettings>

        <GroupingSettings CaseSensitive="False" />

        <FilterMenu Skin="Metro" EnableTheming="True">
            <CollapseAnimation Duration="200" Type="OutQuint" />
        </FilterMenu>

    </telerik:RadGrid>
 <asp:SqlDataSource ID="SqlDataSource2" runat="server" ProviderName="System.Data.SqlClient" 
     SelectCommand="SELECT SecurityGroupsMembership.SecurityGroupID, UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname FROM [UserAccounts] INNER JOIN [SecurityGroupsMembership] on SecurityGroupsMembership.UserID = UserAccounts.UserID WHERE SecurityGroupID=@SecurityGroupID ORDER BY FirstName, Surname" 
     ConnectionString="<%$ ConnectionStrings:PasswordstateConnectionString %>">
    <SelectParameters>
        <asp:Parameter Name="SecurityGroupID" />
    </SelectParameters>
 </asp:SqlDataSource>
<div style="margin-top: 8px;">
    <div style="float: left;">
        <asp:LinkButton ID="BackButton" runat="server" CssClass="stLink" CausesValidation="False">Return to Passwords Page</asp:LinkButton>&nbsp;|&nbsp;
    </div>
    <div id="ReturnPasswordListsDIV" runat="server" visible="False" style="float: left;">
        <asp:LinkButton ID="ReturnPasswordListsButton" runat="server" CssClass="stLink" CausesValidation="False">Return to Passwords Lists</asp:LinkButton>&nbsp;|&nbsp;
    </div>
    <div style="float: left;">
        <asp:LinkButton ID="GrantPermissionsButton" runat="server" CssClass="stLink" CausesValidation="False" ToolTip="Click to grant additional permissions">Grant New Permissions</asp:LinkButton>&nbsp;|&nbsp;
    </div>
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" runat="server" Skin="Metro" Width="160px" AutoPostBack="True" OnClientSelectedIndexChanging="GridActionsIndexChanging">
            <Items>
                <telerik:RadComboBoxItem Text="Grid Layout Actions..." Font-Italic="True"></telerik:RadComboBoxItem>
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
        <div id="popupmessage" class="popupmessage" runat="server"></div>
    </div>
</form>
</body>
</html>
