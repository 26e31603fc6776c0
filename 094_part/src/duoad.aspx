<%@ Page language="vb" AutoEventWireup="false" CodeFile="duoad.aspx.vb" Inherits="logins_duoad" ValidateRequest="false" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
  <link rel="shortcut icon" href="~/images/favicon.ico" type="image/x-icon" />
  <link href="~/App_Themes/stylesheet-7721.css" type="text/css" rel="stylesheet" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server" />
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
    <script>
    </script>
    </telerik:RadCodeBlock>
</head>
<body class="BaseColor">
<form id="form1" runat="server">
<telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600">
    </telerik:RadScriptManager>
    <asp:Timer ID="Timer1" runat="server" interval="1000" Enabled="false"></asp:Timer>
    <asp:Timer ID="Timer2" runat="server" interval="5000" Enabled="false"></asp:Timer>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="Timer1">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="txid" />
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                    <telerik:AjaxUpdatedControl ControlID="Password" />
                    <telerik:AjaxUpdatedControl ControlID="SendPushButton"  UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Username"  UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="DeviceName"  UpdatePanelRenderMode="Inline" />              
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="Timer2">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="txid" />
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel" />
                    <telerik:AjaxUpdatedControl ControlID="Password" />
                    <telerik:AjaxUpdatedControl ControlID="SendPushButton"  UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Username"  UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="DeviceName"  UpdatePanelRenderMode="Inline" />              </UpdatedControls>
            </telerik:AjaxSetting>        
            <telerik:AjaxSetting AjaxControlID="SendPushButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="txid" />
                    <telerik:AjaxUpdatedControl ControlID="StatusLabel" />


                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
<asp:Label ID="DialogTitleLabel" runat="server"></asp:Label><br /><br /><br />
<img id="Logo" runat="server" src="/images/logos/dialog_logo.png" alt="" border="0" />
<asp:Label ID="LoginLabel" runat="server" Visible="true" Text="" Height="15px"></asp:Label><br />
<br />
                                <div id="ShowDomains" runat="server">
                                                <telerik:RadSearchBox 
                                                ID="UserID" 
                                                runat="server" 
                                                Skin="Metro"
                                                Width="337px"
                                                DropDownSettings-Height="300px"
                                                OnClientSearch="OnClientSearch"
                                                ShowSearchButton="False"
                                                SearchContext-ShowDefaultItem="False"
                                                ShowLoadingIcon="False"
                                                EnableAutoComplete="False">
                                            </telerik:RadSearchBox>
                                            </div>
                                            <div id="HideDomains" runat="server">
                                                <asp:TextBox ID="UserID2" runat="server" width="335px" TextMode="SingleLine"></asp:TextBox>
                                            </div>
                                            <asp:TextBox ID="Password" runat="server" width="335px" TextMode="Password" AutoCompleteType="Disabled" autocomplete="off" onkeydown="if (event.keyCode == 13) { SendPushButton_Click(); return false; }" />
                                            <asp:TextBox ID="Username" runat="server" width="335px" TextMode="SingleLine" onkeydown="if (event.keyCode == 13) { SendPushButton_Click(); return false; }" />
                                            <asp:TextBox ID="DeviceName" runat="server" width="248px" TextMode="SingleLine" onkeydown="if (event.keyCode == 13) { SendPushButton_Click(); return false; }" />
                                            <asp:LinkButton runat="server" ID="SendPushButton" CssClass="stLink2" Text="Send Push"></asp:LinkButton>
                                            <asp:Label ID="StatusLabel" runat="server" Visible="true" Text="" Height="15px">Status: Awaiting Login</asp:Label>
       <asp:TextBox ID="txid" style="display: none;" runat="server"></asp:TextBox>
    <asp:LinkButton runat="server" ID="SendPushButton2" CssClass="stLink2" Text="Send Push" style="display: none;"></asp:LinkButton>
</form>            
</body>
</html>
