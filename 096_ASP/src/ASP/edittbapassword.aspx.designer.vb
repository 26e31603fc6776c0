Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class passwords_shared_edittbapassword_aspx
        Inherits Global.passwords_Shared_edittbapassword

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/edittbapassword.aspx"
            If Not passwords_shared_edittbapassword_aspx.__initialized Then
                passwords_shared_edittbapassword_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/edittbapassword.aspx"
                dependencies(1) = "~/passwords/shared/edittbapassword.aspx.vb"
                passwords_shared_edittbapassword_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                passwords_shared_edittbapassword_aspx.__initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control4))
            Return ctrl
        End Function

        Private Sub __Render__control4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(789, 5137, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = Me.__BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim styleBlock, scriptBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(link)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & vbTab))
            title = Me.__BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = Me.__BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styleBlock = Me.__BuildControl__control4()
            parser.AddParsedSubObject(styleBlock)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5926, 415, True))
            scriptBlock = Me.__BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(scriptBlock)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SaveButton"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(updatedControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "SaveButton"
            Me.__BuildControl__control7(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(setting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control5(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-view-members-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock3 = ctrl
            ctrl.ID = "RadCodeBlock3"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(7, vbTab) & "To modify the time based access, please use the appropriate options below.<br /><br />" & vbCrLf & StrDup(6, vbTab)))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/comment.png"
            ctrl.ToolTip = "You can specify time based access for the<br />selected Users, or Security Groups, by chosing <br />one of the options below."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As ListItem
            Dim item As New ListItem()
            item.Selected = True
            item.Value = "Expires_Never"
            item.Text = "Never"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As ListItem
            Dim item As New ListItem()
            item.Value = "Expires_In"
            item.Text = "In:"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As ListItem
            Dim item As New ListItem()
            item.Value = "Expires_At"
            item.Text = "At:"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As ListItemCollection)
            Dim neverItem As ListItem = Me.__BuildControl__control10()
            __ctrl.Add(neverItem)
            Dim inItem As ListItem = Me.__BuildControl__control11()
            __ctrl.Add(inItem)
            Dim atItem As ListItem = Me.__BuildControl__control12()
            __ctrl.Add(atItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTimeBasedRadioList() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            Me.TimeBasedRadioList = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TimeBasedRadioList"
            ctrl.RepeatDirection = RepeatDirection.Vertical
            ctrl.AutoPostBack = True
            ctrl.CellSpacing = 10
            Me.__BuildControl__control9(ctrl.Items)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_Expires_In_Days() As TextBox
            Dim ctrl As New TextBox()
            Me.TBA_Expires_In_Days = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_Expires_In_Days"
            ctrl.Width = New Unit(20.0, UnitType.Pixel)
            ctrl.MaxLength = 50
            ctrl.Text = "0"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_Expires_In_Hours() As TextBox
            Dim ctrl As New TextBox()
            Me.TBA_Expires_In_Hours = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_Expires_In_Hours"
            ctrl.Width = New Unit(20.0, UnitType.Pixel)
            ctrl.MaxLength = 50
            ctrl.Text = "0"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_Expires_In_Minutes() As TextBox
            Dim ctrl As New TextBox()
            Me.TBA_Expires_In_Minutes = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_Expires_In_Minutes"
            ctrl.Width = New Unit(20.0, UnitType.Pixel)
            ctrl.MaxLength = 50
            ctrl.Text = "0"
            ctrl.Enabled = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel8() As Label
            Dim ctrl As New Label()
            Me.Label8 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label8"
            ctrl.Text = "Date:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
            __ctrl.ID = "DateEndPeriod"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_Expires_At_Date() As Telerik.Web.UI.RadDatePicker
            Dim ctrl As New Telerik.Web.UI.RadDatePicker()
            Me.TBA_Expires_At_Date = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_Expires_At_Date"
            ctrl.Width = New Unit(100.0, UnitType.Pixel)
            ctrl.Skin = "Metro"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            Me.__BuildControl__control13(ctrl.DateInput)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel10() As Label
            Dim ctrl As New Label()
            Me.Label10 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label10"
            ctrl.Text = "Time:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.RadDateInput)
            __ctrl.ID = "TimeEndPeriod"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_Expires_At_Time() As Telerik.Web.UI.RadTimePicker
            Dim ctrl As New Telerik.Web.UI.RadTimePicker()
            Me.TBA_Expires_At_Time = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_Expires_At_Time"
            CType(ctrl, Telerik.Web.UI.RadDatePicker).Width = New Unit(100.0, UnitType.Pixel)
            CType(ctrl, Telerik.Web.UI.RadDateTimePicker).Skin = "Metro"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            Me.__BuildControl__control14(CType(ctrl, Telerik.Web.UI.RadDatePicker).DateInput)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlResetPasswordAccessExpires() As CheckBox
            Dim ctrl As New CheckBox()
            Me.ResetPasswordAccessExpires = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ResetPasswordAccessExpires"
            ctrl.Text = "Automatically generate new Password when this access expires (uses the Password List's Password Generator options, and will execute any associated Password Reset Tasks if there are any)"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlResetPasswordAccessExpiresDIV() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.ResetPasswordAccessExpiresDIV = ctrl
            ctrl.ID = "ResetPasswordAccessExpiresDIV"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
            Dim resetCheckBox As CheckBox
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                 <br />" & vbCrLf & "                                 "))
            resetCheckBox = Me.__BuildControlResetPasswordAccessExpires()
            parser.AddParsedSubObject(resetCheckBox)
            parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & "                            "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As New Image()
            Me.Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/comment.png"
            ctrl.ToolTip = "You can choose to have the access<br />automatically removed as soon as a <br />user changes the password."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTBA_AccessExpiresOnPasswordChange() As CheckBox
            Dim ctrl As New CheckBox()
            Me.TBA_AccessExpiresOnPasswordChange = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "TBA_AccessExpiresOnPasswordChange"
            ctrl.Text = "Remove Access on Next Password Change"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlOnPasswordChangeFieldSet() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("fieldset")
            Me.OnPasswordChangeFieldSet = ctrl
            ctrl.ID = "OnPasswordChangeFieldSet"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 430px; height: 120px;")
            Dim commentImage As Image
            Dim expiresCheckBox As CheckBox
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(7, vbTab) & "<legend>Access Expires when Password Changes : "))
            commentImage = Me.__BuildControlImage3()
            parser.AddParsedSubObject(commentImage)
            parser.AddParsedSubObject(New LiteralControl("</legend>" & vbCrLf & StrDup(7, vbTab) & "<div style=""padding: 10px"">" & vbCrLf & StrDup(8, vbTab) & "If you would like to have the access removed on next Password change, please select this checkbox." & vbCrLf & StrDup(8, vbTab) & "<br /><br />" & vbCrLf & StrDup(8, vbTab)))
            expiresCheckBox = Me.__BuildControlTBA_AccessExpiresOnPasswordChange()
            parser.AddParsedSubObject(expiresCheckBox)
            parser.AddParsedSubObject(New LiteralControl("<br /><br />" & vbCrLf & StrDup(8, vbTab) & "<br /><br />" & vbCrLf & StrDup(7, vbTab) & "</div>" & vbCrLf & StrDup(6, vbTab)))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.Text = "Save"
            ctrl.CssClass = "stLink2"
            ctrl.OnClientClick = "initiateSave();"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.Text = "Cancel"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "Cancel_Clicked();"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 35px;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim timeLabel As Label
            Dim timePicker As Telerik.Web.UI.RadTimePicker
            Dim resetDiv, passwordChangeFieldSet As HtmlGenericControl
            Dim saveLink, cancelLink As LinkButton
            Dim introBlock As Telerik.Web.UI.RadCodeBlock
            Dim accessImage As Image
            Dim radioList As RadioButtonList
            Dim daysBox, hoursBox, minutesBox As TextBox
            Dim dateLabel As Label
            Dim datePicker As Telerik.Web.UI.RadDatePicker
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(100.0, UnitType.Percentage)
            ctrl.Height = New Unit(100.0, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            parser = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf & "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbTab & "<div class=""title"">"))
            titleImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;Modify Expiry Time</div> " & vbCrLf & vbTab & "<div class=""line"" style=""width: 220px;""></div>  " & vbCrLf & vbTab & vbTab & "<div style=""padding: 10px; padding-top: 25px;"">" & vbCrLf & StrDup(6, vbTab)))
            introBlock = Me.__BuildControlRadCodeBlock3()
            parser.AddParsedSubObject(introBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(6, vbTab) & " <fieldset style=""width: 430px;"">" & vbCrLf & StrDup(7, vbTab) & "<legend>Access Expires : "))
            accessImage = Me.__BuildControlImage1()
            parser.AddParsedSubObject(accessImage)
            parser.AddParsedSubObject(New LiteralControl("</legend>" & vbCrLf & vbCrLf & StrDup(7, vbTab) & "<table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & StrDup(7, vbTab) & "<tr>" & vbCrLf & StrDup(8, vbTab) & "<td>" & vbCrLf & StrDup(9, vbTab)))
            radioList = Me.__BuildControlTimeBasedRadioList()
            parser.AddParsedSubObject(radioList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(8, vbTab) & "</td>" & vbCrLf & StrDup(8, vbTab) & "<td style=""padding-top: 35px;"">" & vbCrLf & StrDup(9, vbTab) & "<table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & StrDup(9, vbTab) & "<tr>" & vbCrLf & StrDup(10, vbTab) & "<td>Days:</td>" & vbCrLf & StrDup(10, vbTab) & "<td style=""padding-left: 5px; padding-right: 5px;"">"))
            daysBox = Me.__BuildControlTBA_Expires_In_Days()
            parser.AddParsedSubObject(daysBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & StrDup(10, vbTab) & "<td>Hours:</td>" & vbCrLf & StrDup(10, vbTab) & "<td style=""padding-left: 5px; padding-right: 5px;"">"))
            hoursBox = Me.__BuildControlTBA_Expires_In_Hours()
            parser.AddParsedSubObject(hoursBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & StrDup(10, vbTab) & "<td>Minutes:</td>" & vbCrLf & StrDup(10, vbTab) & "<td style=""padding-left: 5px; padding-right: 5px;"">"))
            minutesBox = Me.__BuildControlTBA_Expires_In_Minutes()
            parser.AddParsedSubObject(minutesBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & StrDup(9, vbTab) & "</tr>" & vbCrLf & StrDup(9, vbTab) & "</table>" & vbCrLf & StrDup(8, vbTab) & "   <div style=""padding-top: 10px;""></div>" & vbCrLf & StrDup(9, vbTab)))
            dateLabel = Me.__BuildControlLabel8()
            parser.AddParsedSubObject(dateLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            datePicker = Me.__BuildControlTBA_Expires_At_Date()
            parser.AddParsedSubObject(datePicker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(9, vbTab)))
            timeLabel = Me.__BuildControlLabel10()
            parser.AddParsedSubObject(timeLabel)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
            timePicker = Me.__BuildControlTBA_Expires_At_Time()
            parser.AddParsedSubObject(timePicker)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(8, vbTab) & "</td>" & vbCrLf & StrDup(7, vbTab) & "</tr>" & vbCrLf & StrDup(7, vbTab) & "</table>" & vbCrLf & "                             "))
            resetDiv = Me.__BuildControlResetPasswordAccessExpiresDIV()
            parser.AddParsedSubObject(resetDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & StrDup(6, vbTab) & "</fieldset>  " & vbCrLf & StrDup(6, vbTab) & " <br />" & vbCrLf & StrDup(6, vbTab)))
            passwordChangeFieldSet = Me.__BuildControlOnPasswordChangeFieldSet()
            parser.AddParsedSubObject(passwordChangeFieldSet)
            parser.AddParsedSubObject(New LiteralControl("                             " & vbCrLf & StrDup(5, vbTab) & "</div>          " & vbCrLf & vbTab & " </div>" & vbCrLf & "            </div>" & vbCrLf & "     <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf & "        "))
            saveLink = Me.__BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbTab & vbCrLf & "        "))
            cancelLink = Me.__BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div> " & vbCrLf & vbCrLf & vbTab))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveChangesButton() As LinkButton
            Dim ctrl As New LinkButton()
            Me.SaveChangesButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveChangesButton"
            ctrl.Text = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim saveChangesLink As LinkButton
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            ajaxManager = Me.__BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf & "        "))
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "</div>" & vbCrLf & "    "))
            saveChangesLink = Me.__BuildControlSaveChangesButton()
            parser.AddParsedSubObject(saveChangesLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_edittbapassword_aspx)
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & vbTab))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(passwords_shared_edittbapassword_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(passwords_shared_edittbapassword_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -191754313
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
