<%@ Page Language="VB" AutoEventWireup="False" CodeFile="viewdependencies.aspx.vb" Inherits="passwords_shared_viewdependencies" EnableViewState="true" ViewStateEncryptionMode="Always" %>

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
        <link href="<%=Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid),
        "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png") %>"
        rel="stylesheet" type="text/css"/>
</telerik:RadCodeBlock>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">

            function HeartbeatOkay() {
                alert("Woo freaking hoo! Looks like Project Zeus is working again and Dorian is a genius. Dorian strikes again!");
            }

        function onGridMenuClicked(sender, args) {

            //get the text of the menu item clicked
            var item = args.get_item();
            var command = item.get_text().replace(" ", "_");

            //get the id of the item in the grid that was right-clicked (note that it is 1+index)
            var itemIndexString = (sender.get_contextMenuElementID().replace("ctx", ""));

            //get the id of the grid
            var gridId = "<%=RadGrid1.ClientID%>";
            var parts = sender.get_contextMenuElementID().match(/ctx(\d+)_(\w+)/);
            if (parts.length > 1) {
                gridId = parts[1];
            }
            /* -----------------------------------------------------------------------------
            condition customization
            ------------------------------------------------------------------------------*/

            if (command == "Get_Host_Heartbeat") {

                GetHostHeartbeat(itemIndexString);

            }
            else if (command == "Delete") {

                DeleteLink(itemIndexString);

            }
            else if (command == "Edit") {

                ModifyLink(itemIndexString);

            }

            console.log(command + " - " + itemIndexString);

        }

        </script>
  </telerik:RadCodeBlock>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600">
    </telerik:RadScriptManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <ClientEvents OnRequestStart="onRequestStart"/>
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="RadGrid1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="RadGrid1" />                             
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="HostTypes">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="HostTypes" />
                    <telerik:AjaxUpdatedControl ControlID="OperatingSystems" />                         
                 </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ExportButton">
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
         <div class="title"><asp:Image ID="Image2" runat="server" imageurl="~/images/black-sync-16.png" ImageAlign="Baseline" />&nbsp;Password Reset Dependencies</div> 
    <div class="line" style="width: 227px;"></div>  
    <div>        
         <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
            Below are all the linked Password Reset tasks, or Post Reset tasks, for the password <strong>'<%: Session("Title")%>'</strong>.<br /><br />
        </telerik:RadCodeBlock>
           <!-- Beginning of Grid View Filters -->
         <fieldset style="margin-top: 10px;">   
        <table style="margin-top: 10px;">
            <tr>
                <td style="vertical-align: top;">
                    Hostname<br /> 
                    <asp:TextBox ID="HostName" runat="server" Width="180px" MaxLength="100" onkeydown="if (event.keyCode == 13) { performSearch(); return false; }"></asp:TextBox>
                </td>
                <td style="vertical-align: top; width: 20px;">&nbsp;</td>
                <td style="vertical-align: top;">
                    Host Type : &nbsp;
                    <telerik:RadComboBox ID="HostTypes" runat="server" skin="Metro" Width="180px" AutoPostBack=true MaxHeight="300px" CausesValidation="false" DropDownWidth="350px" NoWrap="true" Filter="Contains" AllowCustomText="false" MarkFirstMatch="false">
                        <items>                                                                                    
                        </items>
                    </telerik:RadComboBox>
                </td>
                <td style="vertical-align: top; width: 20px;">&nbsp;</td>
                <td style="vertical-align: top;">
                    Operating System : &nbsp;
                    <telerik:RadComboBox ID="OperatingSystems" runat="server" skin="Metro" Width="180px" AutoPostBack=true MaxHeight="300px" CausesValidation="false" DropDownWidth="350px" CheckBoxes="true" NoWrap="true" EmptyMessage="-- Select OS --">                  
                    </telerik:RadComboBox>
                </td>
                <td style="vertical-align: top; width: 20px;">&nbsp;</td>
                <td style="vertical-align: top;"><br />
                    <asp:CheckBoxList ID="AdditionalFilters" runat="server" RepeatDirection="Horizontal" Width="300px">
                        <asp:ListItem Value="True">SQL Server</asp:ListItem>
                        <asp:ListItem Value="True">MySQL Server</asp:ListItem>
                        <asp:ListItem Value="True">Oracle Server</asp:ListItem>
                    </asp:CheckBoxList>
                </td>
                <td style="vertical-align: top; width: 20px;">&nbsp;</td>
                <td style="vertical-align: middle;"><br />
                    <asp:LinkButton ID="SearchButton" runat="server" CssClass="stLink2" Text="Search" CausesValidation="false"></asp:LinkButton>
                </td>
            </tr>

        </table>
        </div>
    </fieldset>
    <br />
     <telerik:RadGrid ID="RadGrid1" runat="server" 
    AllowPaging="True"
    AllowSorting="True"
    Skin="Metro"
    AutoGenerateColumns="False"
    AllowColumnResize="True"
    PageSize="10"    
    ShowStatusBar="True"    
    EnableLinqExpressions="false"
    OnRowDrop="RadGrid_RowDrop">
    <MasterTableView
    DataKeyNames="TaskID,ScriptName,ScriptID,Inbuilt,ImageFileName,DependencyType,DependencyName,PasswordListID,PasswordID,TreePath,UserName,HostID,HostName,RemoteConnectionPortNumber,PasswordResetEnabled,Unmanaged"
    ClientDataKeyNames="TaskID,ScriptName,ScriptID,Inbuilt,ImageFileName,DependencyType,DependencyName,PasswordListID,PasswordID,TreePath,UserName,HostID,HostName,RemoteConnectionPortNumber,PasswordResetEnabled,Unmanaged"
    AllowFilteringByColumn="False">
    <PagerStyle mode="Advanced" />
    <Columns>
        <telerik:GridTemplateColumn DataField="TaskID" UniqueName="TaskID" SortExpression="TaskID" HeaderText="TaskID" DataType="System.Int32" Visible="false">
            <ItemTemplate>
            <%#Convert.ToString(Eval("ScriptID"), System.Globalization.CultureInfo.CurrentCulture)%></ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn> 
                        
        <telerik:GridTemplateColumn UniqueName="ActionsColumn" HeaderText="Actions" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="60px" ItemStyle-Width="60px">
        <ItemTemplate>
        <telerik:RadMenu runat="server" ID="RadMenu1" Skin="Metro" style="padding-left: 15px; z-index: 10;" OnClientItemClicking="onGridMenuClicked" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ClickToOpen="True" ExpandAnimation-Duration="1" CollapseAnimation-Duration="1" OnItemClick="RadMenu1_ItemClick">
            <Items>
                <telerik:RadMenuItem runat="server" GroupSettings-OffsetY="2" GroupSettings-OffsetX="1" PostBack="False" style="height:18px; margin-top: -2px; cursor: pointer;" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png" ExpandedImageUrl="~/images/action3_expanded.png" value="RootMenu">
                        <Items>
                            <telerik:RadMenuItem runat="server" FocusedCssClass="BaseColor" text="Delete" ImageUrl="~/images/black-delete-16.png" style="cursor: pointer;"> 
                        </telerik:RadMenuItem>
                            
                            <telerik:RadMenuItem runat="server" FocusedCssClass="BaseColor" text="Send Heartbeat Request for Host" ImageUrl="~/images/black-heartbeat-16.png" style="cursor: pointer;"> 
                        </telerik:RadMenuItem>                     
                    </Items>
                </telerik:RadMenuItem>
            </Items>        
        </telerik:RadMenu>
                    </ItemTemplate>
                </telerik:GridTemplateColumn>
            <telerik:GridDragDropColumn HeaderStyle-Width="65px" Visible="true" HeaderText="Order" />
        <telerik:GridTemplateColumn UniqueName="HostName" DataField="HostName" SortExpression="HostName" HeaderText="Host Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                <ItemTemplate>
                <asp:Image runat="server" ID="HeartbeatStatusImage" BorderWidth="0px" Style="vertical-align: text-bottom;" imageurl='<%# Iif(DataBinder.Eval(Container.DataItem,"HostHeartbeatStatus").ToString() = "True", "~/images/status-okay.png", "~/images/status-error.png") %>' visible='<%# Iif(DataBinder.Eval(Container.DataItem,"HostName").ToString() = "", "False", "True") %>'/>
                <telerik:RadToolTip runat="server" ID="HostHeartbeatRadToolTip"
                         TargetControlID="HeartbeatStatusImage"
                         CssClass="NotesRadToolTip"        
                         RelativeTo="Element"
                         Position="BottomCenter"
                         Skin="Silk"
                         Sticky="true">
                         <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("HostHeartbeatMessage").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                        </telerik:RadToolTip>
                <asp:Image runat="server" ID="HostImage" BorderWidth="0px" imageurl="~/images/black-hosts-16.png" style="vertical-align: middle; width: 14px; height: 14px;" visible='<%# Iif(DataBinder.Eval(Container.DataItem,"HostName").ToString() = "", "False", "True") %>'/>                 
                <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("HostName")), System.Globalization.CultureInfo.CurrentCulture)%>&nbsp;
            </ItemTemplate>
        </telerik:GridTemplateColumn>
        <telerik:GridTemplateColumn DataField="RemoteConnectionPortNumber" UniqueName="RemoteConnectionPortNumber" SortExpression="RemoteConnectionPortNumber" HeaderText="Port" DataType="System.Int32">
            <ItemTemplate>
                <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("RemoteConnectionPortNumber")), System.Globalization.CultureInfo.CurrentCulture)%>
            </ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn>  
        <telerik:GridTemplateColumn DataField="Tag" UniqueName="Tag" SortExpression="Tag" HeaderText="Tag" DataType="System.String">
            <ItemTemplate>
                <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("Tag")), System.Globalization.CultureInfo.CurrentCulture)%>
            </ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn>
        <telerik:GridTemplateColumn UniqueName="ScriptName" DataField="ScriptName" SortExpression="ScriptName" HeaderText="Script Name" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
            <ItemTemplate>
                <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("ScriptName")), System.Globalization.CultureInfo.CurrentCulture)%>
            </ItemTemplate>      
        </telerik:GridTemplateColumn>

        <telerik:GridTemplateColumn DataField="DependencyType" UniqueName="DependencyType" SortExpression="DependencyType" HeaderText="Dependency Type" DataType="System.String">
            <ItemTemplate>
            <asp:Image runat="server" ID="ScriptImage" BorderWidth="0px" Style="vertical-align: middle; margin-top: -2px; width: 14px; height: 14px;" imageurl='<%# Convert.ToString(HttpUtility.HtmlEncode(Eval("DependencyImage")), System.Globalization.CultureInfo.CurrentCulture)%>'/>  
            <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("DependencyType")), System.Globalization.CultureInfo.CurrentCulture)%></ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn>
        <telerik:GridTemplateColumn DataField="DependencyName" UniqueName="DependencyName" SortExpression="DependencyName" HeaderText="Dependency Name" DataType="System.String" AllowFiltering="false">
            <ItemTemplate>
            <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("DependencyName")), System.Globalization.CultureInfo.CurrentCulture)%>
        </ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn> 
        <telerik:GridTemplateColumn UniqueName="ResetStatus" Visible="true" SortExpression="ResetStatus" HeaderText="Reset Status" DataType="System.String" AllowFiltering="false" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="85px">
            <ItemTemplate>
                    <asp:ImageButton runat="server" ID="ResetStatusImage" BorderWidth="0px" Style="vertical-align: text-top;" imageurl='<%#Convert.ToString(Eval("ResetImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)%>'/>
                    <telerik:RadToolTip runat="server" ID="ResetRadToolTip"
             TargetControlID="ResetStatusImage"
             CssClass="NotesRadToolTip"        
             RelativeTo="Element"
             Position="BottomCenter"
             Skin="Silk"
             Sticky="true">
             <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("ResetTooltip").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
            </telerik:RadToolTip>
        </ItemTemplate>                
        </telerik:GridTemplateColumn> 
        <telerik:GridTemplateColumn DataField="Unmanaged" UniqueName="Unmanaged" SortExpression="Unmanaged" HeaderText="Managed Host" DataType="System.Boolean" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" HeaderStyle-Width="120px" Reorderable="false" AllowFiltering="false">
            <ItemTemplate>
            <div runat="server" id="UnmanagedDiv">
                <asp:Image runat="server" ID="UnmanagedImage" BorderWidth="0px" Style="vertical-align: middle;" imageurl='<%#Convert.ToString(IIF(DataBinder.Eval(Container.DataItem,"Unmanaged").ToString() = "True", "/images/no.png", "/images/yes.png"), System.Globalization.CultureInfo.CurrentCulture)%>' visible='<%# Iif(DataBinder.Eval(Container.DataItem,"Unmanaged").ToString() = "", "False", "True") %>' />
                <telerik:RadToolTip runat="server" ID="RadToolTip2"
                         TargetControlID="UnmanagedImage"        
                         CssClass="NotesRadToolTip"
                         RelativeTo="Element"
                         Position="BottomCenter"
                         Skin="Silk"
                         Sticky="true"
                         visible='<%# Iif(DataBinder.Eval(Container.DataItem,"Unmanaged").ToString() = "False", "False", "True") %>'
                         text='<%# Iif(DataBinder.Eval(Container.DataItem,"Unmanaged").ToString() = "True", "The Host for this record is set to Unmanaged, which means no Password Resets can occur for this Dependency.", "")%>'>
                        </telerik:RadToolTip>
            </div>
        </ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn>
         <telerik:GridTemplateColumn DataField="PrivilegedAccountCredentials" UniqueName="PrivilegedAccountCredentials" SortExpression="PrivilegedAccountCredentials" HeaderText="Privileged Account Credentials" DataType="System.String" AllowFiltering="false">
            <ItemTemplate>
            <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("PrivilegedAccountCredentials")), System.Globalization.CultureInfo.CurrentCulture)%>
        </ItemTemplate>
            <ItemStyle />
        </telerik:GridTemplateColumn>             
    </Columns>   
    </MasterTableView>
    <GroupingSettings CaseSensitive="false" />    
    <ClientSettings EnableRowHoverStyle="true" AllowRowsDragDrop="true">
                <Selecting AllowRowSelect="true" EnableDragToSelectRows="false"/>
                 <Resizing AllowResizeToFit="true" AllowColumnResize="true" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false"/>
                </ClientSettings>
            <FilterMenu Skin="Metro" EnableTheming="True">
                <CollapseAnimation Duration="200" Type="OutQuint" />
            </FilterMenu>
    </telerik:RadGrid>
    <div style="margin-top: 8px;">
    <asp:LinkButton ID="BackButton" runat="server" CssClass="stLink" CausesValidation="false">Back to Passwords</asp:LinkButton>&nbsp;|&nbsp;
    <asp:LinkButton ID="LinkScriptButton" runat="server" CssClass="stLink" CausesValidation="false">Link to Password Reset Script</asp:LinkButton>&nbsp;|&nbsp;
    <div id="GridActions" runat="server" style="display:inline;">
        <telerik:RadComboBox ID="GridActionsComboBox" runat="server" skin="Metro" Width="160px" AutoPostBack=true OnClientSelectedIndexChanging="GridActionsIndexChanging"> 
        <Items>
            <telerik:RadComboBoxItem runat="server" Text="Grid Layout Actions..." Font-Italic=True />
            <telerik:RadComboBoxItem runat="server" Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-bars-10-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to 20 Records" Value="20" ImageUrl="/images/black-bars-20-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to 30 Records" Value="30" ImageUrl="/images/black-bars-30-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to 40 Records" Value="40" ImageUrl="/images/black-bars-40-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to 50 Records" Value="50" ImageUrl="/images/black-bars-50-16.png" />
            <telerik:RadComboBoxItem runat="server" Text="Reset to All Records" Value="0" ImageUrl="/images/black-bars-all-16.png" />
        </Items>
        </telerik:RadComboBox>
    </div>
    </div>

            <!-- Beginning of Recent Activity Grid -->
                <telerik:RadAjaxPanel ID="RecentActivityPanel" runat="server">
                    <div class="title" style="padding-top: 25px;">
                        <asp:Image runat="server" ID="RecentyActivityImage" imageurl="~/images/black-auditing-16.png" ImageAlign="Baseline"></asp:Image>&nbsp;&nbsp;Recent Activity&nbsp;<asp:LinkButton ID="ClearFilterButton" runat="server" CssClass="stLink" CausesValidation="false" visible="false" OnClientClick="HideClearFilterButton();" Style="font-size: 14px;">Clear Filter</asp:LinkButton></div>
                    <telerik:RadGrid ID="RadGrid2" runat="server"
                        AllowPaging="True"
                        AllowSorting="True"
                        Skin="Metro"
                        AutoGenerateColumns="False"
                        PageSize="10"
                        EnableLinqExpressions="false"
                        ShowStatusBar="True">

                        <MasterTableView
                            DataKeyNames="AuditDate"
                            ClientDataKeyNames="AuditDate"
                            AllowFilteringByColumn="True">
                            <PagerStyle Mode="NextPrev" />

                            <Columns>
                                <telerik:GridDateTimeColumn DataField="AuditDate" HeaderText="Date" SortExpression="AuditDate" UniqueName="AuditDate" DataType="System.DateTime" ItemStyle-Width="150px" HeaderStyle-Width="150px">
                                </telerik:GridDateTimeColumn>
                                <telerik:GridTemplateColumn DataField="Platform" UniqueName="Platform" SortExpression="Platform" HeaderText="Platform" DataType="System.String" AutoPostBackOnFilter="true">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("Platform").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="UserID" UniqueName="UserID" SortExpression="UserID" HeaderText="UserID" DataType="System.String" AutoPostBackOnFilter="true">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("UserID").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="FirstName" UniqueName="FirstName" SortExpression="FirstName" HeaderText="First Name" DataType="System.String" AutoPostBackOnFilter="true">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("FirstName").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="Surname" UniqueName="Surname" SortExpression="Surname" HeaderText="Surname" DataType="System.String" AutoPostBackOnFilter="true">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("Surname").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="Activity" UniqueName="Activity" SortExpression="Activity" HeaderText="Activity" DataType="System.String" AutoPostBackOnFilter="true">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("Activity").ToString()), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                                <telerik:GridTemplateColumn DataField="Description" UniqueName="Description" SortExpression="Description" HeaderText="Description" DataType="System.String">
                                    <ItemTemplate>
                                        <%# Convert.ToString(HttpUtility.HtmlEncode(Eval("Description")), System.Globalization.CultureInfo.CurrentCulture)%>
                                    </ItemTemplate>
                                    <ItemStyle />
                                </telerik:GridTemplateColumn>
                            </Columns>
                        </MasterTableView>
                        <GroupingSettings CaseSensitive="false" />
                        <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="False" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
                            <Selecting AllowRowSelect="False" />
                            <Resizing AllowResizeToFit="true" AllowColumnResize="true" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
                        </ClientSettings>
                       </telerik:RadGrid>
                    <div style="margin-top: 8px;">
                        <div id="GridActions3" runat="server" style="display: inline;">
    <telerik:RadComboBox ID="GridActionsComboBox2" runat="server" skin="Metro" Width="160px" OnClientSelectedIndexChanging="GridActionsIndexChanging" AutoPostBack="true">
                                <Items>
                                    <telerik:RadComboBoxItem runat="server" Text="Grid Layout Actions..." Font-Italic=True />
                                    <telerik:RadComboBoxItem runat="server" Text="Save Grid Layout" Value="Save" ImageUrl="/images/black-save-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to 10 Records" Value="10" ImageUrl="/images/black-bars-10-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to 20 Records" Value="20" ImageUrl="/images/black-bars-20-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to 30 Records" Value="30" ImageUrl="/images/black-bars-30-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to 40 Records" Value="40" ImageUrl="/images/black-bars-40-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to 50 Records" Value="50" ImageUrl="/images/black-bars-50-16.png" />
                                    <telerik:RadComboBoxItem runat="server" Text="Reset to All Records" Value="0" ImageUrl="/images/black-bars-all-16.png" />
                                </Items>
                            </telerik:RadComboBox>
                        </div>
                    </div>
                </telerik:RadAjaxPanel>
                <!-- End of Recent Activity Grid -->
    </div>
            </div>
    </telerik:RadAjaxPanel>
    </div>
    <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
