<%@ Page Language="VB" AutoEventWireup="false" CodeFile="databasesettings.aspx.vb" Inherits="setup_databasesettings" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
<script src="/App_JScript/jquery-1.9.1.min.js" type="text/javascript"></script>
    <title>Passwordstate</title><asp:Literal ID="litHead" runat="server"></asp:Literal>

<style type="text/css">

    .style1
    {
        width: 176px;
    }

    </style>
<telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">

    function pageLoad() {
        parent.goNav('Database Settings');
    }

    function testDatabaseSettings() {

        var multiPage = $find("<%=RadMultiPage1.ClientID%>");
        var selectedIndex = multiPage.get_selectedIndex();
        var connectionMode;

        if (selectedIndex == 0) {
            connectionMode = $find("<%=DatabaseServerName.ClientID%>").get_value() + "~" + $find("<%=InstanceName.ClientID%>").get_value() + "~" + $find("<%=SQLLoginName.ClientID%>").get_value() + "~" + $find("<%=Password.ClientID%>").get_value();
        }
        else {
            var radio = $get('<%= DBLocation.ClientID %>'),
                radioButtons = radio.getElementsByTagName('input'),
                selectedValue;

            for (var i = 0; i < radioButtons.length; i++) {
                if (radioButtons[i].checked)
                    selectedValue = radioButtons[i].value;
            }
            if (selectedValue == 0)
                connectionMode = $find("<%=DatabaseServerName2.ClientID%>").get_value() + "~" + $find("<%=InstanceName2.ClientID%>").get_value() + "~" + $find("<%=SQLLoginName2.ClientID%>").get_value() + "~" + $find("<%=Password2.ClientID%>").get_value() + "~" + $find("<%=DatabaseName.ClientID%>").get_value() + "~";
            else
                connectionMode = $find("<%=DatabaseServerName2.ClientID%>").get_value() + "~~" + $find("<%=SQLLoginName2.ClientID%>").get_value() + "~" + $find("<%=Password2.ClientID%>").get_value() + "~" + $find("<%=DatabaseName.ClientID%>").get_value() + "~";
        }

        document.getElementById('LoadingImage').style.display = "";
        $find("<%=StatusLabel.ClientID%>").set_text("Testing database connection...");

        $.ajax({
            url: "Services/SetupService.asmx/TestDatabaseConnection",
            type: "GET",
            data: { "connectionInfo": connectionMode, "selectedIndex": selectedIndex },
            success: function (result) {
                document.getElementById('LoadingImage').style.display = "none";

                if (result.Errors.length > 0) {
                    $find("<%=StatusLabel.ClientID%>").set_text(result.Errors[0]);
                    $find("<%=StatusLabel.ClientID%>").set_textForeColor = "#A80000";
                }
                else if (result.Warnings.length > 0) {
                    $find("<%=StatusLabel.ClientID%>").set_text(result.Warnings[0]);
                    $find("<%=StatusLabel.ClientID%>").set_textForeColor = "#A80000";
                }
                else if (result.Information.length > 0) {
                    $find("<%=StatusLabel.ClientID%>").set_text(result.Information[0]);
                    $find("<%=StatusLabel.ClientID%>").set_textForeColor = "green";

                    window.location.href = 'databasesettings_save.aspx?mode=' + selectedIndex + '&details=' + connectionMode + '&createdb=' + 0;
                }
            },
            error: function (msg) {
                $find("<%=StatusLabel.ClientID%>").set_text(msg.responseText);
                $find("<%=StatusLabel.ClientID%>").set_textForeColor = "#A80000";
                document.getElementById('LoadingImage').style.display = "none";
            }
        });

        return false;
    }


