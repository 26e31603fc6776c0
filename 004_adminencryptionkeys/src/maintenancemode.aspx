<%@ Page ViewStateEncryptionMode="Always" EnableSessionState="True" Language="vb" AutoEventWireup="false" CodeFile="maintenancemode.aspx.vb" Inherits="admin_encryptionkeys_maintenancemode" %>


<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css"/>
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server"></asp:Literal>

        <telerik:RadCodeBlock runat="server">

      <style type="text/css">
        
          .close-style
          {
            background-image: url("<%= Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>");
          }

          </style>
    </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
   <asp:Timer ID="Timer1" runat="server" Interval="11000" Enabled="true"></asp:Timer>
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
        <telerik:RadFilter runat="server" ID="RadFilter1" Visible="false" FilterContainerID="RadGrid1"></telerik:RadFilter>
        <telerik:RadAjaxManager ID="RadAjaxManager1" AsyncPostBackTimeout="3600" runat="server">
                   <AjaxSettings >
                       <telerik:AjaxSetting AjaxControlID="Timer1">
                           <UpdatedControls>
                                 <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                           </UpdatedControls>
                       </telerik:AjaxSetting>
                   
                   </AjaxSettings>
               </telerik:RadAjaxManager>
    <div id="outerPageContainer" runat="server" class="outerPageContainer" style="width: 100%; height: 100%;">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" CssClass="mainPanel" Width="100%"
            Height="100%" style="overflow: hidden auto;">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: hidden auto;">
            <div id="paddingContainer" class="paddingContainer">
            <div class="title"><asp:Image ID="Image3" runat="server" ImageUrl="~/images/black-upgrade-16.png" ImageAlign="Baseline" />&nbsp;<asp:TextBox ID="MaintenanceModeTerminate" Width="35px" Text="5" runat="server"></asp:TextBox> minutes&nbsp;&nbsp;
                        <asp:LinkButton CausesValidation="false" ID="MaintenanceButton1" runat="server" CssClass="stLink2">Enable Maintenance Mode</asp:LinkButton>&nbsp;&nbsp;
                        <asp:LinkButton CausesValidation="false" Visible="false" ID="ReturnButton" CssClass="stLink2" runat="server">Return Previous Page</asp:LinkButton>

               
                    <p>&nbsp;<asp:Image ID="AlertImage" ImageUrl="~/images/red-info-16.png" runat="server" ImageAlign="AbsBottom"/>&nbsp;<b>BE ADVISED!</b> Once "Enable Maintenance Mode" has been clicked the system will begin to reject new logins. It will not log out active users or forfeit uncommitted work. Once maintenance mode is enabled it cannot be disabled until a maintenance activity interval has been expired. The default interval is 30 minutes unless specified above and can be lengthened beyond 30 minutes up to 12 hours if needed however given the lack of functionalilty beyond 30 minutes this is a fairly hefty downtime.     
                </p>
                    <p></p>
            </div>
            <table style="width: 100%" >
                <tr >
                    <td style="width: auto; padding-top: 7px; padding-left: 5px;">
                         <asp:Image ID="Image7" Runat="server" ImageUrl="~/images/black-auditing-16.png" ImageAlign="Baseline" />
                 &nbsp;&nbsp;Active Users&nbsp;
                </div>
                    </td>
                    <td style="width: 120px; text-align: right; padding-right: 5px;">
                         <asp:Image ID="Image2" Width ="13px" Height="13px" Runat="server" ImageUrl="~/images/black-clock-16.png" ImageAlign="Baseline" />&nbsp;Refreshing in <asp:Label ID="timerLabel1" runat="server">10</asp:Label>
                    </td>
                </tr>
                </table>

               <telerik:RadGrid ID="RadGrid1" runat="server" AllowPaging="true" Skin="Metro"
                            AllowSorting ="true" AutoGenerateColumns="false" AllowColumnResize="True"
                            EnableLinqExpressions="false" PageSize="10" ShowStatusBar="true" PagerStyle-Mode="NextPrev" Width="99%">
                                <MasterTableView DataKeyNames="UserID" ClientDataKeyNames="UserID">
                                 <NoRecordsTemplate>
                        <div>No Active Users Found.</div>
                    </NoRecordsTemplate>
                                    <Columns >

                                    <telerik:GridTemplateColumn UniqueName="UserID" DataField="UserID" SortExpression="UserID" HeaderText="UserID" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="true">
                        <ItemTemplate>
                             <%#System.Web.HttpUtility.HtmlEncode(Eval("UserID").ToString)%>
                            </ItemTemplate>
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="UsersName" DataField="UsersName" SortExpression="UsersName" HeaderText="User Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left" AutoPostBackOnFilter="true">
                        <ItemTemplate>
                                 <asp:Image ID="UserImage" ImageUrl="~/images/useraccount.png" Style="vertical-align: middle; width: 12px; height: 12px;" runat="server" BorderWidth="0" />
                                 <%#IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UsersName").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UsersName").ToString))%>
                            </ItemTemplate>
                    </telerik:GridTemplateColumn>

                    <telerik:GridTemplateColumn UniqueName="EmailAddress" DataField="EmailAddress" SortExpression="EmailAddress" HeaderText="Email Addess" DataType="System.String" AutoPostBackOnFilter="true">
                        <ItemTemplate>
                             <a href="mailto:<%#System.Web.HttpUtility.HtmlEncode(Eval("EmailAddress").ToString)%>;" onmouseover="status=''; return true;" class="GridHyperlink" ><%#System.Web.HttpUtility.HtmlEncode(Eval("EmailAddress").ToString)%></a>
                            </ItemTemplate>
                    </telerik:GridTemplateColumn>
                    <telerik:GridDateTimeColumn DataField="LastActive" HeaderText="Last Active" DataType="System.DateTime" SortExpression="LastActive"
                        UniqueName="LastActive" FilterControlWidth="100" AllowFiltering="true">
                    </telerik:GridDateTimeColumn>


                                    </Columns>
                                </MasterTableView>
                                <GroupingSettings CaseSensitive="false"></GroupingSettings>
                    <ClientSettings AllowColumnsReorder="false" EnableRowHoverStyle="true">
                        <Selecting AllowRowSelect="false" />
                        <Resizing AllowResizeToFit="True" AllowColumnResize="True" AllowRowResize="false"
                            ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
                    </ClientSettings>
                    <FilterMenu Skin="Metro" EnableTheming="True" >
        <CollapseAnimation Duration="300" Type="OutQuint"></CollapseAnimation>
                    </FilterMenu>
                        </telerik:RadGrid >
                    </td>

                </tr>
                </table>
            </div>
            </div>
        </telerik:RadAjaxPanel>
     </div>
        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" ControlToValidate ="MaintenanceModeTerminate"
    	                                    runat="server" Display="None" ValidationExpression="^[+]?[1-9]\d*\.?[0]*$"
                                    ErrorMessage="Please enter a positive integer value for the Sesion Logout field"></asp:RegularExpressionValidator>
    </form>
</body>
</html>
