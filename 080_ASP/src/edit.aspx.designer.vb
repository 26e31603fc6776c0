Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Public Class admin_pstrength_edit_aspx
    Inherits Global.admin_pstrength_edit

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/admin/pstrength/edit.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/pstrength/edit.aspx"
            dependencies(1) = "~/admin/pstrength/edit.aspx.vb"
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
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As HtmlLink = New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As HtmlTitle = New HtmlTitle()
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As Literal = New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control2()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(link)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControl__control3())
        parser.AddParsedSubObject(Me.__BuildControllitHead())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 725, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager
        Dim ctrl As Global.Telerik.Web.UI.RadScriptManager = New Global.Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Global.Telerik.Web.UI.RadCodeBlock = New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(725, 1651, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MinimumLowerCaseCharacters"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control7())
        collection.Add(Me.__BuildControl__control8())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "MinimumLowerCaseCharacters"
        Me.__BuildControl__control6(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MinimumUpperCaseCharacters"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control11())
        collection.Add(Me.__BuildControl__control12())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "MinimumUpperCaseCharacters"
        Me.__BuildControl__control10(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MinimumNumericCharacters"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control15())
        collection.Add(Me.__BuildControl__control16())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "MinimumNumericCharacters"
        Me.__BuildControl__control14(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "MinimumSymbolCharacters"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control19())
        collection.Add(Me.__BuildControl__control20())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "MinimumSymbolCharacters"
        Me.__BuildControl__control18(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PreferredPasswordLength"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control23())
        collection.Add(Me.__BuildControl__control24())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "PreferredPasswordLength"
        Me.__BuildControl__control22(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RequiresUpperAndLowerCase"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control27())
        collection.Add(Me.__BuildControl__control28())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "RequiresUpperAndLowerCase"
        Me.__BuildControl__control26(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "LengthWeighting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control31())
        collection.Add(Me.__BuildControl__control32())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "LengthWeighting"
        Me.__BuildControl__control30(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "NumericWeighting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control35())
        collection.Add(Me.__BuildControl__control36())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "NumericWeighting"
        Me.__BuildControl__control34(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "CasingWeighting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control39())
        collection.Add(Me.__BuildControl__control40())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CasingWeighting"
        Me.__BuildControl__control38(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "SymbolWeighting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "Panel1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal collection As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        collection.Add(Me.__BuildControl__control43())
        collection.Add(Me.__BuildControl__control44())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.AjaxSetting
        Dim ctrl As Global.Telerik.Web.UI.AjaxSetting = New Global.Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "SymbolWeighting"
        Me.__BuildControl__control42(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal collection As Global.Telerik.Web.UI.AjaxSettingsCollection)
        collection.Add(Me.__BuildControl__control5())
        collection.Add(Me.__BuildControl__control9())
        collection.Add(Me.__BuildControl__control13())
        collection.Add(Me.__BuildControl__control17())
        collection.Add(Me.__BuildControl__control21())
        collection.Add(Me.__BuildControl__control25())
        collection.Add(Me.__BuildControl__control29())
        collection.Add(Me.__BuildControl__control33())
        collection.Add(Me.__BuildControl__control37())
        collection.Add(Me.__BuildControl__control41())
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control45(ByVal clientEvents As Global.Telerik.Web.UI.AjaxClientEvents)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxManager = New Global.Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(ctrl.AjaxSettings)
        Me.__BuildControl__control45(ctrl.ClientEvents)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As Image = New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-strength-policies-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Test Password Strength"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Policy Settings"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Calculation Weighting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal collection As Global.Telerik.Web.UI.RadTabCollection)
        collection.Add(Me.__BuildControl__control47())
        collection.Add(Me.__BuildControl__control48())
        collection.Add(Me.__BuildControl__control49())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Unit(702, UnitType.Pixel)
        Me.__BuildControl__control46(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Password"
        ctrl.Width = New Unit(300, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.SingleLine
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim ctrl As Global.AjaxControlToolkit.PasswordStrength = New Global.AjaxControlToolkit.PasswordStrength()
        Me.PasswordStrength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrength"
        ctrl.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.BelowRight
        ctrl.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        ctrl.HelpStatusLabelID = "StrengthHelpLabel"
        ctrl.PrefixText = New String(ChrW(160), 23)
        ctrl.TargetControlID = "Password"
        ctrl.TextStrengthDescriptionStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5"
        ctrl.TextStrengthDescriptions = ";;;;"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As Image = New Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/pstrength0_l.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        CType(ctrl, IAttributeAccessor).SetAttribute("CausesValidation", "false")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStrengthHelpLabel() As Label
        Dim ctrl As Label = New Label()
        Me.StrengthHelpLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StrengthHelpLabel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; height: 27px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordStrengthDiv = ctrl
        ctrl.ID = "PasswordStrengthDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "height: 27px; width: 100%; float: left; z-index: 10;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlImage3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        parser.AddParsedSubObject(Me.__BuildControlStrengthHelpLabel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTestPasswordStrengthPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.TestPasswordStrengthPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TestPasswordStrengthPage"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2376, 361, True))
        parser.AddParsedSubObject(Me.__BuildControlPassword())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(Me.__BuildControlPasswordStrength())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(Me.__BuildControlPasswordStrengthDiv())
        parser.AddParsedSubObject(New LiteralControl("                                                   " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPolicyName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.PolicyName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyName"
        ctrl.Width = New Unit(360, UnitType.Pixel)
        ctrl.MaxLength = 50
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPolicyDescription() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.PolicyDescription = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicyDescription"
        ctrl.Width = New Unit(360, UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinimumLowerCaseCharacters() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.MinimumLowerCaseCharacters = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinimumLowerCaseCharacters"
        ctrl.Width = New Unit(100, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinimumUpperCaseCharacters() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.MinimumUpperCaseCharacters = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinimumUpperCaseCharacters"
        ctrl.Width = New Unit(100, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinimumNumericCharacters() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.MinimumNumericCharacters = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinimumNumericCharacters"
        ctrl.Width = New Unit(100, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMinimumSymbolCharacters() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.MinimumSymbolCharacters = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinimumSymbolCharacters"
        ctrl.Width = New Unit(100, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPreferredPasswordLength() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.PreferredPasswordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreferredPasswordLength"
        ctrl.Width = New Unit(100, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As ListItem
        Dim ctrl As ListItem = New ListItem()
        ctrl.Value = "True"
        ctrl.Selected = True
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As ListItem
        Dim ctrl As ListItem = New ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal collection As ListItemCollection)
        collection.Add(Me.__BuildControl__control51())
        collection.Add(Me.__BuildControl__control52())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiresUpperAndLowerCase() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        Me.RequiresUpperAndLowerCase = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiresUpperAndLowerCase"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        Me.__BuildControl__control50(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBalloonHelp1() As Image
        Dim ctrl As Image = New Image()
        Me.BalloonHelp1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BalloonHelp1"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.ToolTip = "This is used for reporting purposes to gauge if the Password List is meeting the desginated Password Strength Compliance"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Very Poor"
        ctrl.Value = "0"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Weak"
        ctrl.Value = "1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Average"
        ctrl.Value = "2"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Strong"
        ctrl.Value = "3"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Excellent"
        ctrl.Value = "4"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal collection As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        collection.Add(Me.__BuildControl__control54())
        collection.Add(Me.__BuildControl__control55())
        collection.Add(Me.__BuildControl__control56())
        collection.Add(Me.__BuildControl__control57())
        collection.Add(Me.__BuildControl__control58())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthCompliance() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordStrengthCompliance = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthCompliance"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225, UnitType.Pixel)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control53(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBalloonHelp2() As Image
        Dim ctrl As Image = New Image()
        Me.BalloonHelp2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BalloonHelp2"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        ctrl.ToolTip = "If this option is set to true and the password does not meet the 'Password Strength Compliance' value, users will not be able to save the record."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As ListItem
        Dim ctrl As ListItem = New ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As ListItem
        Dim ctrl As ListItem = New ListItem()
        ctrl.Value = "False"
        ctrl.Selected = True
        ctrl.Text = "No"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control59(ByVal collection As ListItemCollection)
        collection.Add(Me.__BuildControl__control60())
        collection.Add(Me.__BuildControl__control61())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlComplianceMandatory() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        Me.ComplianceMandatory = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ComplianceMandatory"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        Me.__BuildControl__control59(ctrl.Items)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPolicySettings() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PolicySettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PolicySettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; z-index: 100; background-color: White;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2737, 585, True))
        parser.AddParsedSubObject(Me.__BuildControlPolicyName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3322, 395, True))
        parser.AddParsedSubObject(Me.__BuildControlPolicyDescription())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3717, 442, True))
        parser.AddParsedSubObject(Me.__BuildControlMinimumLowerCaseCharacters())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4159, 442, True))
        parser.AddParsedSubObject(Me.__BuildControlMinimumUpperCaseCharacters())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4601, 440, True))
        parser.AddParsedSubObject(Me.__BuildControlMinimumNumericCharacters())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5041, 439, True))
        parser.AddParsedSubObject(Me.__BuildControlMinimumSymbolCharacters())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5480, 438, True))
        parser.AddParsedSubObject(Me.__BuildControlPreferredPasswordLength())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5918, 470, True))
        parser.AddParsedSubObject(Me.__BuildControlRequiresUpperAndLowerCase())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6388, 308, True))
        parser.AddParsedSubObject(Me.__BuildControlBalloonHelp1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                <td class=""style3"">" & vbCrLf & "                                    :</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
        parser.AddParsedSubObject(Me.__BuildControlPasswordStrengthCompliance())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6696, 302, True))
        parser.AddParsedSubObject(Me.__BuildControlBalloonHelp2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                <td class=""style3"">" & vbCrLf & "                                    :</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                "))
        parser.AddParsedSubObject(Me.__BuildControlComplianceMandatory())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthWeighting() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.LengthWeighting = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthWeighting"
        ctrl.Width = New Unit(220, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericWeighting() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.NumericWeighting = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumericWeighting"
        ctrl.Width = New Unit(220, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCasingWeighting() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.CasingWeighting = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CasingWeighting"
        ctrl.Width = New Unit(220, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSymbolWeighting() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.SymbolWeighting = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SymbolWeighting"
        ctrl.Width = New Unit(220, UnitType.Pixel)
        ctrl.MaxLength = 100
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCalculationWeightingPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.CalculationWeightingPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CalculationWeightingPage"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; z-index: 100; background-color: White;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6998, 749, True))
        parser.AddParsedSubObject(Me.__BuildControlLengthWeighting())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7747, 430, True))
        parser.AddParsedSubObject(Me.__BuildControlNumericWeighting())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8177, 429, True))
        parser.AddParsedSubObject(Me.__BuildControlCasingWeighting())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8606, 429, True))
        parser.AddParsedSubObject(Me.__BuildControlSymbolWeighting())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New Unit(700, UnitType.Pixel)
        ctrl.Height = New Unit(350, UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- Beginning of Test Password Strength Tab -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlTestPasswordStrengthPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Test Password Strength Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Policy Settings Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab) -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlPolicySettings())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Policy Settings Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Calculation Weighting Tab (need background White and style settings so ajaxToolkit:PasswordStrength doesn't show cross tab) -->" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlCalculationWeightingPage())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Calculation Weighting Tab -->" & vbCrLf & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Save"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        Me.CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ctrl.ControlToValidate = "MinimumLowerCaseCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Minimum Lower Case Characters is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "MinimumUpperCaseCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Minimum Upper Case Characters is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator3"
        ctrl.ControlToValidate = "MinimumNumericCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Minimum Numeric Characters is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ctrl.ControlToValidate = "MinimumSymbolCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Minimum Symbol Characters is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ctrl.ControlToValidate = "PreferredPasswordLength"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Preferred Password Length is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator6"
        ctrl.ControlToValidate = "LengthWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Length Weighting is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator7"
        ctrl.ControlToValidate = "NumericWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Numeric Weighting is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator8"
        ctrl.ControlToValidate = "CasingWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Casing Weighting is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator9() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator9"
        ctrl.ControlToValidate = "SymbolWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Symbol Weighting is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator10() As RequiredFieldValidator
        Dim ctrl As RequiredFieldValidator = New RequiredFieldValidator()
        Me.RequiredFieldValidator10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator10"
        ctrl.ControlToValidate = "PolicyName"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Policy Name is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCustomValidator1() As CustomValidator
        Dim ctrl As CustomValidator = New CustomValidator()
        Me.CustomValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CustomValidator1"
        ctrl.EnableClientScript = True
        ctrl.ClientValidationFunction = "total_calculation_weightings"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Calculation Weighting must total 100."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "MinimumLowerCaseCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Minimum Lower Case Characters field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator2"
        ctrl.ControlToValidate = "MinimumUpperCaseCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Minimum Upper Case Characters field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator3"
        ctrl.ControlToValidate = "MinimumNumericCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Minimum Numeric Characters field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator4"
        ctrl.ControlToValidate = "MinimumSymbolCharacters"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Minimum Symbol Characters field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator5"
        ctrl.ControlToValidate = "PreferredPasswordLength"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "^[1-9]+[0-9]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Preferred Password Length field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator6"
        ctrl.ControlToValidate = "LengthWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Length Weighting field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator7"
        ctrl.ControlToValidate = "NumericWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Numeric Weighting field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator8"
        ctrl.ControlToValidate = "CasingWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Casing Weighting field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
        Dim ctrl As RegularExpressionValidator = New RegularExpressionValidator()
        Me.RegularExpressionValidator9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator9"
        ctrl.ControlToValidate = "SymbolWeighting"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Symbol Weighting field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim ctrl As ValidationSummary = New ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Unit(67, UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100, UnitType.Percentage)
        ctrl.Height = New Unit(100, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: hidden;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "             <div class=""title"">"))
        parser.AddParsedSubObject(Me.__BuildControlImage2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9035, 441, True))
        parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9476, 325, True))
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                      " & vbCrLf & "        " & vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 702px; padding-top: 8px;"">" & vbCrLf & "                <tr><td align=""right"">" & vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlSaveButton())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        parser.AddParsedSubObject(Me.__BuildControlCancelButton())
        parser.AddParsedSubObject(New LiteralControl("                    " & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator5())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator6())
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator7())
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator8())
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator9())
        parser.AddParsedSubObject(New LiteralControl("        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator10())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlCustomValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator2())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator3())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator4())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator5())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator6())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator7())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator8())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator9())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControlRadCodeBlock1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""position: absolute;"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & vbCrLf & "          <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "          "))
        parser.AddParsedSubObject(Me.__BuildControlMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    " & vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal page As admin_pstrength_edit_aspx)
        page.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 532046655
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
