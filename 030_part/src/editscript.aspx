<%@ Page Language="VB" AutoEventWireup="false" CodeFile="editscript.aspx.vb" Inherits="passwords_scripts_editscript" ValidateRequest="false" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">

    <link href="~/App_Themes/stylesheet-7721.css" rel="stylesheet" type="text/css" />

    <!-- tiny_mce -->
    <script type="text/javascript" src="../../tiny_mce/tinymce.min.js"></script>

    <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">

        <script type="text/javascript">
            var passiveNode = '<%= Session("PassiveNode") %>';
            tinymce.init({
                selector: "textarea",
                height: 430,
                theme: "modern",
                menu: {},
                convert_fonts_to_spans: true,
                plugins: [
                    "advlist autolink lists link image charmap print preview anchor",
                    "searchreplace visualblocks code fullscreen",
                    "insertdatetime media table contextmenu paste imagetools"
                ],
                toolbar: "insertfile undo redo | fontselect formatselect fontsizeselect | bold italic underline strikethrough | alignleft aligncenter alignright alignjustify | bullist numlist outdent indent | forecolor backcolor | charmap lists hr | table link unlink anchor | code template | image media responsivefilemanager | pastetext removeformat searchreplace preview print fullscreen | cut copy paste",
                style_formats: [
                    { title: 'Headers', items: [
                        { title: 'h1', block: 'h1' },
                        { title: 'h2', block: 'h2' },
                        { title: 'h3', block: 'h3' },
                        { title: 'h4', block: 'h4' },
                        { title: 'h5', block: 'h5' },
                        { title: 'h6', block: 'h6' }
                    ] }
                ],
                image_caption: true,
                image_class_list: [
                    { title: 'Responsive', value: 'img-responsive' }
                ],
                file_browser_callback: function (field_name, url, type, win) {  tinyMCE.activeEditor.windowManager.open({ file: 'TinyMceFileUpload.aspx?type=' + type, title: 'File Upload', width: 520, height: 180, resizable: 'no', inline: 'yes', close_previous: 'no' }, { window: win, resizable: 'no', input: field_name }); return false; }, Promo_screenshots : function (field_name, url, type, win) {  tinyMCE.activeEditor.windowManager.open({ file: 'TinyMceFolderContents.aspx?type=' + type, title: 'Files', width: 940, height: 575, resizable: 'no', inline: 'yes', close_previous: 'no' }, { window: win, resizable: 'no', input: field_name }); return false; }
            });

        </script>

    <script type="text/javascript">
        function InsertVariable(sender, args) {
            var myeditor = tinyMCE.get("<%= ScriptVariables.ClientID %>");
            myeditor.insert(ScriptVariables.get_selectedItem().get_value());
        }
    </script>
    </telerik:RadCodeBlock>

    <title></title>

    <asp:Literal ID="litHead" runat="server" />

</head>
<body>
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" AsyncPostBackTimeout="3600" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
            <AjaxSettings>
                <telerik:AjaxSetting AjaxControlID="SaveButton">
                    <UpdatedControls>
                        <telerik:AjaxUpdatedControl ControlID="SaveButton" UpdatePanelRenderMode="Inline" />
                    </UpdatedControls>
                </telerik:AjaxSetting>
            </AjaxSettings>
        </telerik:RadAjaxManager>
        <div id="outerPageContainer" class="outerPageContainer">
            <telerik:RadAjaxPanel ID="MainPanel" runat="server" Width="100%" CssClass="mainPanel" Style="overflow: auto;">
                <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
                    <div id="paddingContainer" class="paddingContainer">
                        <div class="title">
                            <asp:Image ID="Image2" runat="server" ImageUrl="~/images/black-powershell-16.png" ImageAlign="Baseline" />
                            Edit and Insert Variables into the Script as required &nbsp;   
                            <telerik:RadComboBox ID="ScriptVariables" runat="server" Width="260px" Skin="Metro" MaxHeight="300px" OnClientSelectedIndexChanged="InsertVariable" style="padding-right: 5px;">    
                                <Items>
                                    <telerik:RadComboBoxItem runat="server" Text="Insert Variable" Value="" />
                                    <telerik:RadComboBoxItem runat="server" IsSeparator="true" CssClass="BaseColor" Text="Host and Dependency Fields" style="height: 16px !important;" />
                                    <telerik:RadComboBoxItem runat="server" Text="[HostName]" Value="[HostName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[SQLInstanceName]" Value="[SQLInstanceName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[ServiceName]" Value="[ServiceName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[DatabasePort]" Value="[DatabasePort]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[RemoteConnectionPort]" Value="[RemoteConnectionPort]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[DependencyName]" Value="[DependencyName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[PasswordstateBinFolderPath]" Value="[PasswordstateBinFolderPath]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[OperatingSystem]" Value="[OperatingSystem]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[PrivilegedAccountUserName]" Value="[PrivilegedAccountUserName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[PrivilegedAccountPassword]" Value="[PrivilegedAccountPassword]" />

                                    <telerik:RadComboBoxItem runat="server" IsSeparator="true" CssClass="BaseColor" Text="Password Fields" style="height: 16px !important;" />
                                    <telerik:RadComboBoxItem runat="server" Text="[Title]" Value="[Title]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[UserName]" Value="[UserName]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[OldPassword]" Value="[OldPassword]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[NewPassword]" Value="[NewPassword]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[URL]" Value="[URL]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField1]" Value="[GenericField1]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField2]" Value="[GenericField2]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField3]" Value="[GenericField3]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField4]" Value="[GenericField4]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField5]" Value="[GenericField5]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField6]" Value="[GenericField6]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField7]" Value="[GenericField7]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField8]" Value="[GenericField8]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField9]" Value="[GenericField9]" />
                                    <telerik:RadComboBoxItem runat="server" Text="[GenericField10]" Value="[GenericField10]" />
                                </Items>
                            </telerik:RadComboBox>
                            </div>
                            
                            <br /><br />

                            <div id="editor" runat="server"></div>   

                        </div>
                    </div>
                </div>
            </telerik:RadAjaxPanel>


        </div>
        
        <div class="popupFooter">
            <asp:Label ID="PermissionLabel" runat="server" Text="" Visible="false" ForeColor="#CC0033" />&nbsp;&nbsp;
            <asp:LinkButton runat="server" ID="SaveButton" CssClass="stLink2" Text="Save" OnClientClick="ProcessSave();" />
            <asp:LinkButton runat="server" ID="CancelButton" CssClass="stLink2" Text="Cancel" OnClientClick="CloseWindow();" style="margin-right: 25px;" />
        </div>

        <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
            <script type="text/javascript">

                function ProcessSave() {
                    var mySocialcontent = tinyMCE.get("editor");
                    mySocialcontent.setProgressState(1);
                    var html = mySocialcontent.getContent();

                    $('#UpdatedScript').val(html);

                    if ($('#ScriptName').val() != '')
                        return true;
                    else {
                        return false;
                    }
                }
                function CloseWindow() {
                    var oWnd = GetRadWindow();
                    oWnd.Close();
                    return false;

                }

                $(document).ready(function () {

                    if ($('#PermissionLabel').html() != "") {
                        var tinymceEditor = tinyMCE.get('editor');
                        tinymceEditor.setMode('readonly');
                        $("#SaveButton").css("display", "none");
                    }

                });

            </script>
        </telerik:RadCodeBlock>

        <asp:HiddenField ID="UpdatedScript" runat="server" />    
        <asp:TextBox ID="ScriptName" runat="server" style="display: none;" />
    </form>
</body>
</html>
