<%@ Page ValidateRequest="true" Language="VB" AutoEventWireup="false" CodeFile="default.aspx.vb" Inherits="admin_browserextension_default" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
   <script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title><asp:Literal runat="server" ID="litHead"></asp:Literal>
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
    <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        <script type="text/javascript">
            var listBox1;
            var listBox2;
            function viewSecurityGroupMembership1() {
                var selectedOption = document.querySelector("#SearchForRadioButton1 input:checked");
                if (selectedOption != null && selectedOption.value == "Security Group1") {
                    var listBox1 = $find("<%= SearchResultsListBox1.ClientID %>");
                listBox2 = $find("<%= PermissionsListBox1.ClientID %>");

                    var selectedItem = listBox1.get_selectedItem();

                    var displayName = selectedItem.get_text();
                    var url = "/admin/members.aspx?GroupID=" + selectedItem.get_value() + "&GroupName=" + encodeURIComponent(displayName);
                    window.location.href = url;
                }
            }

            function viewSecurityGroupMembership2() {
                var selectedOption = document.querySelector("#SearchForRadioButton2 input:checked");
                if (selectedOption != null && selectedOption.value == "Security Group2") {
                    var listBox1 = $find("<%= SearchResultsListBox2.ClientID %>");
                listBox2 = $find("<%= PermissionsListBox2.ClientID %>");

                    var selectedItem = listBox1.get_selectedItem();

                    var displayName = selectedItem.get_text();
                    var url = "/admin/members.aspx?GroupID=" + selectedItem.get_value() + "&GroupName=" + encodeURIComponent(displayName);
                    window.location.href = url;
                }
            }
        </script>
    </telerik:RadCodeBlock></head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" ApplyStyleSheetSkin="true" AsyncPostBackTimeout="3600">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="GrantButton1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="RevokeButton1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="SearchButton1">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="GrantButton2">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="RevokeButton2">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
                <telerik:AjaxSetting AjaxControlID="SearchButton2">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="MainPanel" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>
        <div id="outerPageContainer" class="outerPageContainer">
            <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel" Style="overflow: auto;">
                <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                    <div id="paddingContainer" class="paddingContainer">
                        <div class="title">
                            <asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-internet-16.png" ImageAlign="Baseline" ApplyStyleSheetSkin="true" />&nbsp;Browser Extension Settings</div>
                        <div class="line" style="width: 250px;"></div>

                        <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel1">
                            <telerik:RadTabStrip runat="server" ID="RadTabStrip1" Orientation="HorizontalTop" ApplyStyleSheetSkin="true" Skin="Metro" Width="797" CausesValidation="false" SelectedIndex="0" MultiPageID="RadMultiPage1">
                                <Tabs>
                                    <telerik:RadTab runat="server" Text="Browser Extension Settings" ApplyStyleSheetSkin="true"></telerik:RadTab>
                                    <telerik:RadTab runat="server" Text="Ignored URLs" ApplyStyleSheetSkin="true"></telerik:RadTab>
                                    <telerik:RadTab runat="server" Text="Allowed To Use The Extension" ApplyStyleSheetSkin="true"></telerik:RadTab>
                                    <telerik:RadTab runat="server" Text="Prevent Users From Saving Logins" ApplyStyleSheetSkin="true"></telerik:RadTab>
                                </Tabs>
                            </telerik:RadTabStrip>
                            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
                            <telerik:RadMultiPage runat="server" ID="RadMultiPage1" Width="795" CssClass="multiPage" ApplyStyleSheetSkin="true" SelectedIndex="0">

                                 <!-- Beginning of Extension LogOut Tab -->
                                <telerik:RadPageView runat="server" ID="RadPageView1" ApplyStyleSheetSkin="true">
                                    <div style="padding: 15px;">
                                        Browser Extensions that are available for download will timeout after the below duration and the user will be automatically logged out to prevent unauthorized access.<br />
                                        Enabling this also disables the 'Remember Me?' checkbox when logging into Passwordstate via the browser extension.<br />
                                        <br />
                                        Automatically logout if browser is closed:
                                        <asp:RadioButtonList runat="server" ID="BEAutoLogoutAfterClose" ApplyStyleSheetSkin="true" RepeatDirection="Horizontal" AutoPostBack="true">
                                            <asp:ListItem Text="Yes" Value="True"></asp:ListItem>
                                            <asp:ListItem Text="No" Value="False"></asp:ListItem>
                                        </asp:RadioButtonList>
                                        <br />
                                        Attempt to fill in login forms in the browser:
                                        <asp:RadioButtonList runat="server" ID="AttemptBrowserFormFill" ApplyStyleSheetSkin="true" RepeatDirection="Horizontal" AutoPostBack="true">
                                            <asp:ListItem Text="Yes" Value="True"></asp:ListItem>
                                            <asp:ListItem Text="No" Value="False"></asp:ListItem>
                                        </asp:RadioButtonList>
                                        <br />
                                        How many minutes have passed on the browser window being open, before showing the Logout dialog:
                                        <asp:TextBox runat="server" ID="BEAutoLogoutIdle" ApplyStyleSheetSkin="true" Width="330" MaxLength="1000" AutoPostBack="false"></asp:TextBox> (Setting to 0 disables this feature)                                        
                                        <br /><br />
                                        <asp:LinkButton runat="server" ID="SaveButton" ApplyStyleSheetSkin="true" CssClass="stLink2" CausesValidation="true">Save</asp:LinkButton>
                                        <br />
                                    </div>
                                </telerik:RadPageView>
                                <!-- End of Extension LogOut Tab -->

                                <!-- Beginning of Ignored URLs Tab -->
                                <telerik:RadPageView runat="server" ID="IgnoredURLsPage" ApplyStyleSheetSkin="true">
                                    <div style="padding: 15px;">
                                        Add the URLs below which will be ignored when users try and save web site login credentials.<br /><br />
                                        <asp:TextBox runat="server" ID="URL" ApplyStyleSheetSkin="true" Width="330" MaxLength="1000" AutoPostBack="false"></asp:TextBox> 
                                        <asp:LinkButton runat="server" ID="AddButton" ApplyStyleSheetSkin="true" CssClass="stLink2" CausesValidation="false">Add</asp:LinkButton>
                                        <br />
                                        Enter the base URL here e.g. mypasswordstate.domain.com
                                        <br /><br />

                                        <telerik:RadGrid runat="server" ID="RadGrid1" ApplyStyleSheetSkin="true" AllowPaging="True" AllowSorting="True" Skin="Metro" AutoGenerateColumns="False" AllowColumnResize="True" ShowHeader="true" AllowFilteringByColumn="true" PageSize="10" ShowStatusBar="true" EnableLinqExpressions="false">

                                            <MasterTableView DataKeyNames="SettingID,URL" ClientDataKeyNames="SettingID,URL">
                                                <PagerStyle Mode="NextPrev" />
                                                <Columns>
                                                    <telerik:GridTemplateColumn DataField="SettingID" Visible="false" UniqueName="SettingID" SortExpression="SettingID" HeaderText="SettingID" DataType="System.Int16">
                                                        <ItemTemplate><%# Eval("SettingID")%></ItemTemplate>
                                                        <ItemStyle />
                                                    </telerik:GridTemplateColumn>

                                                    <telerik:GridTemplateColumn HeaderText="Actions" UniqueName="ActionsColumn" AllowFiltering="False" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Left" HeaderStyle-Width="60" ItemStyle-Width="60">
                                                        <ItemTemplate>
                                                <telerik:RadMenu runat="server" ID="RadMenu1" Skin="Metro" Style="padding-left: 15px; z-index: 10;" OnClientItemClicking="onGridMenuClicked1" OnItemClick="RadMenu1_ItemClick" BorderColor="Transparent" BackColor="Transparent" ForeColor="Transparent" ApplyStyleSheetSkin="true" ClickToOpen="true" Value="RootMenu">
                                                                <CollapseAnimation Duration="1" />
                                                                <ExpandAnimation Duration="1" />
                                                                <Items>
                                                                    <telerik:RadMenuItem PostBack="false" ImageUrl="~/images/action3.png" HoveredImageUrl="~/images/action3_hover.png" ExpandedImageUrl="~/images/action3_expanded.png" ApplyStyleSheetSkin="true" Style="height:18px; margin-top: -2px; cursor: pointer;">
                                                                        <GroupSettings OffsetX="1" OffsetY="2" />
                                                                        <Items>
                                                                            <telerik:RadMenuItem Text="Delete" FocusedCssClass="BaseColor" ImageUrl="~/images/black-delete-16.png" ApplyStyleSheetSkin="true" Style="cursor: pointer;"></telerik:RadMenuItem>
                                                                        </Items>
                                                                    </telerik:RadMenuItem>
                                                                </Items>
                                                            </telerik:RadMenu>
                                                            </ItemTemplate>
                                                    </telerik:GridTemplateColumn>

                                                    <telerik:GridTemplateColumn HeaderText="URL" UniqueName="URL" DataField="URL" SortExpression="URL" FilterControlWidth="565" HeaderStyle-HorizontalAlign="Left" ItemStyle-HorizontalAlign="Left">
                                                        <ItemTemplate>
                                                    <%# IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("URL").ToString))%>
                                                    </ItemTemplate>
                                                    </telerik:GridTemplateColumn>

                                                </Columns>
                                            </MasterTableView>
                                            <GroupingSettings CaseSensitive="false" />
                                            <ClientSettings AllowColumnsReorder="true" ReorderColumnsOnClient="false" ColumnsReorderMethod="Reorder" EnableRowHoverStyle="true">
                                                <Selecting AllowRowSelect="false"></Selecting>
                                                <Resizing AllowResizeToFit="true" AllowColumnResize="true" AllowRowResize="false" ResizeGridOnColumnResize="false" ClipCellContentOnResize="false" EnableRealTimeResize="false" />
                                            </ClientSettings>
                                            <FilterMenu ApplyStyleSheetSkin="true" Skin="Metro" EnableTheming="true">
                                                <CollapseAnimation Duration="200" Type="OutQuint" />
                                            </FilterMenu>
                                        </telerik:RadGrid>

                                        <br />
                                        <br />
                                    </div>
                                </telerik:RadPageView>
                                <!-- End of Ignored URLs Tab -->

                                <!-- Beginning of Allowed To Use The Extension Tab -->
                                <telerik:RadPageView runat="server" ID="AllowedToUseTheExtensionPage" ApplyStyleSheetSkin="true">
                                    <div style="padding: 0px; margin-left: -15px;">
                                        Grant the below groups Extension permissions.&nbsp;&nbsp;Use the search box below to find the Security Group or User.<br />

                                        <table style="padding: 0px; margin-top: 10px;">
                                            <tr>
                                                <td>
                                                    <asp:Label runat="server" ID="Label9" ApplyStyleSheetSkin="true" Text="Search :"></asp:Label>&nbsp;</td>
                                                            <td>
                                                                <asp:TextBox runat="server" ID="SearchTextBox1" ApplyStyleSheetSkin="true" Width="218" MaxLength="50" Text="*" onkeydown="if (event.keyCode == 13) { document.getElementById('SearchButton1').click(); return false; }"></asp:TextBox></td>
                                                            <td>&nbsp;<asp:ImageButton runat="server" ID="SearchButton1" ApplyStyleSheetSkin="true" ImageUrl="/images/search.gif" CausesValidation="false" OnClientClick="showLoadingPanel1(this);" Style="margin-top: 4px;" /></td>
                                                            <td style="width: 10px;">&nbsp;</td>
                                                            <td>
                                                                <asp:RadioButtonList runat="server" ID="SearchForRadioButton1" ApplyStyleSheetSkin="true" RepeatDirection="Horizontal" AutoPostBack="true">
                                                        <asp:ListItem Selected="True" Text="User" Value="User1"></asp:ListItem>
                                                        <asp:ListItem Text="Security Group" Value="Security Group1"></asp:ListItem>
                                                    </asp:RadioButtonList>

                                                </td>
                                                <td>
                                                    <asp:ImageButton runat="server" ID="ViewDetailsButton1" ApplyStyleSheetSkin="true" ImageUrl="~/images/grey-view-members-16.png" ImageAlign="TextTop" Width="16" Height="16" AlternateText="Click to view membership of the selected Security Group" CausesValidation="false" OnClientClick="viewSecurityGroupMembership1();" Enabled="false" Style="float: right;" />
                                                                <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel2" Width="280" Style="padding-top: 3px;">
                                                                    <telerik:RadListBox runat="server" ID="SearchResultsListBox1" ApplyStyleSheetSkin="true" Height="340" Width="280" Skin="Metro" SelectionMode="Multiple" Sort="Ascending"></telerik:RadListBox>
                                                                </telerik:RadAjaxPanel>
                                                </td>
                                            </tr>
                                            <tr>
                                                <td></td>
                                                <td colspan="4"></td>
                                                <td></td>
                                                <td colspan="2" style="vertical-align: top; padding-top: 120px;">
                                                    <telerik:RadButton ID="GrantButton1" runat="server" Text="&gt;&gt;" Width="20" ApplyStyleSheetSkin="true" Skin="Metro" CausesValidation="false" Style="margin-bottom: 5px;" />
                                                                                <br />
                                                                                <telerik:RadButton ID="RevokeButton1" runat="server" Text="&lt;&lt;" Width="20" ApplyStyleSheetSkin="true" Skin="Metro" CausesValidation="false" />
                                                </td>

                                                <td colspan="3">
                                                    <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel3" Width="275">
                                                                                <telerik:RadListBox runat="server" ID="PermissionsListBox1" ApplyStyleSheetSkin="true" Height="340" Width="280" Skin="Metro" SelectionMode="Multiple" CausesValidation="false" AutoPostBack="true" Sort="Ascending"></telerik:RadListBox>
                                                                            </telerik:RadAjaxPanel>
                                                </td>
                                            </tr>
                                        </table>

                                    </div>
                                </telerik:RadPageView>
                                <!-- End of Allowed To Use The Extension Tab -->

                                <!-- Beginning of Prevent Users Saving Logins Tab -->
                                <telerik:RadPageView runat="server" ID="PreventUsersSavingLoginsPage" ApplyStyleSheetSkin="true">
                                    <div style="padding: 0px; margin-left: -15px;">
                                        Grant the below groups permissions to Prevent User Login Credentials from being saved.&nbsp;&nbsp;Use the search box below to find the Security Group or User.<br />

                                        <table style="padding: 0px; margin-top: 10px;">
                                            <tr>
                                                <td>
                                                    <asp:Label runat="server" ID="Label1" ApplyStyleSheetSkin="true" Text="Search :"></asp:Label>&nbsp;</td>
                                                <td>
                                                    <asp:TextBox runat="server" ID="SearchTextBox2" ApplyStyleSheetSkin="true" Width="218" MaxLength="50" Text="*" onkeydown="if (event.keyCode == 13) { document.getElementById('SearchButton2').click(); return false; }"></asp:TextBox></td>
                                                <td>&nbsp;<asp:ImageButton runat="server" ID="SearchButton2" ApplyStyleSheetSkin="true" ImageUrl="/images/search.gif" CausesValidation="false" OnClientClick="showLoadingPanel2(this);" Style="margin-top: 4px;" /></td>
                                                <td style="width: 10px;">&nbsp;</td>
                                                <td>
                                                    <asp:RadioButtonList runat="server" ID="SearchForRadioButton2" ApplyStyleSheetSkin="true" RepeatDirection="Horizontal" AutoPostBack="true">
                                                        <asp:ListItem Selected="True" Text="User" Value="User2"></asp:ListItem>
                                                        <asp:ListItem Text="Security Group" Value="Security Group2"></asp:ListItem>
                                                    </asp:RadioButtonList>
                                                </td>
                                                <td>
                                                    <asp:ImageButton runat="server" ID="ViewDetailsButton2" ApplyStyleSheetSkin="true" ImageUrl="~/images/grey-view-members-16.png" ImageAlign="TextTop" Width="16" Height="16" AlternateText="Click to view membership of the selected Security Group" CausesValidation="false" OnClientClick="viewSecurityGroupMembership2();" Enabled="false" style="float: right;" />
                                            <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel4" Width="280" style="padding-top: 3px;"> 
                                                 <telerik:RadListBox runat="server" ID="SearchResultsListBox2" ApplyStyleSheetSkin="true" Height="340" Width="280" Skin="Metro" SelectionMode="Multiple" Sort="Ascending"></telerik:RadListBox>   
                                            </telerik:RadAjaxPanel>
                                                </td>
                                            </tr>
                                            <tr>
                                                <td></td>
                                                <td colspan="4"></td>
                                                <td></td>
                                                <td colspan="2" style="vertical-align: top; padding-top: 120px;">
                                                    <telerik:RadButton ID="GrantButton2" runat="server" Text="&gt;&gt;" Width="20" ApplyStyleSheetSkin="true" Skin="Metro" CausesValidation="false" style="margin-bottom: 5px;" /><br />
                                                        <telerik:RadButton ID="RevokeButton2" runat="server" Text="&lt;&lt;" Width="20" ApplyStyleSheetSkin="true" Skin="Metro" CausesValidation="false" />
                                                </td>

                                                <td colspan="3">
                                                    <telerik:RadAjaxPanel runat="server" ID="RadAjaxPanel5" Width="275"> 
                                                        <telerik:RadListBox runat="server" ID="PermissionsListBox2" ApplyStyleSheetSkin="true" Height="340" Width="280" Skin="Metro" SelectionMode="Multiple" CausesValidation="false" AutoPostBack="true" Sort="Ascending"></telerik:RadListBox>
                                                    </telerik:RadAjaxPanel>
                                                </td>
                                            </tr>
                                        </table>

                                    </div>
                                </telerik:RadPageView>
                                <!-- End of Prevent Users Saving Logins Tab -->

                            </telerik:RadMultiPage>


                        </telerik:RadAjaxPanel>
                    </div>
                </div>
            </telerik:RadAjaxPanel>
        </div>

        <telerik:RadAjaxLoadingPanel runat="server" ID="RadAjaxLoadingPanel1" Width="220" Height="300" ApplyStyleSheetSkin="true"><asp:Image runat="server" ID="loadingImage1" ApplyStyleSheetSkin="true" ImageUrl="~/images/loading.gif" CssClass="loadingImage" /></telerik:RadAjaxLoadingPanel>
        <telerik:RadAjaxLoadingPanel runat="server" ID="RadAjaxLoadingPanel2" Width="220" Height="300" ApplyStyleSheetSkin="true"><asp:Image runat="server" ID="loadingImage2" ApplyStyleSheetSkin="true" ImageUrl="~/images/loading.gif" CssClass="loadingImage" /></telerik:RadAjaxLoadingPanel> 

        <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="BEAutoLogoutIdle" Display="None" ValidationExpression="^[+]?[0-9]\d*\.?[0]*$" ApplyStyleSheetSkin="true" ErrorMessage="Please enter a zero or a positive integer value for the Idle Logout Settings field"></asp:RegularExpressionValidator>
        <asp:ValidationSummary runat="server" ID="ValidationSummary1" ApplyStyleSheetSkin="true" Height="67" ShowMessageBox="true" ShowSummary="false"></asp:ValidationSummary>

        <div id="PopUpMessage" runat="server" class="popupmessage"></div>
    </form>
</body>
</html>