</script>
</telerik:RadCodeBlock>
</head>
<body class="helpBody">
    <form id="form1" runat="server">
     <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600" />
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadAjaxManager>
     <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" Height="100%" CssClass="mainPanel" style="overflow: auto;">
            <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image ID="Image1" runat="server" ImageUrl="~/images/black-database-16.png" ImageAlign="Baseline" /> Database Settings</div>
        <br />
        <asp:LinkButton ID="LinkButton1" runat="server" CssClass="stLink2" CausesValidation="false" OnClientClick="showHideConnectionProblems(); return false;">Possible Connection Failure Reasons.</asp:LinkButton>
        <div id="ConnectionFailureReasons" runat="server" style="display: none;">
            The connection test has failed for one of the following reasons:<br /><br />
                <ul style="padding-left:18px;">
                    <li><em>(SQL Server Only)</em> The Passwordstate Database must not exist on the SQL Server at the moment.</li>
                    <li><em>(SQL Server Only)</em> The SQL Account specified MUST have sufficient privileges to create the Passwordstate Database.  Please do not specify a Windows account here.</li>
                    <li><em>(SQL Server Only)</em> If your SQL Server has been installed with an Instance Name, then you need to specify it here.  By default, SQL Express installs with the Instance Name SQLExpress.
                    </li>
                    <li><em>(Both SQL Server & SQL Azure)</em> You must complete the connection string entirely as specified here.</li>
                    <li><em>(Both SQL Server & SQL Azure)</em> Your SQL Account specified here must have db_owner permissions.</li>
                </ul><br />
        </div>

        <br /><br />

        <strong>Please Note:</strong> Creating the database, and populating the tables with data, can take up to a minute to complete.
        <br /><br />

        <telerik:RadTabStrip ID="RadTabStrip1" runat="server" 
                Orientation="HorizontalTop" SelectedIndex="0" MultiPageID="RadMultiPage1" Skin="Metro" CausesValidation="false" Width="802px">
                <Tabs>
                    <telerik:RadTab Text="Create New Database" />
                    <telerik:RadTab Text="Connect to Blank Database" />
                    <telerik:RadTab Text="Database Creation Log" />
                </Tabs>
        </telerik:RadTabStrip>
        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->
        <telerik:RadMultiPage ID="RadMultiPage1" runat="server" SelectedIndex="0" Width="800px" CssClass="multiPage">
        
            <!-- Beginning of Create New Database Tab -->
            <telerik:RadPageView ID="CreateNewDatabase" runat="server">
                <div style="padding: 10px;">
                <br />
                To create the Passwordstate database, on the SQL Server identified below, please enter the credentials of an SQL Account that has sufficient privileges (such as sa) on the SQL Server to create the database.  This will create the blank database, set the appropriate permissions, populate the tables, and create stored procedures required by Passwordstate.
                    <br /><br />
                      <table border="0" cellspacing="1" cellpadding="1">
                    <tr>
                        <td class="style1">SQL Server:</td>
                        <td width="100%">
                          <asp:TextBox ID="DatabaseServerName" runat="server" Width="400px"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image3" runat="server" ImageUrl="~/images/viewguide.png" 
                            ImageAlign="AbsMiddle" ToolTip="The name of the server hosting your SQL Database" />
                        </td>
                    </tr>
                      <tr>
                        <td>Instance Name:</td>
                        <td colspan="3">
                           <asp:TextBox ID="InstanceName" runat="server" Width="400px" AutoPostBack="false"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image2" runat="server" ImageUrl="~/images/viewguide.png"  
                           ImageAlign="AbsMiddle" ToolTip="If your SQL Server has been installed with an Instance Name, then you need to specify it here. By default, SQL Express installs with the Instance Name SQLExpress." />
                        </td>
                    </tr>
                      <tr>
                        <td>SQL <b>admin</b> Login Name:</td>
                        <td colspan="3">
                            <asp:TextBox ID="SQLLoginName" runat="server" Width="400px" Text="sa"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image4" runat="server" ImageUrl="~/images/viewguide.png" 
                              ImageAlign="AbsMiddle" ToolTip="You must specify an SQL Account with sufficient privileges to create a new database. Please do not specify a Windows account here." />
                        </td>
                    </tr>
                      <tr>
                        <td><asp:Image ID="Image5" runat="server" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" /> Password:</td>
                        <td colspan="3">
                            <asp:TextBox ID="Password" runat="server" Width="400px" TextMode="Password" AutoCompleteType="Disabled" autocomplete="off"></asp:TextBox>
                        </td>
                    </tr>
                </table>        

                </div>
            </telerik:RadPageView>
            <!-- End of Create New Database Tab -->

            <!-- Beginning of Connect to Existing Database Tab -->
            <telerik:RadPageView ID="ConnectToExistingDatabase" runat="server">
                <div style="padding: 10px;">
                <br />
                To connect to a blank database you have manually created yourself, please specify details below as appropriate.
                    <br /><br />
                    <asp:Image ID="Image10" runat="server" ImageUrl="~/images/red-info-16.png" ImageAlign="AbsBottom" /> Where is your SQL Database hosted?<br />
                    <asp:RadioButtonList ID="DBLocation" RepeatDirection="Horizontal" runat="server">
                            <asp:ListItem Value="0" Selected="True" Text="Internal"></asp:ListItem>
                            <asp:ListItem Value="1" Text="Microsoft Azure"></asp:ListItem>
                            <asp:ListItem Value="2" Text="Amazon RDS"></asp:ListItem>
                    </asp:RadioButtonList>
                    <br /><br />
                    <table border="0" cellspacing="1" cellpadding="1">
                    <tr>
                        <td class="style1">SQL Server/Instance:</td>
                        <td width="100%">
                          <asp:TextBox ID="DatabaseServerName2" runat="server" Width="400px"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image6" runat="server" ImageUrl="~/images/viewguide.png" 
                            ImageAlign="AbsMiddle" ToolTip="The name of the server hosting your SQL Database" />
                        </td>
                    </tr>
                      <tr>
                        <td>Instance Name:</td>
                        <td colspan="3">
                           <asp:TextBox ID="InstanceName2" runat="server" Width="400px" AutoPostBack="false"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image7" runat="server" ImageUrl="~/images/viewguide.png"  
                           ImageAlign="AbsMiddle" ToolTip="If your SQL Server has been installed with an Instance Name, then you need to specify it here. By default, SQL Express installs with the Instance Name SQLExpress." />
                        </td>
                    </tr>
                      <tr>
                        <td>Database Name:</td>
                        <td colspan="3">
                           <asp:TextBox ID="DatabaseName" runat="server" Width="400px" Text="passwordstate"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image8" runat="server" ImageUrl="~/images/viewguide.png"  
                           ImageAlign="AbsMiddle" ToolTip="Enter the name of the empty database you wish to connect to." />
                        </td>
                    </tr>
                      <tr>
                        <td>SQL <b>DB_Owner</b> Login Name:</td>
                        <td colspan="3">
                           <asp:TextBox ID="SQLLoginName2" runat="server" Width="400px" Text="passwordstate_user"></asp:TextBox>&nbsp;
                          <asp:Image ID="Image9" runat="server" ImageUrl="~/images/viewguide.png"  
                           ImageAlign="AbsMiddle" ToolTip="This SQL Account must have db_owner rights to the database you have manually created." />
                        </td>
                    </tr>
                      <tr>
                        <td>Password:</td>
                        <td colspan="3">
                           <asp:TextBox ID="Password2" runat="server" Width="400px" TextMode="Password" AutoCompleteType="Disabled" autocomplete="off"></asp:TextBox>
                        </td>
                    </tr>
                </table>        

                </div>
            </telerik:RadPageView>
            <!-- End of Connect to Existing Tab -->

            <!-- Beginning of Database Creation Log Tab -->
            <telerik:RadPageView ID="DatabaseCreationLog" runat="server">
                <div style="padding: 10px;">
                    Creation of the database will be logged below, including any errors which may be experienced.<br /><br /> 
                    <asp:TextBox ID="DebugLog" runat="server" Width="620px" Rows="14" TextMode="MultiLine" />
                </div>
            </telerik:RadPageView>
            <!-- End of Database Creation Log Tab -->


        </telerik:RadMultiPage>
        <!-- End of Content Area -->
        <br /><br />
        <!-- End of Content Area -->

        <br /><br />
        <table width="100%">
            <tr>
                <td>
                    <div style="text-align: left">
                        <asp:Label ID="StatusLabel" runat="server" Text="Not tested" style="float: left;"></asp:Label><img id="LoadingImage" src="/images/loading.gif" alt="" style="display: none; float: left; padding-left: 5px;" />
       </div></td>
       <td><div style="text-align: right">
        <asp:LinkButton ID="TestConnectionButton" runat="server" CausesValidation="false" Text="Test Connection" CssClass="stLink2" OnClientClick="return testDatabaseSettings()" ToolTip="Next button will be enabled after a successful Test Connection" />
        <asp:LinkButton ID="NextButton" runat="server" CssClass="stLink2" OnClientClick="DisableNextButton(); return false;">Next</asp:LinkButton>
        </div></td>
       </tr>
        </table>
      </td></tr>
    </table>   

    <br /><br />
       
        <!-- End of Content Area -->
        <br /><br />
        </div>
            </div>
        </telerik:RadAjaxPanel>
        </div>
    </form>
</body>
</html>
