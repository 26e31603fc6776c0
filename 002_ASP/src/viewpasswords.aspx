<%@ Page Language="vb" AutoEventWireup="false" MaintainScrollPositionOnPostback="true" CodeFile="viewpasswords.aspx.vb" Inherits="passwords_Shared_viewpasswords" %>
<!DOCTYPE html>
<html>
    <head runat="server" id="Head1">
       <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />
        <link href="~/App_Themes/Menu.Metro.css" rel="stylesheet" type="text/css" />
        <link href="~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css" rel="stylesheet" type="text/css" />
        <title ></title>
        <asp:Literal runat="server" id="litHead" />
        <telerik:RadCodeBlock runat="server">
        <style type="text/css">
            .Metro .actionBoxRight {
                background: url(<%=Telerik.Web.SkinRegistrar.GetWebResourceUrl(Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png")%>) repeat-x -5px 0px;
            }
        </style>
    </telerik:RadCodeBlock>
        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
<script type="text/javascript">

    var PasswordListID = '<%=Session("PasswordListID")%>';

            function pageLoad() {
                var $ = $telerik.$;


                //Place the focus on the search text box
                setTimeout(function () {
                    <%If Request.QueryString("QuickNav") <> "true" Then%> //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx
                    var comboBox = $find("<%= RadComboBox1.ClientID %>");
                    comboBox.focus();
                    <%End If%>
                    }, 100);
            }

            <%If Request.QueryString("RefreshTree") = "True" Then%>
                //Path is up to /defaultshell.aspx, down to /navshell.aspx, then down to /navigation/passwords.aspx
                window.parent.RefreshPasswordsTree('<%=Session("PasswordListID")%>');
            <%End If
              If Session("PassiveNode") = False AndAlso (Session("ShowTour") = True And Session("DisableGuidedTour") = "False") Then%>
                //Opening the tour popup window
                top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);

                <%End If%>

            //If the passed URL is for a Password Permalink, we need to open the Edit Popup screen as appropriate.
            var viewPasswordLink = '<%=HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword"))%>';
            if (viewPasswordLink == 'true') {
                var myQueryString = '<%= HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString())%>';
                var popupURL = '/passwords/shared/editpassword.aspx?' + myQueryString;
                OpenAddEditPasswordWindow(popupURL, 720, 550);
            }

           //Display the popup guide if we need to
           var ShowGuide = '<%: Session("ShowGuide")%>';
           if (ShowGuide == 'true') {
               //Open the OpenGuideOffPage() function on the page hosting the AJAX call
               top.OpenGuideOffPage('<%=Session("NavigatedFromAdministration")%>', '/passwords/shared/viewpasswords.aspx');
           }

<%=Session("NavigatedFromAdministration")%>

<%=RadAjaxManager1.ClientID%>

<%=RadAjaxManager1.ClientID%>

<%=RadAjaxManager1.ClientID%>").ajaxRequest(arg3);
    }

    function filterUserID(UserID) {
        var RecentActivity_Visible = '<%=Session("RecentActivity_Visible")%>

<%=RadAjaxManager1.ClientID%>

<%=Session("PasswordListID")%>

            <%If Session("AutoHidePasswords").ToString() <> "" Then%>
                timeOutValue = parseInt(<%=Session("AutoHidePasswords")%>) * 1000;
            <%End If
              If Session("AutoHidePasswordsComplexity").ToString() <> "" Then%>
<%=Session("AutoHidePasswordsComplexity")%>
            <%End If
              If Session("AutoHidePasswordsLength").ToString() <> "" Then%>
<%=Session("AutoHidePasswordsLength")%>
            <%End If%>

<%=Session("PasswordListID")%>
</script>
        </telerik:RadCodeBlock>
    </head>
<body>
    <form runat="server">
            <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>

                <telerik:RadFilter ID="RadFilter1" runat="server" FilterContainerID="RadGrid1" Visible="false"></telerik:RadFilter>

                <!-- This RadAjaxManager was first added because of the click of the "ClearFilterButton" which needed to toggle the visibility of the Cancel font -awesome icon.
                but because it validates the entries, it can't be updated via Ajax.  The work-around was to just create a RadAjaxManager1 again and then try to set the visibility
                of things when appropriate. -->
                <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" DefaultLoadingPanelID="RadAjaxLoadingPanelLeftNav">
                <ClientEvents OnRequestStart="onRequestStart" />
                <AjaxSettings>

                    <%--Update the password Grid1 anytime which is part of the "button-bar"--%>
                    <%--Update the RecentActivityPanel anytime which is part of the "Recent Activity" Pane--%>
                    <%--Update the PasswordAuditingFilter anytime which is part of thePassword Filter Graph--%>
                    <%--Update the graphStyle anytime which is the Highchart Theme for the Password Filter Graph --%>
                    <telerik:AjaxSetting AjaxControlID="RadAjaxManager1">
                        <UpdatedControls>
                           <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                           <telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" UpdatePanelRenderMode="Inline" />
                           <telerik:AjaxUpdatedControl ControlID="PasswordAuditingFilter" UpdatePanelRenderMode="Inline" />
                           <telerik:AjaxUpdatedControl ControlID="PasswordListTitle" UpdatePanelRenderMode="Inline" />
                           <telerik:AjaxUpdatedControl ControlID="graphStyle" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <%--Update Grids 1 & 2 anytime they select a different Column to display--%>
                    <telerik:AjaxSetting AjaxControlID="RadGrid1">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                            <telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <%--If the Column Selector Changes, then Update it (this was due to the combination of users who aren't Admins, but who have been
                        granted individual access to the Permissions/[Folder/Elem] dialog by Admins)--%>
                    <telerik:AjaxSetting AjaxControlID="PasswordColumnsListBox">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="PasswordColumnsListBox" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="ClearFilterButton">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="ClearFilterButton" UpdatePanelRenderMode="Inline" />
                            <telerik:AjaxUpdatedControl ControlID="RadGrid2" UpdatePanelRenderMode="Inline" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                     <telerik:AjaxSetting AjaxControlID="ClearFilterButton2">
                        <UpdatedControls>
                            <telerik:AjaxUpdatedControl ControlID="ClearFilterButton2" UpdatePanelRenderMode="Inline" />
                            <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>


                    <%--Update the passwords panel & Grid1 any time that something is Filtered/Grouped --%>
                    <telerik:AjaxSetting AjaxControlID="PasswordsPanel">
                        <UpdatedControls>
                           <telerik:AjaxUpdatedControl ControlID="RadGrid1" UpdatePanelRenderMode="Inline" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <%--Update Grids 1 & 2 whenever an Audit has been added.--%>
                     <telerik:AjaxSetting AjaxControlID="AddAuditLink">
                         <UpdatedControls>
                             <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                             <telerik:AjaxUpdatedControl ControlID="RadGrid2" />
                        </UpdatedControls>
                     </telerik:AjaxSetting>

                    <%--Update the "Recent Activity" pane anytime that the Mask/Unmasked Password button is clicked.--%>
                    <telerik:AjaxSetting AjaxControlID="MaskedPasswordButton">
                        <UpdatedControls>
                           <telerik:AjaxUpdatedControl ControlID="RadGrid2" />
                           <telerik:AjaxUpdatedControl ControlID="RecentActivityPanel" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="GetValueButton">
                        <UpdatedControls>
                           <telerik:AjaxUpdatedControl ControlID="TheValue" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                    <telerik:AjaxSetting AjaxControlID="ExportButton">
                        <UpdatedControls>
                           <telerik:AjaxUpdatedControl ControlID="RadGrid1" />
                        </UpdatedControls>
                    </telerik:AjaxSetting>

                   </AjaxSettings>
                </telerik:RadAjaxManager>

    <!-- Add the background shading which we will need -->
    <div id="shading">
    </div>
    </form>
</body>
</html>
