Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class remotesessionlauncher_manuallaunchwithcredentials_aspx
        Inherits Global.remotesessionlauncher_manuallaunchwithcredentials

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/remotesessionlauncher/manuallaunchwithcredentials.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/remotesessionlauncher/manuallaunchwithcredentials.aspx"
                dependencies(1) = "~/remotesessionlauncher/manuallaunchwithcredentials.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 3213, True))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3213, 480, True))
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "UpdateHostButton"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RemoteConnectionType"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RemoteConnectionPortNumber"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RemoteConnectionParameters"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "HostName"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "HostID"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updateHostButton As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
            __ctrl.Add(updateHostButton)
            Dim connectionType As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control8()
            __ctrl.Add(connectionType)
            Dim portNumber As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control9()
            __ctrl.Add(portNumber)
            Dim parameters As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control10()
            __ctrl.Add(parameters)
            Dim hostNameControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control11()
            __ctrl.Add(hostNameControl)
            Dim hostIdControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
            __ctrl.Add(hostIdControl)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "QueryHostButton"
            __BuildControl__control6(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RemoteConnectionPortNumber"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim portNumber As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(portNumber)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RemoteConnectionType"
            __BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim querySetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
            __ctrl.Add(querySetting)
            Dim typeSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
            __ctrl.Add(typeSetting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            __BuildControl__control4(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-launcher-16.png"
            ctrl.ImageAlign = ImageAlign.NotSet
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionLabel() As Label
            Dim ctrl As New Label()
            DescriptionLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DescriptionLabel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim ctrl As New Label()
            Label4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label4"
            ctrl.Text = "Host Name"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                            <img src=""/images/black-hosts-12.png"" alt="""" style=""float:left;"" />&nbsp;" & vbCrLf & "                                            ")
            ctrl.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control18
            Return ctrl
        End Function

        Public Sub __DataBind__control18(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.SearchBox.DropDownItem = CType(target.BindingContainer, Telerik.Web.UI.SearchBox.DropDownItem)
            target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "CombinedHostName")), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control18()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.SearchBox.DropDownSettings)
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control17))
            __ctrl.Height = New Unit(150.0R, UnitType.Pixel)
            __ctrl.Width = New Unit(470.0R, UnitType.Pixel)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadSearchBox1() As Telerik.Web.UI.RadSearchBox
            Dim ctrl As New Telerik.Web.UI.RadSearchBox()
            RadSearchBox1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadSearchBox1"
            ctrl.Width = New Unit(470.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.MaxResultCount = 50
            ctrl.DropDownSettings.CssClass = "SearchWordWrap"
            Dim keyNames(1) As String
            keyNames(0) = "HostID"
            keyNames(1) = "HostName"
            ctrl.DataKeyNames = keyNames
            ctrl.OnClientSearch = "OnClientSearch"
            __BuildControl__control16(ctrl.DropDownSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel6() As Label
            Dim ctrl As New Label()
            Label6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label6"
            ctrl.Text = "Connection Type"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As ListItem
            Dim item As New ListItem()
            item.Value = "RDP"
            item.Selected = True
            item.Text = "RDP"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As ListItem
            Dim item As New ListItem()
            item.Value = "SSH"
            item.Text = "SSH"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As ListItem
            Dim item As New ListItem()
            item.Value = "Telnet"
            item.Text = "Telnet"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As ListItem
            Dim item As New ListItem()
            item.Value = "VNC"
            item.Text = "VNC"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As ListItemCollection)
            Dim rdpItem As ListItem = __BuildControl__control20()
            __ctrl.Add(rdpItem)
            Dim sshItem As ListItem = __BuildControl__control21()
            __ctrl.Add(sshItem)
            Dim telnetItem As ListItem = __BuildControl__control22()
            __ctrl.Add(telnetItem)
            Dim vncItem As ListItem = __BuildControl__control23()
            __ctrl.Add(vncItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteConnectionType() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            RemoteConnectionType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoteConnectionType"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ctrl.CausesValidation = False
            ctrl.AutoPostBack = True
            __BuildControl__control19(ctrl.Items)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel7() As Label
            Dim ctrl As New Label()
            Label7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label7"
            ctrl.Text = "Port Number"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteConnectionPortNumber() As TextBox
            Dim ctrl As New TextBox()
            RemoteConnectionPortNumber = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoteConnectionPortNumber"
            ctrl.Width = New Unit(470.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            ctrl.AutoPostBack = False
            ctrl.Text = "3389"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "Additional Parameters"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteConnectionParameters() As TextBox
            Dim ctrl As New TextBox()
            RemoteConnectionParameters = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoteConnectionParameters"
            ctrl.Width = New Unit(470.0R, UnitType.Pixel)
            ctrl.MaxLength = 500
            ctrl.AutoPostBack = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim ctrl As New Label()
            Label2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.Text = "Reason :"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlReason() As TextBox
            Dim ctrl As New TextBox()
            Reason = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Reason"
            ctrl.Width = New Unit(542.0R, UnitType.Pixel)
            ctrl.TextMode = TextBoxMode.SingleLine
            ctrl.MaxLength = 100
            CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { ProcessLaunch(); return false; }")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlProvideAccessReason() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ProvideAccessReason = ctrl
            ctrl.ID = "ProvideAccessReason"
            Dim reasonLabel As Label
            Dim reasonBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3693, 409, True))
            reasonLabel = __BuildControlLabel2()
            parser.AddParsedSubObject(reasonLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                        <td style=""width: 480px;"">" & vbCrLf & "                            "))
            reasonBox = __BuildControlReason()
            parser.AddParsedSubObject(reasonBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlManualCredentials() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            ManualCredentials = ctrl
            ctrl.ID = "ManualCredentials"
            Dim hostNameLabel As Label
            Dim searchBox As Telerik.Web.UI.RadSearchBox
            Dim connectionTypeLabel As Label
            Dim connectionTypeList As RadioButtonList
            Dim portNumberLabel As Label
            Dim portNumberBox As TextBox
            Dim parametersLabel As Label
            Dim parametersBox As TextBox
            Dim accessReason As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 135px;"">"))
            hostNameLabel = __BuildControlLabel4()
            parser.AddParsedSubObject(hostNameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">" & vbCrLf & "                        "))
            searchBox = __BuildControlRadSearchBox1()
            parser.AddParsedSubObject(searchBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 135px;"">"))
            connectionTypeLabel = __BuildControlLabel6()
            parser.AddParsedSubObject(connectionTypeLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">" & vbCrLf & "                        "))
            connectionTypeList = __BuildControlRemoteConnectionType()
            parser.AddParsedSubObject(connectionTypeList)
            parser.AddParsedSubObject(New LiteralControl("                                    " & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 135px; vertical-align: top;"">"))
            portNumberLabel = __BuildControlLabel7()
            parser.AddParsedSubObject(portNumberLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">" & vbCrLf & "                        "))
            portNumberBox = __BuildControlRemoteConnectionPortNumber()
            parser.AddParsedSubObject(portNumberBox)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td style=""height: 25px; width: 135px; vertical-align: top;"">"))
            parametersLabel = __BuildControlLabel1()
            parser.AddParsedSubObject(parametersLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""height: 25px;"">" & vbCrLf & "                        "))
            parametersBox = __BuildControlRemoteConnectionParameters()
            parser.AddParsedSubObject(parametersBox)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "                "))
            accessReason = __BuildControlProvideAccessReason()
            parser.AddParsedSubObject(accessReason)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLaunchButton() As LinkButton
            Dim ctrl As New LinkButton()
            LaunchButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LaunchButton"
            ctrl.Text = "Launch"
            ctrl.CssClass = "stLink2"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCloseButton() As LinkButton
            Dim ctrl As New LinkButton()
            CloseButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CloseButton"
            ctrl.Text = "Close"
            ctrl.CssClass = "stLink2"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 30px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.CssClass = "mainPanel"
            Dim titleImage As Image
            Dim descriptionLabelControl As Label
            Dim credentials As HtmlGenericControl
            Dim launchButtonControl, closeButtonControl As LinkButton
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Session Launcher</div> " & vbCrLf & "    <div class=""line"" style=""width: 260px;""></div>  " & vbCrLf & "        <div style=""padding: 10px; padding-top: 10px;"">" & vbCrLf & vbCrLf & "            "))
            descriptionLabelControl = __BuildControlDescriptionLabel()
            parser.AddParsedSubObject(descriptionLabelControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br /><br />" & vbCrLf & "            "))
            credentials = __BuildControlManualCredentials()
            parser.AddParsedSubObject(credentials)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "          " & vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "         "))
            launchButtonControl = __BuildControlLaunchButton()
            parser.AddParsedSubObject(launchButtonControl)
            parser.AddParsedSubObject(New LiteralControl(vbTab & vbCrLf & "         "))
            closeButtonControl = __BuildControlCloseButton()
            parser.AddParsedSubObject(closeButtonControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div> " & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteSessionAPIKey() As TextBox
            Dim ctrl As New TextBox()
            RemoteSessionAPIKey = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RemoteSessionAPIKey"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            PopUpMessage = ctrl
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHostID() As TextBox
            Dim ctrl As New TextBox()
            HostID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostID"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHostName() As TextBox
            Dim ctrl As New TextBox()
            HostName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostName"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlQueryHostButton() As LinkButton
            Dim ctrl As New LinkButton()
            QueryHostButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "QueryHostButton"
            ctrl.Text = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim apiKeyBox As TextBox
            Dim popUp As HtmlGenericControl
            Dim hostIdBox, hostNameBox As TextBox
            Dim queryButton As LinkButton
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "        "))
            apiKeyBox = __BuildControlRemoteSessionAPIKey()
            parser.AddParsedSubObject(apiKeyBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            popUp = __BuildControlPopUpMessage()
            parser.AddParsedSubObject(popUp)
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            hostIdBox = __BuildControlHostID()
            parser.AddParsedSubObject(hostIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            hostNameBox = __BuildControlHostName()
            parser.AddParsedSubObject(hostNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            queryButton = __BuildControlQueryHostButton()
            parser.AddParsedSubObject(queryButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As remotesessionlauncher_manuallaunchwithcredentials_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 611708965
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
