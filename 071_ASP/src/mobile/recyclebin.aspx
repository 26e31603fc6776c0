<%@ Page Language="VB" MasterPageFile="~/masterpages/Mobile.Master" AutoEventWireup="false" CodeFile="recyclebin.aspx.vb" Inherits="passwords_shared_recyclebin" %>

<%@ Register TagPrefix="telerik" Namespace="Telerik.Web.UI" Assembly="Telerik.Web.UI" %>


<asp:Content id="Content1" ContentPlaceHolderID="MainContent" runat="server">


<telerik:RadSkinManager ID="RadSkinManager1" runat="server" ShowChooser="false" />

  <div id="divMessage" runat="server" enableviewstate="false">
        <asp:Label ID="lblMessage" runat="server" EnableViewState="false"></asp:Label>
    </div>

    <div style="padding-top:5px; padding-left:5px; width:330px;">

        <div style="text-align:left; width:280px; padding-top:5px; float: left;">
            <span style="font-weight:bold;">Passwords Recycle Bin</span>
            <br />
            <asp:Label ID="lblDescription" Text="Below are all passwords that have been deleted" EnableViewState="false" runat="server" Font-Italic="true" Font-Size="10px" ForeColor="#777777" />
        </div>

        
        <div class="button_cont" style=" overflow: hidden; padding-top: 6px; padding-right: 5px; text-align: right; float: right; width: max-content;">

       </div>
    </div>

    <div id="DataGridContainer" runat="server" enableviewstate="false" style="padding-top:0px; padding-left:5px;">
        <div style="padding-top:15px"></div>

            <telerik:RadGrid ID="RadGrid1" Width="200px" runat="server" EnableViewState="false" AllowMultiRowSelection="true" ClientSettings-Scrolling-AllowScroll="True" 
                    Height="250px" EnableHeaderContextMenu="true" ShowGroupPanel="false" AllowSorting="true" AllowMultiRowEdit="false" GridLines="none" 
                    AllowPaging="true" AllowFilteringByColumn="true" EnableEmbeddedSkins="true" Skin="Metro" PagerStyle-AlwaysVisible="true" >

                    <MasterTableView ClientDataKeyNames="PasswordID,UserName,Description,AccountType,URL,GenericField1,GenericField2,GenericField3,GenericField4,GenericField5,GenericField6,GenericField7,GenericField8,GenericField9,GenericField10,Notes,RecordDeleted,CheckedOutPassword">
                        <Columns>               
                            <telerik:GridTemplateColumn DataField="GenericField10" UniqueName="GenericField10Password" SortExpression="GenericField10" HeaderText="Field 10" DataType="System.String" AutoPostBackOnFilter="true" >
                                <ItemTemplate>
                                            <asp:LinkButton ID="MaskedGenericField10Button" CssClass="wordwrap" runat="server" ToolTip="Click to Show or Hide Password" OnClientClick="initiateShowHidePassword(this.id, this.innerHTML); return false;" Style="margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
                                                hiddenValues='<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField10").ToString()), GetPasswordStrengthText2(Eval("GenericField10").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())) %>'
                                                Visible='<%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString() = ""), "false", "true") %>'><%#MaskPassword("GenericField10")%></asp:LinkButton>
                                            <div id="d_clip_container" style="display: <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "none", "block") %>;">
                                                <div class="multiple" id='<%# passwordstate.Crypto.XOREncryption("9119", Eval("GenericField10").ToString()) %>' clipValue="" commandargument="<%# String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())) %>" title="Copy password to clipboard"></div>
                                            </div>
                                        </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridTemplateColumn DataField="GenericField10" UniqueName="GenericField10URL1" SortExpression="GenericField10" HeaderText="Field 10" DataType="System.String" AutoPostBackOnFilter="true" 
                                HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center"> 
                                <ItemTemplate>
                                         <a href="javascript: MM_openBrWindow('<%#HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("GenericField10"))).Replace("%", "%25"))%>');" onmouseover="status=''; return true;" style="display: <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "none", "block") %>;">
                                                <asp:Image ToolTip="" title='<%# DataBinder.Eval(Container.DataItem, "GenericField10").ToString() %>' ID="LaunchURLImageGen10" BorderWidth="0" runat="server" ImageUrl="/images/black-internet-16.png" Style="vertical-align: text-top;" />
                                         </a>
                                        <asp:Image ID="URLFillerGen10" BorderWidth="0" runat="server" ImageUrl="~/images/spacer.gif" Visible='<%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "True", "False") %>' title=""/>
                                        </ItemTemplate>   
                            </telerik:GridTemplateColumn>

                            <telerik:GridTemplateColumn DataField="GenericField10" UniqueName="GenericField10URL2" SortExpression="GenericField10" HeaderText="Field 10" DataType="System.String" AutoPostBackOnFilter="true">
                                <ItemTemplate>
                                            <a href="javascript: MM_openBrWindow('<%#HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("GenericField10"))).Replace("%", "%25"))%>');" class="GridHyperlink" onmouseover="status=''; return true;">
                                                <%#IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField10")))%></a>
                                        </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridDateTimeColumn DataField="GenericField10" AutoPostBackOnFilter="true" UniqueName="GenericField10Date" SortExpression="GenericField10" HeaderText="Field 10" DataType="System.DateTime" ConvertEmptyStringToNull="true" ItemStyle-Width="140px" HeaderStyle-Width="140px" FilterControlWidth="110px" />
                                        
                            <telerik:GridTemplateColumn DataField="AccountType" UniqueName="AccountType" SortExpression="AccountType" HeaderText="Account Type" DataType="System.String" AutoPostBackOnFilter="true" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" AllowFiltering="false">
                                <ItemTemplate>
                                            <asp:Image ID="AccountTypeImage" BorderWidth="0" runat="server" ImageUrl='<%#IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" + HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()))%>' Style="vertical-align: text-top;" title='<%# DataBinder.Eval(Container.DataItem, "AccountType").ToString() %>' />
                                        </ItemTemplate>
                            </telerik:GridTemplateColumn>

                            <telerik:GridTemplateColumn DataField="GenericField10" UniqueName="GenericField10URL3" SortExpression="GenericField10" HeaderText="Field 10" DataType="System.String" AutoPostBackOnFilter="true" HeaderStyle-HorizontalAlign="Center" ItemStyle-HorizontalAlign="Center" > 
                                <ItemTemplate>
                                         <a href="javascript: MM_openBrWindow('<%#HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("URL"))).Replace("%", "%25"))%>');" onmouseover="status=''; return true;" style="display: <%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block") %>;">
                                                <asp:Image title='<%# DataBinder.Eval(Container.DataItem, "URL").ToString() %>' ID="LaunchURLImage" BorderWidth="0" runat="server" ImageUrl="/images/black-internet-16.png" Style="vertical-align: text-top;" />
                                         </a>
                                        <asp:Image ID="URLFiller" BorderWidth="0" runat="server" ImageUrl="~/images/spacer.gif" Visible='<%# IIF(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False") %>' title=""/>
                                        </ItemTemplate>   
                            </telerik:GridTemplateColumn>


                            
                        </Columns>
                    </MasterTableView>

                </telerik:RadGrid><br />
    </div>

</asp:Content>
