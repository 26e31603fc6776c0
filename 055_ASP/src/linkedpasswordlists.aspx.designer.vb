Namespace ASP
Public Class passwords_templates_linkedpasswordlists_aspx
    Inherits Global.passwords_templates_linkedpasswordlists

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/templates/linkedpasswordlists.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/templates/linkedpasswordlists.aspx"
            dependencies(1) = "~/passwords/templates/linkedpasswordlists.aspx.vb"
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
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = __ctrl
        __ctrl.ID = "RadCodeBlock2"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock2))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock2(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 0, 541, True)
        __w.Write(Me.tbAvailableFilter.ClientID)
        __w.Write("');" & vbCrLf & "           textbox.clear();" & vbCrLf & "       }" & vbCrLf & vbCrLf & "       // Clears the text from the filter." & vbCrLf & "       function clearFilterText2() {" & vbCrLf & "           var textbox = $find('")
        __w.Write(Me.tbAvailableFilter2.ClientID)
        __w.Write("');" & vbCrLf & "           textbox.clear();" & vbCrLf & "       }" & vbCrLf & "   </script>" & vbCrLf & "   ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(541, 460, True))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock2()
        __parser.AddParsedSubObject(__ctrl4)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "CountdownTimerRadioList"
        Me.__BuildControl__control6(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control10()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "LinkButton"
        Me.__BuildControl__control9(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "UnlinkButton"
        Me.__BuildControl__control12(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SortTreePathButton"
        Me.__BuildControl__control15(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "AvailablePasswordLists"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "AvailablePasswordLists"
        Me.__BuildControl__control18(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "tbAvailableFilter"
        Me.__BuildControl__control21(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "rbtnClear"
        Me.__BuildControl__control24(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "tbAvailableFilter2"
        Me.__BuildControl__control27(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
        Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "MainPanel"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control30(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxSetting
        Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "rbtnClear2"
        Me.__BuildControl__control30(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim __ctrl1 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control8()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control11()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control14()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control20()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control23()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control26()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control29()
        __ctrl.Add(__ctrl9)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim __ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control4(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-password-lists-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "    Below are a list of Password Lists which can be, or are already linked, to the Template <strong>'")
        __w.Write(System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        __w.Write("'</strong>.<br /><br />" & vbCrLf & "    ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As Telerik.Web.UI.RadTab
        Dim __ctrl As New Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Link Password Lists"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadTab = Me.__BuildControl__control33()
        __ctrl.Add(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(792.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = False
        Me.__BuildControl__control32(__ctrl.Tabs)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock3 = __ctrl
        __ctrl.ID = "RadCodeBlock3"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock3))
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock3(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "                                        Link to Template <strong>'")
        __w.Write(System.Web.HttpUtility.HtmlEncode(Session("PasswordList")))
        __w.Write("'</strong>." & vbCrLf & "                                        ")
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlVertSpacingImage1() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.VertSpacingImage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VertSpacingImage1"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        __ctrl.Width = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(16.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltbAvailableFilter() As Telerik.Web.UI.RadTextBox
        Dim __ctrl As New Telerik.Web.UI.RadTextBox()
        Me.tbAvailableFilter = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "tbAvailableFilter"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(320.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(22.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.EmptyMessage = "Filter ..."
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As Telerik.Web.UI.RadButtonIcon)
        __ctrl.PrimaryIconCssClass = "rbClear"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlrbtnClear() As Telerik.Web.UI.RadButton
        Dim __ctrl As New Telerik.Web.UI.RadButton()
        Me.rbtnClear = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "rbtnClear"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(24.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control34(__ctrl.Icon)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAvailablePasswordLists() As Telerik.Web.UI.RadListBox
        Dim __ctrl As New Telerik.Web.UI.RadListBox()
        Me.AvailablePasswordLists = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AvailablePasswordLists"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        __ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        __ctrl.AutoPostBack = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAvailablePasswordListsCount() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        Me.AvailablePasswordListsCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AvailablePasswordListsCount"
        __ctrl.Text = "Count: 0"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxPanel1"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-top: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1001, 310, True))
        Dim __ctrl1 As Telerik.Web.UI.RadTextBox = Me.__BuildControltbAvailableFilter()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
        Dim __ctrl2 As Telerik.Web.UI.RadButton = Me.__BuildControlrbtnClear()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                        </tr>" & vbCrLf & "                                                    </table>" & vbCrLf & "                                                    "))
        Dim __ctrl3 As Telerik.Web.UI.RadListBox = Me.__BuildControlAvailablePasswordLists()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                    "))
        Dim __ctrl4 As System.Web.UI.WebControls.Label = Me.__BuildControlAvailablePasswordListsCount()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton() As Telerik.Web.UI.RadButton
        Dim __ctrl As New Telerik.Web.UI.RadButton()
        Me.LinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(20.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.Text = ">>"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUnlinkButton() As Telerik.Web.UI.RadButton
        Dim __ctrl As New Telerik.Web.UI.RadButton()
        Me.UnlinkButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UnlinkButton"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(20.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.Text = "<<"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        __ctrl.Width = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(16.0, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltbAvailableFilter2() As Telerik.Web.UI.RadTextBox
        Dim __ctrl As New Telerik.Web.UI.RadTextBox()
        Me.tbAvailableFilter2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "tbAvailableFilter2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(320.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(22.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.EmptyMessage = "Filter ..."
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        __ctrl.AutoPostBack = True
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As Telerik.Web.UI.RadButtonIcon)
        __ctrl.PrimaryIconCssClass = "rbClear"
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlrbtnClear2() As Telerik.Web.UI.RadButton
        Dim __ctrl As New Telerik.Web.UI.RadButton()
        Me.rbtnClear2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "rbtnClear2"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(24.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control35(__ctrl.Icon)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkedPasswordLists() As Telerik.Web.UI.RadListBox
        Dim __ctrl As New Telerik.Web.UI.RadListBox()
        Me.LinkedPasswordLists = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkedPasswordLists"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        __ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 5px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkedPasswordListCount() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        Me.LinkedPasswordListCount = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkedPasswordListCount"
        __ctrl.Text = "Count: 0"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxPanel6() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.RadAjaxPanel6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxPanel6"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(350.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-top: 3px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1311, 310, True))
        Dim __ctrl1 As Telerik.Web.UI.RadTextBox = Me.__BuildControltbAvailableFilter2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                            <td>" & vbCrLf & "                                                                "))
        Dim __ctrl2 As Telerik.Web.UI.RadButton = Me.__BuildControlrbtnClear2()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                            </td>" & vbCrLf & "                                                        </tr>" & vbCrLf & "                                                    </table>" & vbCrLf & "                                                    "))
        Dim __ctrl3 As Telerik.Web.UI.RadListBox = Me.__BuildControlLinkedPasswordLists()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                                    "))
        Dim __ctrl4 As System.Web.UI.WebControls.Label = Me.__BuildControlLinkedPasswordListCount()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAccessPermissionsPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As New Telerik.Web.UI.RadPageView()
        Me.AccessPermissionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccessPermissionsPage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1621, 275, True))
        Dim __ctrl1 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock3()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1896, 289, True))
        Dim __ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControlVertSpacingImage1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl3 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel1()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 20px;"">" & vbCrLf & "                                                "))
        Dim __ctrl4 As Telerik.Web.UI.RadButton = Me.__BuildControlLinkButton()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl5 As Telerik.Web.UI.RadButton = Me.__BuildControlUnlinkButton()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width: 350px; vertical-align: top;"">" & vbCrLf & "                                                <b>Linked Password List(s)</b>"))
        Dim __ctrl6 As System.Web.UI.WebControls.Image = Me.__BuildControlImage5()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                                "))
        Dim __ctrl7 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRadAjaxPanel6()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2185, 348, True))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.Height = New System.Web.UI.WebControls.Unit(495.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(790.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "            <!-- Start of AccessPermissionsPage -->" & vbCrLf & "                "))
        Dim __ctrl1 As Telerik.Web.UI.RadPageView = Me.__BuildControlAccessPermissionsPage()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & "    <!-- End of AccessPermissionsPage -->" & vbCrLf & vbCrLf & "             "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlStatusLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        Me.StatusLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "StatusLabel"
        __ctrl.Text = "Status:" & ChrW(160)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlloadingImage1() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        Me.loadingImage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "loadingImage1"
        __ctrl.ImageUrl = "~/images/loading.gif"
        __ctrl.CssClass = ""
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none; padding-left: 10px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "return confirmLinkedStatus();"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCancelButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.CancelButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CancelButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cancel"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "<div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "    <div class=""title"">"))
        Dim __ctrl1 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Linked Password Lists</div> " & vbCrLf & "    <div class=""line"" style=""width: 260px; margin-top: 2px;""></div>  " & vbCrLf & vbCrLf & "    "))
        Dim __ctrl2 As Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2533, 623, True))
        Dim __ctrl3 As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & "    " & vbCrLf & vbTab & vbTab & "    "))
        Dim __ctrl4 As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbTab & "        </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr><td>" & vbCrLf & "                <table style=""width: 795px; margin-top: 8px;"">" & vbCrLf & "                   <tr>" & vbCrLf & "                       <td>"))
        Dim __ctrl5 As System.Web.UI.WebControls.Label = Me.__BuildControlStatusLabel()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.Image = Me.__BuildControlloadingImage1()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                       <td><div style=""text-align: right"">" & vbCrLf & "                            "))
        Dim __ctrl7 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                           "))
        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlCancelButton()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                       </td>" & vbCrLf & "                   </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "        </tr>" & vbCrLf & "</table>" & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "      "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden_LinkedPasswordLists() As Telerik.Web.UI.RadListBox
        Dim __ctrl As New Telerik.Web.UI.RadListBox()
        Me.Hidden_LinkedPasswordLists = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Hidden_LinkedPasswordLists"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(95.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(220.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Skin = "Metro"
        __ctrl.SelectionMode = Telerik.Web.UI.ListBoxSelectionMode.Multiple
        __ctrl.AutoPostBack = True
        __ctrl.Sort = Telerik.Web.UI.RadListBoxSort.Ascending
        __ctrl.CausesValidation = False
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField1Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField1Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField2Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField2Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField3Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField3Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField4Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField4Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField5Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField5Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField6Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField6Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField7Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField7Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField8Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField8Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField9Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField9Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10Encrypted() As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.GenericField10Encrypted = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenericField10Encrypted"
        __ctrl.Text = ""
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim __ctrl1 As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl2 As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        Dim __ctrl3 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "         <!-- Beginning of Hidden Listboxes -->" & vbCrLf & vbCrLf & "         "))
        Dim __ctrl4 As Telerik.Web.UI.RadListBox = Me.__BuildControlHidden_LinkedPasswordLists()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl5 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField1Encrypted()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl6 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField2Encrypted()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl7 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField3Encrypted()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl8 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField4Encrypted()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl9 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField5Encrypted()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl10 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField6Encrypted()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl11 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField7Encrypted()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl12 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField8Encrypted()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl13 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField9Encrypted()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim __ctrl14 As System.Web.UI.WebControls.CheckBox = Me.__BuildControlGenericField10Encrypted()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         <!-- End of Hidden Listboxes -->" & vbCrLf & "            "))
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlPopUpMessage()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_templates_linkedpasswordlists_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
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
        Return -1852280991
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
