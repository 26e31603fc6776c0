Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Public Class passwords_shared_provideaccessreason_aspx
    Inherits Global.passwords_shared_provideaccessreason

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/provideaccessreason.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/provideaccessreason.aspx"
            dependencies(1) = "~/passwords/shared/provideaccessreason.aspx.vb"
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
        ctrl.SetAttribute("rel", "stylesheet")
        ctrl.SetAttribute("type", "text/css")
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
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(__w As HtmlTextWriter, parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 3525, False)
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            __w.Write(vbCrLf & "                top.frames['shell_frame'].refreshHomePageGrids('');" & vbCrLf & "            ")
        Else
            __w.Write(vbCrLf & "                top.frames['shell_frame'].refreshPasswordsGrid('');" & vbCrLf & "            ")
        End If
        Me.WriteUTF8ResourceString(__w, 3525, 393, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As HtmlLink = __BuildControl__control2()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControl__control3())
        parser.AddParsedSubObject(__BuildControllitHead())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3918, 481, True))
        parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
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
        ctrl.ControlID = "Hidden_Title"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Hidden_UserName"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Hidden_Description"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "AddAuditLink"
        ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(__ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
        __ctrl.Add(__BuildControl__control9())
        __ctrl.Add(__BuildControl__control10())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyClipboard"
        __BuildControl__control6(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(__ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        __ctrl.Add(__BuildControl__control5())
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
        ctrl.ImageUrl = "~/images/black-alert-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Access"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(__ctrl As Telerik.Web.UI.RadTabCollection)
        __ctrl.Add(__BuildControl__control12())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(567.0R, UnitType.Pixel)
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        __BuildControl__control11(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim ctrl As New Label()
        Label1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.Text = "Reason :"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReason() As TextBox
        Dim ctrl As New TextBox()
        Reason = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Reason"
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.SingleLine
        ctrl.MaxLength = 100
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { GotoShowPasswordButton(); return false; }")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As Label
        Dim ctrl As New Label()
        Label17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label17"
        ctrl.Text = "Password :"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As New TextBox()
        Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.CssClass = "floatLeft"
        ctrl.TextMode = TextBoxMode.Password
        ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim ctrl As New ImageButton()
        VisibilityButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VisibilityButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ToolTip = "Click to toggle password visibility"
        ctrl.TabIndex = 101
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        CopyClipboard = ctrl
        ctrl.ID = "CopyClipboard"
        ctrl.SetAttribute("class", "multiple")
        ctrl.SetAttribute("clipValue", "")
        ctrl.SetAttribute("commandargument", "Password¿Filler_So_Split_Works_In_Clipboard.js")
        ctrl.SetAttribute("passwordvalue", "")
        ctrl.SetAttribute("title", "Copy to clipboard")
        ctrl.SetAttribute("style", "margin-left: 5px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        PasswordPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 70px; vertical-align: top;"">" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlLabel17())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        parser.AddParsedSubObject(__BuildControlPassword())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4399, 332, True))
        parser.AddParsedSubObject(__BuildControlVisibilityButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>  " & vbCrLf & "                                        <td valign=""top"">" & vbCrLf & "                                            "))
        parser.AddParsedSubObject(__BuildControlCopyClipboard())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4731, 285, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordDetailsPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        PasswordDetailsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordDetailsPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5016, 311, True))
        parser.AddParsedSubObject(__BuildControlLabel1())
        parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                    <td style=""width: 410px;"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlReason())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & vbCrLf & "                <br />" & vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlPasswordPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                <br />" & vbCrLf & "            </div>" & vbCrLf & "            " & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.CssClass = "multiPage"
        ctrl.Width = New Unit(565.0R, UnitType.Pixel)
        ctrl.Height = New Unit(100.0R, UnitType.Pixel)
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Password Details Tab -->" & vbCrLf & "        " & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPasswordDetailsPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Password Details Tab -->" & vbCrLf & "       " & vbCrLf & "       "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        RadAjaxPanel1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxPanel1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""wrapper"" style=""text-align: left;"">" & vbCrLf & vbCrLf & "           "))
        parser.AddParsedSubObject(__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        </div>" & vbCrLf & "       "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowPasswordButton() As LinkButton
        Dim ctrl As New LinkButton()
        ShowPasswordButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowPasswordButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Retrieve Password"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As New LinkButton()
        CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "CancelButton();"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 30px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
        parser.AddParsedSubObject(__BuildControlImage2())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Provide Reason for Access</div> " & vbCrLf & "    <div class=""line"" style=""width: 250px;""></div>  " & vbCrLf & vbCrLf & "        Please provide a reason why you need to view or copy this Password.<br /><br /><br />" & vbCrLf & "        " & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlRadAjaxPanel1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     </div>" & vbCrLf & "            </div>" & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "         "))
        parser.AddParsedSubObject(__BuildControlShowPasswordButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
        parser.AddParsedSubObject(__BuildControlCancelButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div> " & vbCrLf & "     "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
        Dim ctrl As New CheckBox()
        PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
        Dim ctrl As New CheckBox()
        PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As TextBox
        Dim ctrl As New TextBox()
        MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As TextBox
        Dim ctrl As New TextBox()
        MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As CheckBox
        Dim ctrl As New CheckBox()
        LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As CheckBox
        Dim ctrl As New CheckBox()
        UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As CheckBox
        Dim ctrl As New CheckBox()
        NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As TextBox
        Dim ctrl As New TextBox()
        SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As CheckBox
        Dim ctrl As New CheckBox()
        IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As TextBox
        Dim ctrl As New TextBox()
        BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Dim ctrl As New TextBox()
        PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Dim ctrl As New TextBox()
        PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_PrefixAppendWords() As TextBox
        Dim ctrl As New TextBox()
        PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Dim ctrl As New TextBox()
        PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden_Title() As TextBox
        Dim ctrl As New TextBox()
        Hidden_Title = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hidden_Title"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden_UserName() As TextBox
        Dim ctrl As New TextBox()
        Hidden_UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hidden_UserName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden_Description() As TextBox
        Dim ctrl As New TextBox()
        Hidden_Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Hidden_Description"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        ctrl.SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidingClass() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidingClass = ctrl
        ctrl.ID = "hidingClass"
        ctrl.SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDomainorHostField() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        DomainorHostField = ctrl
        ctrl.ID = "DomainorHostField"
        ctrl.SetAttribute("type", "hidden")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlQueryADButton() As LinkButton
        Dim ctrl As New LinkButton()
        QueryADButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "QueryADButton"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStartSaveAndSync() As LinkButton
        Dim ctrl As New LinkButton()
        StartSaveAndSync = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StartSaveAndSync"
        ctrl.CausesValidation = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As LinkButton
        Dim ctrl As New LinkButton()
        AddAuditLink = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddAuditLink"
        ctrl.CausesValidation = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReason_RequiredFieldValidator() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        Reason_RequiredFieldValidator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Reason_RequiredFieldValidator"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ControlToValidate = "Reason"
        ctrl.ErrorMessage = "Reason is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As New ValidationSummary()
        ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        ctrl.SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "   <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute;"">" & vbCrLf & "   <tr>" & vbCrLf & "    <td valign=""top"">" & vbCrLf & vbCrLf & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <!-- Beginning Hidden Fields -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_IncludeAlphaSpecial())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_IncludeWordPhrases())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMinLength())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlMaxLength())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlLowerCaseChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlUpperCaseChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlNumberChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlIncludeHigherAlphaRatio())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlIncludeAmbiguousChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlIncludeSpecialChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlSpecialChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlIncludeBrackets())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlBracketChars())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_NumberOfWords())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_MaximumWordLength())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_PrefixAppendWords())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPG_SeparateWordsWith())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlHidden_Title())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlHidden_UserName())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlHidden_Description())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "        " & vbCrLf & "         <!-- AddAuditLink, in this instance, is only used to help display the popup message as we don't need to add an audit record to the database for copying a password to the clipboard. -->" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlhiddenPasswordField())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlhidingClass())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlDomainorHostField())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlQueryADButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlStartSaveAndSync())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlAddAuditLink())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlReason_RequiredFieldValidator())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlValidationSummary1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPopUpMessage())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As passwords_shared_provideaccessreason_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 149455838
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
