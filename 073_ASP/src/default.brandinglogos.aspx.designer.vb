Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlShowBuilNoToAllUsers() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowBuilNoToAllUsers = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowBuilNoToAllUsers"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control228(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PageTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PageTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.TitleLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLabel"
        ctrl.CssClass = "title"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Title Logo"))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.PasswordstateLogo = ctrl
        ctrl.ID = "PasswordstateLogo"
        ctrl.Src = ""
        ctrl.Alt = "Passwordstate Home Page"
        ctrl.Border = 0
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLogoBaseColorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.LogoBaseColorDiv = ctrl
        ctrl.ID = "LogoBaseColorDiv"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")
        Dim logo As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        logo = Me.__BuildControlPasswordstateLogo()
        parser.AddParsedSubObject(logo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRestoreLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        Me.RestoreLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton1Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control231(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAsyncUpload1() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload1"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded1"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control231(ctrl.Localization)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDialogTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.DialogTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDialogLabel() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.DialogLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogLabel"
        ctrl.CssClass = "title"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Dialog Logo"))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDialogLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.DialogLogo = ctrl
        ctrl.ID = "DialogLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRestoreDialogLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        Me.RestoreDialogLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreDialogLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton2Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control232(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAsyncUpload2() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload2"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded2"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control232(ctrl.Localization)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.CssClass = "title"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Mobile Client Logo"))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMobileLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlImage()
        Me.MobileLogo = ctrl
        ctrl.ID = "MobileLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRestoreMobileLogoButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        Me.RestoreMobileLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreMobileLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Mobile Logo"
        ctrl.OnClientClicked = "restoreButton3Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control233(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlAsyncUpload3() As Global.Telerik.Web.UI.RadAsyncUpload
        Dim ctrl As New Global.Telerik.Web.UI.RadAsyncUpload()
        Me.AsyncUpload3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload3"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded3"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg"}
        ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/mobile/images/"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control233(ctrl.Localization)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control235() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Apex"
        item.Value = "Apex"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Aspect"
        item.Value = "Aspect"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control237() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Civic"
        item.Value = "Civic"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control238() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Concourse"
        item.Value = "Concourse"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Equity"
        item.Value = "Equity"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Flow"
        item.Value = "Flow"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Foundry"
        item.Value = "Foundry"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Median"
        item.Value = "Median"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Metro"
        item.Value = "Metro"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Module"
        item.Value = "Module"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Office"
        item.Value = "Office"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Opulent"
        item.Value = "Opulent"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Oriel"
        item.Value = "Oriel"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Origin"
        item.Value = "Origin"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Paper"
        item.Value = "Paper"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Solstice"
        item.Value = "Solstice"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Technic"
        item.Value = "Technic"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Trek"
        item.Value = "Trek"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Urban"
        item.Value = "Urban"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Verve"
        item.Value = "Verve"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control234(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control235())
        __ctrl.Add(Me.__BuildControl__control236())
        __ctrl.Add(Me.__BuildControl__control237())
        __ctrl.Add(Me.__BuildControl__control238())
        __ctrl.Add(Me.__BuildControl__control239())
        __ctrl.Add(Me.__BuildControl__control240())
        __ctrl.Add(Me.__BuildControl__control241())
        __ctrl.Add(Me.__BuildControl__control242())
        __ctrl.Add(Me.__BuildControl__control243())
        __ctrl.Add(Me.__BuildControl__control244())
        __ctrl.Add(Me.__BuildControl__control245())
        __ctrl.Add(Me.__BuildControl__control246())
        __ctrl.Add(Me.__BuildControl__control247())
        __ctrl.Add(Me.__BuildControl__control248())
        __ctrl.Add(Me.__BuildControl__control249())
        __ctrl.Add(Me.__BuildControl__control250())
        __ctrl.Add(Me.__BuildControl__control251())
        __ctrl.Add(Me.__BuildControl__control252())
        __ctrl.Add(Me.__BuildControl__control253())
        __ctrl.Add(Me.__BuildControl__control254())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBaseColorPalette() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.BaseColorPalette = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BaseColorPalette"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        Me.__BuildControl__control234(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBasePalettePreview() As Global.Telerik.Web.UI.RadColorPicker
        Dim ctrl As New Global.Telerik.Web.UI.RadColorPicker()
        Me.BasePalettePreview = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BasePalettePreview"
        ctrl.EnableCustomColor = True
        ctrl.Skin = "Metro"
        ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlBaseColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.BaseColorPalettePanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BaseColorPalettePanel"
        Dim palette As Global.Telerik.Web.UI.RadComboBox
        Dim preview As Global.Telerik.Web.UI.RadColorPicker
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        palette = Me.__BuildControlBaseColorPalette()
        parser.AddParsedSubObject(palette)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <strong>Base Color:</strong>" & vbCrLf & "                                        "))
        preview = Me.__BuildControlBasePalettePreview()
        parser.AddParsedSubObject(preview)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImage11() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Apex"
        item.Value = "Apex"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Aspect"
        item.Value = "Aspect"
        Return item
    End Function
End Class
End Namespace
