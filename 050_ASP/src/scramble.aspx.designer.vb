Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Public Class logins_forms_scramble_aspx
        Inherits Global.logins_forms_scramble

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/logins/forms/scramble.aspx"
            If (logins_forms_scramble_aspx.__initialized = False) Then
                logins_forms_scramble_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies() As String
                ReDim dependencies(1)
                dependencies(0) = "~/logins/forms/scramble.aspx"
                dependencies(1) = "~/logins/forms/scramble.aspx.vb"
                logins_forms_scramble_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                logins_forms_scramble_aspx.__initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            __ctrl.Href = "~/images/favicon.ico"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink
            __ctrl = New HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control4() As HtmlTitle
            Dim __ctrl As HtmlTitle
            __ctrl = New HtmlTitle()
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControllitHead() As Literal
            Dim __ctrl As Literal
            __ctrl = New Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As Telerik.Web.UI.RadCodeBlock
            __ctrl = New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            CType(__ctrl, Control).ID = "RadCodeBlock1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 256, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim __ctrl As HtmlHead
            __ctrl = New HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlLink = Me.__BuildControl__control2()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As HtmlLink = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            Dim __ctrl3 As HtmlTitle = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Literal = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(256, 1278, True))
            Dim __ctrl5 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl5)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As Telerik.Web.UI.RadScriptManager
            __ctrl = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            CType(__ctrl, Control).ID = "RadScriptManager1"
            CType(__ctrl, ScriptManager).AsyncPostBackTimeout = 3600
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlTimer1() As Global.System.Web.UI.Timer
            Dim __ctrl As Global.System.Web.UI.Timer
            __ctrl = New Global.System.Web.UI.Timer()
            Me.Timer1 = __ctrl
            __ctrl.ID = "Timer1"
            __ctrl.Interval = 1000
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlTimer2() As Global.System.Web.UI.Timer
            Dim __ctrl As Global.System.Web.UI.Timer
            __ctrl = New Global.System.Web.UI.Timer()
            Me.Timer2 = __ctrl
            __ctrl.ID = "Timer2"
            __ctrl.Interval = 1000
            __ctrl.Enabled = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GeneratePinNoButton"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting
            __ctrl = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GeneratePinNoButton"
            Me.__BuildControl__control7(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GeneratePinNoButton"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl2)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting
            __ctrl = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "Timer1"
            Me.__BuildControl__control11(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting
            __ctrl = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "Timer2"
            Me.__BuildControl__control15(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting
            __ctrl = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "LogonButton"
            Me.__BuildControl__control18(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As Telerik.Web.UI.AjaxUpdatedControl
            __ctrl = New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "StatusLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As Telerik.Web.UI.AjaxSetting
            __ctrl = New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "PinNo"
            Me.__BuildControl__control21(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControl__control5(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl5)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim __ctrl As Telerik.Web.UI.RadAjaxManager
            __ctrl = New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = __ctrl
            CType(__ctrl, Control).ApplyStyleSheetSkin(Me)
            CType(__ctrl, Control).ID = "RadAjaxManager1"
            CType(__ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Me.__BuildControl__control5(__ctrl.AjaxSettings)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlDialogTitleLabel() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.DialogTitleLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "DialogTitleLabel"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLogo() As HtmlImage
            Dim __ctrl As HtmlImage
            __ctrl = New HtmlImage()
            Me.Logo = __ctrl
            __ctrl.ID = "Logo"
            __ctrl.Src = "/images/logos/dialog_logo.png"
            __ctrl.Alt = ""
            __ctrl.Border = 0
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlPinNo() As TextBox
            Dim __ctrl As TextBox
            __ctrl = New TextBox()
            Me.PinNo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PinNo"
            __ctrl.Width = New Unit(220, UnitType.Pixel)
            __ctrl.TextMode = TextBoxMode.Password
            __ctrl.AutoCompleteType = AutoCompleteType.Disabled
            CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { clickLogonButton(); return false; }")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLogonButton() As LinkButton
            Dim __ctrl As LinkButton
            __ctrl = New LinkButton()
            Me.LogonButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LogonButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.Text = "Logon"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber0() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number0 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number0"
            __ctrl.Text = "0"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter0() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter0 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter0"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber1() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number1"
            __ctrl.Text = "1"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter1() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter1"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber2() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number2"
            __ctrl.Text = "2"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter2() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter2 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter2"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber3() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number3"
            __ctrl.Text = "3"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter3() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter3 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter3"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber4() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number4 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number4"
            __ctrl.Text = "4"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter4() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter4 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter4"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber5() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number5 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number5"
            __ctrl.Text = "5"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter5() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter5 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter5"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber6() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number6 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number6"
            __ctrl.Text = "6"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter6() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter6 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter6"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber7() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number7"
            __ctrl.Text = "7"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter7() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter7 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter7"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber8() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number8 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number8"
            __ctrl.Text = "8"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter8() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter8 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter8"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlNumber9() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Number9 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Number9"
            __ctrl.Text = "9"
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            __ctrl.Height = New Unit(21, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLetter9() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.Letter9 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Letter9"
            __ctrl.Text = ""
            __ctrl.Font.Bold = True
            __ctrl.Font.Size = New FontUnit(New Unit(12, UnitType.Point))
            __ctrl.Width = New Unit(25, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlGeneratePinNoButton() As LinkButton
            Dim __ctrl As LinkButton
            __ctrl = New LinkButton()
            Me.GeneratePinNoButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "GeneratePinNoButton"
            __ctrl.CssClass = "homeLink"
            __ctrl.CausesValidation = False
            __ctrl.ToolTip = "Generate an initial ScramblePad Pin number for your account."
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl("Generate initial pin number"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlStatusLabel() As Label
            Dim __ctrl As Label
            __ctrl = New Label()
            Me.StatusLabel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "StatusLabel"
            __ctrl.Visible = True
            __ctrl.Text = ""
            __ctrl.Height = New Unit(15, UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlLogonButton2() As Telerik.Web.UI.RadButton
            Dim __ctrl As Telerik.Web.UI.RadButton
            __ctrl = New Telerik.Web.UI.RadButton()
            Me.LogonButton2 = __ctrl
            CType(__ctrl, Control).ApplyStyleSheetSkin(Me)
            CType(__ctrl, Control).ID = "LogonButton2"
            CType(__ctrl, Telerik.Web.UI.RadWebControl).Skin = "Metro"
            __ctrl.Text = "Logon"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm
            __ctrl = New HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim __ctrl1 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim __ctrl2 As Global.System.Web.UI.Timer = Me.__BuildControlTimer1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Dim __ctrl3 As Global.System.Web.UI.Timer = Me.__BuildControlTimer2()
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim __ctrl4 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1534, 518, True))
            Dim __ctrl5 As Label = Me.__BuildControlDialogTitleLabel()
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2052, 472, True))
            Dim __ctrl6 As HtmlImage = Me.__BuildControlLogo()
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2524, 921, True))
            Dim __ctrl7 As TextBox = Me.__BuildControlPinNo()
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                    <td>"))
            Dim __ctrl8 As LinkButton = Me.__BuildControlLogonButton()
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3445, 564, True))
            Dim __ctrl9 As Label = Me.__BuildControlNumber0()
            __parser.AddParsedSubObject(__ctrl9)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl10 As Label = Me.__BuildControlLetter0()
            __parser.AddParsedSubObject(__ctrl10)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl11 As Label = Me.__BuildControlNumber1()
            __parser.AddParsedSubObject(__ctrl11)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl12 As Label = Me.__BuildControlLetter1()
            __parser.AddParsedSubObject(__ctrl12)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl13 As Label = Me.__BuildControlNumber2()
            __parser.AddParsedSubObject(__ctrl13)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl14 As Label = Me.__BuildControlLetter2()
            __parser.AddParsedSubObject(__ctrl14)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl15 As Label = Me.__BuildControlNumber3()
            __parser.AddParsedSubObject(__ctrl15)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl16 As Label = Me.__BuildControlLetter3()
            __parser.AddParsedSubObject(__ctrl16)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl17 As Label = Me.__BuildControlNumber4()
            __parser.AddParsedSubObject(__ctrl17)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl18 As Label = Me.__BuildControlLetter4()
            __parser.AddParsedSubObject(__ctrl18)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl19 As Label = Me.__BuildControlNumber5()
            __parser.AddParsedSubObject(__ctrl19)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl20 As Label = Me.__BuildControlLetter5()
            __parser.AddParsedSubObject(__ctrl20)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl21 As Label = Me.__BuildControlNumber6()
            __parser.AddParsedSubObject(__ctrl21)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl22 As Label = Me.__BuildControlLetter6()
            __parser.AddParsedSubObject(__ctrl22)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl23 As Label = Me.__BuildControlNumber7()
            __parser.AddParsedSubObject(__ctrl23)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl24 As Label = Me.__BuildControlLetter7()
            __parser.AddParsedSubObject(__ctrl24)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box1"">" & vbCrLf & "                                        "))
            Dim __ctrl25 As Label = Me.__BuildControlNumber8()
            __parser.AddParsedSubObject(__ctrl25)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl26 As Label = Me.__BuildControlLetter8()
            __parser.AddParsedSubObject(__ctrl26)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    <div class=""box2"">" & vbCrLf & "                                        "))
            Dim __ctrl27 As Label = Me.__BuildControlNumber9()
            __parser.AddParsedSubObject(__ctrl27)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Dim __ctrl28 As Label = Me.__BuildControlLetter9()
            __parser.AddParsedSubObject(__ctrl28)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4009, 307, True))
            Dim __ctrl29 As LinkButton = Me.__BuildControlGeneratePinNoButton()
            __parser.AddParsedSubObject(__ctrl29)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            Dim __ctrl30 As Label = Me.__BuildControlStatusLabel()
            __parser.AddParsedSubObject(__ctrl30)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & vbCrLf & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
            Dim __ctrl31 As Telerik.Web.UI.RadButton = Me.__BuildControlLogonButton2()
            __parser.AddParsedSubObject(__ctrl31)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Sub __BuildControlTree(ByVal __ctrl As logins_forms_scramble_aspx)
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim __ctrl1 As HtmlHead = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body class=""BaseColor"">" & vbCrLf))
            Dim __ctrl2 As HtmlForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(logins_forms_scramble_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(logins_forms_scramble_aspx.__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1519166820
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
