Option Strict On
Option Explicit On


Namespace ASP
Public Class selfdestructcreate_createmessage_aspx
    Inherits Global.selfdestructcreate_createmessage

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/selfdestructcreate/createmessage.aspx"
        If (Not __initialized) Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies() As String = New String(1) {}
            dependencies(0) = "~/selfdestructcreate/createmessage.aspx"
            dependencies(1) = "~/selfdestructcreate/createmessage.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal
        Dim __ctrl As New Global.System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 1914, True))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __link As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim __title As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim __literal As Global.System.Web.UI.WebControls.Literal
        Dim __codeBlock As Global.Telerik.Web.UI.RadCodeBlock
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__link)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        __title = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__title)
        __literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__literal)
        __codeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__codeBlock)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl As New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReason() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.Reason = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Reason"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(520.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.SingleLine
        __ctrl.MaxLength = 100
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReasonDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ReasonDiv = __ctrl
        __ctrl.ID = "ReasonDiv"
        __ctrl.Visible = False
        Dim __reason As Global.System.Web.UI.WebControls.TextBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    Reason: <span class=""requiredField"">*</span>&nbsp;"))
        __reason = Me.__BuildControlReason()
        __parser.AddParsedSubObject(__reason)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                    <span style=""padding-left: 63px;"">You must specify a Reason why you are sending this password record to another person.</span>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim __cssFile As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control5()
        __ctrl.Add(__cssFile)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As New Global.Telerik.Web.UI.RadEditor()
        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = Global.Telerik.Web.UI.EditorNewLineModes.P
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.OnClientLoad = "OnClientLoad"
        __ctrl.StripFormattingOnPaste = Global.Telerik.Web.UI.EditorStripFormattingOptions.All
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        Me.__BuildControl__control4(__ctrl.CssFiles)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Minutes"
        __ctrl.Font.Bold = True
        __ctrl.IsSeparator = True
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        __ctrl.BackColor = Global.System.Drawing.Color.White
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30 Minutes"
        __ctrl.Value = "30"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "60 Minutes"
        __ctrl.Value = "60"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hours"
        __ctrl.Font.Bold = True
        __ctrl.IsSeparator = True
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        __ctrl.BackColor = Global.System.Drawing.Color.White
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2 hours"
        __ctrl.Value = "120"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "4 hours"
        __ctrl.Value = "240"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "8 hours"
        __ctrl.Value = "480"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Days"
        __ctrl.Font.Bold = True
        __ctrl.IsSeparator = True
        __ctrl.ForeColor = Global.System.Drawing.Color.Black
        __ctrl.BackColor = Global.System.Drawing.Color.White
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1 day"
        __ctrl.Value = "1440"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2 days"
        __ctrl.Value = "2880"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3 days"
        __ctrl.Value = "4320"
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "7 days"
        __ctrl.Value = "10080"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14 days"
        __ctrl.Value = "20160"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control7()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control8()
        __ctrl.Add(__item2)
        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control9()
        __ctrl.Add(__item3)
        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control10()
        __ctrl.Add(__item4)
        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control11()
        __ctrl.Add(__item5)
        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control12()
        __ctrl.Add(__item6)
        Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control13()
        __ctrl.Add(__item7)
        Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control14()
        __ctrl.Add(__item8)
        Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control15()
        __ctrl.Add(__item9)
        Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control16()
        __ctrl.Add(__item10)
        Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control17()
        __ctrl.Add(__item11)
        Dim __item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control18()
        __ctrl.Add(__item12)
        Dim __item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control19()
        __ctrl.Add(__item13)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlExpiresAt() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.ExpiresAt = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpiresAt"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(120.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = False
        Me.__BuildControl__control6(__ctrl.Items)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Once"
        __ctrl.Value = "1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Twice"
        __ctrl.Value = "2"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3 Times"
        __ctrl.Value = "3"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control21()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control22()
        __ctrl.Add(__item2)
        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control23()
        __ctrl.Add(__item3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlNoViews() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.NoViews = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NoViews"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(120.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = False
        Me.__BuildControl__control20(__ctrl.Items)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCreateButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.CreateButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CreateButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Create Link"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.CloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Close"
        __ctrl.CausesValidation = False
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 32px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim __image As Global.System.Web.UI.WebControls.Image
        Dim __reasonDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __editor As Global.Telerik.Web.UI.RadEditor
        Dim __expiresAt As Global.Telerik.Web.UI.RadComboBox
        Dim __noViews As Global.Telerik.Web.UI.RadComboBox
        Dim __createButton As Global.System.Web.UI.WebControls.LinkButton
        Dim __closeButton As Global.System.Web.UI.WebControls.LinkButton
        Dim __parser As Global.System.Web.UI.IParserAccessor
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        __image = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__image)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1914, 382, True))
        __reasonDiv = Me.__BuildControlReasonDiv()
        __parser.AddParsedSubObject(__reasonDiv)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td>" & vbCrLf & "                    "))
        __editor = Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(__editor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "          <tr>" & vbCrLf & "              <td>" & vbCrLf & "                  <br />" & vbCrLf & "                  Automatically self-destruct this message if not viewed in:&nbsp;&nbsp;" & vbCrLf & "                  "))
        __expiresAt = Me.__BuildControlExpiresAt()
        __parser.AddParsedSubObject(__expiresAt)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                  <br /><br />" & vbCrLf & "              </td>" & vbCrLf & "          </tr>" & vbCrLf & "           <tr>" & vbCrLf & "              <td>" & vbCrLf & "                  Allow the self-destruct message to be viewed (x) times:&nbsp;&nbsp;" & vbCrLf & "                  "))
        __noViews = Me.__BuildControlNoViews()
        __parser.AddParsedSubObject(__noViews)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                  <br /><br />     " & vbCrLf & "              </td>" & vbCrLf & "          </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "          " & vbCrLf & "         <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "            "))
        __createButton = Me.__BuildControlCreateButton()
        __parser.AddParsedSubObject(__createButton)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __closeButton = Me.__BuildControlCloseButton()
        __parser.AddParsedSubObject(__closeButton)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div> " & vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __scriptManager As Global.Telerik.Web.UI.RadScriptManager
        Dim __ajaxManager As Global.Telerik.Web.UI.RadAjaxManager
        Dim __mainPanel As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __popUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __scriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__scriptManager)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ajaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ajaxManager)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
        __mainPanel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__mainPanel)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "         "))
        __popUpMessage = Me.__BuildControlPopUpMessage()
        __parser.AddParsedSubObject(__popUpMessage)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As selfdestructcreate_createmessage_aspx)
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __head As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __form As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        __head = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__head)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        __form = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__form)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -771910613
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
