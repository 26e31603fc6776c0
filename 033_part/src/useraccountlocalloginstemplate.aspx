<%@ Page Language="VB" AutoEventWireup="false" CodeFile="importlocalaccounts.aspx.vb" Inherits="admin_users_importlocalaccounts" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server"><link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script type="text/javascript" src="/App_JScript/jquery-1.9.1.min.js"></script>
<script type="text/javascript" src="/App_JScript/cs_library-7623.min.js"></script>
    <title></title>
    <asp:Literal ID="litHead" runat="server"></asp:Literal>
    <script type="text/javascript" language="javascript">
        function openTemplate(sender, args) {

            document.location.href = 'useraccountlocalloginstemplate.csv';
            args.set_cancel(true);
        }

</script>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager runat="server" ID="RadScriptManager1" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <div id="outerPageContainer" class="outerPageContainer">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image2" ImageUrl="~/images/black-user-accounts-16.png" ImageAlign="Baseline" runat="server"/>
                Add a batch of user accounts from a CSV file<asp:Image ImageUrl="~/images/red-info-16.png" ImageAlign="TextTop" runat="server"/>
         </div>
<table border="0" cellpadding="5" cellspacing="10">
      <tr>
          <td class="padBottom">
              <p>This function allows you to add user accounts in bulk from a CSV file.  You must first generate a CSV template, complete the new CSV file, then perform the action of importing the CSV file.</p>
              <telerik:RadButton runat="server" ID="GenerateButton" Skin="Metro" Text="Generate CSV Template" AutoPostBack="false" CausesValidation="false" OnClientClicking="openTemplate"></telerik:RadButton><br /><br />
        <telerik:RadUpload ID="RadUpload1" ControlObjectsVisibility="None" OverwriteExistingFiles="true" runat="server" Skin="Metro" TargetFolder="~/upload" AllowedFileExtensions=".csv" />
            <asp:LinkButton ID="SubmitButton" CssClass="stLink2" runat="server" CausesValidation="false">Submit</asp:LinkButton>
            <asp:LinkButton ID="CancelButton" CssClass="stLink2" runat="server" CausesValidation="false">Cancel</asp:LinkButton>
          </td>
      </tr>
      <tr>
        <td>
          <asp:Repeater ID="repeaterResults" runat="server" Visible="false">
            <HeaderTemplate>
                <div class="title">Uploaded files in the target folder:</div>
            </HeaderTemplate>
            <ItemTemplate>
                <%#: DataBinder.Eval(Container.DataItem, "FileName") %>
                <%# DataBinder.Eval(Container.DataItem, "ContentLength").ToString() + " bytes" %> 
                <br />
            </ItemTemplate>
          </asp:Repeater>   
         <asp:Label ID="labelNoInvalidResults1" style="color:green;" Visible="false" runat="server">No invalid files</asp:Label>
        <asp:Repeater ID="repeaterInvalidResults1" runat="server" Visible="false">
                                <HeaderTemplate>
                                    Invalid files:<br>
                                </HeaderTemplate>
                                <ItemTemplate>
                                    File:
                                    <%#: DataBinder.Eval(Container.DataItem, "FileName") %>
                                    <br />
                                    File Size:
                                    <%# DataBinder.Eval(Container.DataItem, "ContentLength").ToString() + " bytes"%>
                                    <br />
                                    Mime-type:
                                    <%#: DataBinder.Eval(Container.DataItem, "ContentType").ToString()%>
                                    <br /><br />
                                </ItemTemplate>
        </asp:Repeater>
                             
        </td>
      </tr>
    </table>
        </div>
        </div>
        </div>
    </form>
</body>
</html>
