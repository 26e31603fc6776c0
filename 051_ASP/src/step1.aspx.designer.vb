Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Public Class upgrades_step1_aspx
    Inherits Global.upgrades_step1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/upgrades/step1.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies() As String = New String(1) {}
            dependencies(0) = "~/upgrades/step1.aspx"
            dependencies(1) = "~/upgrades/step1.aspx.vb"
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
        litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As HtmlHead = New HtmlHead("head")
        Head1 = ctrl
        ctrl.ID = "Head1"
        Dim styleLink As HtmlLink = __BuildControl__control2()
        Dim pageTitle As HtmlTitle
        Dim headLiteral As Literal
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(styleLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
        pageTitle = __BuildControl__control3()
        parser.AddParsedSubObject(pageTitle)
        headLiteral = __BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 815, True))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = ctrl
        ctrl.ID = "RadCodeBlock1"
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(writer, 815, 4182, True)
        writer.Write(UpgradeValid.ClientID)
        writer.Write("').value;" & vbCrLf & "            $(""#UpgradeProgress"").append('- Upgrade error detected - ' + UpgradeValid + ""\n"");" & vbCrLf & "        }" & vbCrLf & "    </script>" & vbCrLf & "    ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control8()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "StartUpgradeButton"
        __BuildControl__control6(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control11()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "StopWindowsServiceButton"
        __BuildControl__control10(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control16()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "DownloadButton"
        __BuildControl__control14(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control20()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "ExtractBuildButton"
        __BuildControl__control18(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control22(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control23()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "DeleteOldBuildButton"
        __BuildControl__control22(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control26(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control28()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "CopyNewBuildButton"
        __BuildControl__control26(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control31()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control32()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "BackupWebButton"
        __BuildControl__control30(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control35()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control36()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "BackupDBButton"
        __BuildControl__control34(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "StatusLabel"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "UpgradeValid"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal updated As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim statusUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control39()
        updated.Add(statusUpdate)
        Dim validUpdate As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control40()
        updated.Add(validUpdate)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "RemoveOldFilesButton"
        __BuildControl__control38(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
        Dim startSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
        settings.Add(startSetting)
        Dim stopServiceSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control9()
        settings.Add(stopServiceSetting)
        Dim downloadSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
        settings.Add(downloadSetting)
        Dim extractSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control17()
        settings.Add(extractSetting)
        Dim deleteSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control21()
        settings.Add(deleteSetting)
        Dim copySetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control25()
        settings.Add(copySetting)
        Dim backupWebSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control29()
        settings.Add(backupWebSetting)
        Dim backupDBSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control33()
        settings.Add(backupDBSetting)
        Dim removeSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control37()
        settings.Add(removeSetting)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal clientEvents As Telerik.Web.UI.AjaxClientEvents)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
        RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        __BuildControl__control4(ctrl.AjaxSettings)
        __BuildControl__control41(CType(ctrl, Telerik.Web.UI.RadAjaxControl).ClientEvents)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As Image = New Image()
        Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim ctrl As Image = New Image()
        Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHAInstanceDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        HAInstanceDiv = ctrl
        ctrl.ID = "HAInstanceDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Dim infoImage As Image
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        infoImage = __BuildControlImage1()
        parser.AddParsedSubObject(infoImage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                &nbsp;As this is the High Availability Instance of Passwordstate, no backups of web files or database will occur - the Primary Instance upgrade will take care of this." & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As Image = New Image()
        Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As Telerik.Web.UI.RadTab
        Dim ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Step 1 - Upgrade the Web Files"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal tabs As Telerik.Web.UI.RadTabCollection)
        Dim upgradeTab As Telerik.Web.UI.RadTab = __BuildControl__control43()
        tabs.Add(upgradeTab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        CType(ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        ctrl.CausesValidation = False
        CType(ctrl, Telerik.Web.UI.RadDataBoundControl).Width = New Unit(822.0R, UnitType.Pixel)
        __BuildControl__control42(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpgradeProgress() As TextBox
        Dim ctrl As TextBox = New TextBox()
        UpgradeProgress = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpgradeProgress"
        ctrl.Width = New Unit(760.0R, UnitType.Pixel)
        ctrl.Height = New Unit(290.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 14
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "line-height: 20px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpgradePage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        UpgradePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpgradePage"
        ctrl.Selected = True
        ctrl.BackColor = Global.System.Drawing.Color.White
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 100;")
        Dim progressBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                        Progress of the upgrade will be logged below.<br />" & vbCrLf & vbCrLf & "                        <strong>Upgrade Progress</strong><br />" & vbCrLf & "                        "))
        progressBox = __BuildControlUpgradeProgress()
        parser.AddParsedSubObject(progressBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        Dim pageView As Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor
        CType(ctrl, Telerik.Web.UI.RadWebControl).Width = New Unit(820.0R, UnitType.Pixel)
        CType(ctrl, Telerik.Web.UI.RadWebControl).Height = New Unit(380.0R, UnitType.Pixel)
        CType(ctrl, Telerik.Web.UI.RadWebControl).CssClass = "multiPage"
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "               " & vbCrLf & "                <!-- Beginning of Backup Now Tab -->" & vbCrLf & "                "))
        pageView = __BuildControlUpgradePage()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <!-- End of Backup Now Tab -->" & vbCrLf & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusLabel() As Label
        Dim ctrl As Label = New Label()
        StatusLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StatusLabel"
        ctrl.Text = "Status:" & ChrW(&HA0)
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage1() As Image
        Dim ctrl As Image = New Image()
        loadingImage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "loadingImage1"
        ctrl.ImageUrl = "~/images/loading.gif"
        ctrl.CssClass = ""
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; padding-left: 10px; padding-top: 4px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        CancelButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CancelButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Cancel"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStartUpgradeButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        StartUpgradeButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StartUpgradeButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "stopWindowsService(); return false;"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Start Upgrade"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim titleImage As Image
        Dim haDiv As HtmlGenericControl
        Dim reminderImage As Image
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim statusLbl As Label
        Dim loadingImg As Image
        Dim cancelLink, startLink As LinkButton
        Dim parser As IParserAccessor
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: hidden;")
        parser = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "             <div class=""title"">"))
        titleImage = __BuildControlImage2()
        parser.AddParsedSubObject(titleImage)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Step 1 - Upgrade the Web Files</div>" & vbCrLf & "        <div class=""line"" style=""width: 280px;""></div>  " & vbCrLf & vbCrLf & "            To begin an upgrade of Passwordstate, please click on the Start Upgrade button below." & vbCrLf & "            <br />" & vbCrLf & "            "))
        haDiv = __BuildControlHAInstanceDiv()
        parser.AddParsedSubObject(haDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        reminderImage = __BuildControlImage3()
        parser.AddParsedSubObject(reminderImage)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Reminder: Once processing has completed, you will be automatically logged out of Passwordstate, in which time you simply log back in." & vbCrLf & "            <br /><br />" & vbCrLf & "            "))
        tabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            "))
        multiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                      " & vbCrLf & "        " & vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 823px; padding-top: 5px;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td>" & vbCrLf & "                        "))
        statusLbl = __BuildControlStatusLabel()
        parser.AddParsedSubObject(statusLbl)
        loadingImg = __BuildControlloadingImage1()
        parser.AddParsedSubObject(loadingImg)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td align=""right"">" & vbCrLf & "                    "))
        cancelLink = __BuildControlCancelButton()
        parser.AddParsedSubObject(cancelLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        startLink = __BuildControlStartUpgradeButton()
        parser.AddParsedSubObject(startLink)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupFilePath() As TextBox
        Dim ctrl As TextBox = New TextBox()
        BackupFilePath = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupFilePath"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupsToKeep() As TextBox
        Dim ctrl As TextBox = New TextBox()
        BackupsToKeep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupsToKeep"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupUserName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        BackupUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupUserName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupFileName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        BackupFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupFileName"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExcludeDBBackup() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ExcludeDBBackup = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcludeDBBackup"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPerformBackupBeforeUpgrade() As TextBox
        Dim ctrl As TextBox = New TextBox()
        PerformBackupBeforeUpgrade = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PerformBackupBeforeUpgrade"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDownloadButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        DownloadButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DownloadButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlExtractBuildButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ExtractBuildButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExtractBuildButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupWebButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        BackupWebButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupWebButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlBackupDBButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        BackupDBButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BackupDBButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRemoveOldFilesButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        RemoveOldFilesButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoveOldFilesButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDeleteOldBuildButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        DeleteOldBuildButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DeleteOldBuildButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCopyNewBuildButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        CopyNewBuildButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyNewBuildButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStopWindowsServiceButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        StopWindowsServiceButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StopWindowsServiceButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUpgradeValid() As TextBox
        Dim ctrl As TextBox = New TextBox()
        UpgradeValid = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpgradeValid"
        ctrl.Text = "OK"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim performBackupBox As TextBox
        Dim downloadLink, extractLink, backupWebLink, backupDBLink, removeOldLink, deleteOldLink, copyNewLink, stopServiceLink As LinkButton
        Dim upgradeValidBox As TextBox
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim popUpDiv As HtmlGenericControl
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim filePathBox, toKeepBox, userNameBox, fileNameBox, excludeDBBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        codeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <table cellpadding=""0"" cellspacing=""0"" border=""0"" style=""width: 980px; position: absolute;"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td valign=""top"">" & vbCrLf & vbCrLf & "          <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "          "))
        panel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    </table>" & vbCrLf & "    "))
        filePathBox = __BuildControlBackupFilePath()
        parser.AddParsedSubObject(filePathBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        toKeepBox = __BuildControlBackupsToKeep()
        parser.AddParsedSubObject(toKeepBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        userNameBox = __BuildControlBackupUserName()
        parser.AddParsedSubObject(userNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        fileNameBox = __BuildControlBackupFileName()
        parser.AddParsedSubObject(fileNameBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        excludeDBBox = __BuildControlExcludeDBBackup()
        parser.AddParsedSubObject(excludeDBBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        performBackupBox = __BuildControlPerformBackupBeforeUpgrade()
        parser.AddParsedSubObject(performBackupBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        downloadLink = __BuildControlDownloadButton()
        parser.AddParsedSubObject(downloadLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        extractLink = __BuildControlExtractBuildButton()
        parser.AddParsedSubObject(extractLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        backupWebLink = __BuildControlBackupWebButton()
        parser.AddParsedSubObject(backupWebLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        backupDBLink = __BuildControlBackupDBButton()
        parser.AddParsedSubObject(backupDBLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        removeOldLink = __BuildControlRemoveOldFilesButton()
        parser.AddParsedSubObject(removeOldLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        deleteOldLink = __BuildControlDeleteOldBuildButton()
        parser.AddParsedSubObject(deleteOldLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        copyNewLink = __BuildControlCopyNewBuildButton()
        parser.AddParsedSubObject(copyNewLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        stopServiceLink = __BuildControlStopWindowsServiceButton()
        parser.AddParsedSubObject(stopServiceLink)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        upgradeValidBox = __BuildControlUpgradeValid()
        parser.AddParsedSubObject(upgradeValidBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        popUpDiv = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(popUpDiv)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal page As upgrades_step1_aspx)
        page.AsyncTimeout = TimeSpan.Parse("01:00:00")
        page.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim head As HtmlHead
        Dim pageForm As HtmlForm
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        pageForm = __BuildControlform1()
        parser.AddParsedSubObject(pageForm)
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
        Return -2006160898
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
