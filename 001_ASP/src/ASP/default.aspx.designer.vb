Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/passwords/shared/default.aspx"
            dependencies(1) = "~/passwords/shared/default.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/Menu.Metro.css"
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css"
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim literal As New System.Web.UI.WebControls.Literal()
        litHead = literal
        literal.ID = "litHead"
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control6))
        Return codeBlock
    End Function

    Private Sub __Render__control6(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 789, 3292, False)
        If Request.QueryString("QuickNav") <> "true" Then
            __w.Write(" //we only do this if we haven't navigated from the Quick Navigation listbox in /navigation/passwords.aspx" & vbCrLf & "                    var comboBox = $find(""")
            __w.Write(RadComboBox1.ClientID)
            __w.Write(""");" & vbCrLf & "                    //comboBox.focus();" & vbCrLf & "                    ")
        End If
        Me.WriteUTF8ResourceString(__w, 4081, 700, True)
        If Session("PassiveNode") = False AndAlso (Session("ShowTour") = True And Session("DisableGuidedTour") = "False") Then
            __w.Write(vbCrLf & "        //Opening the tour popup window" & vbCrLf & "        top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf & vbCrLf & "        ")
        End If
        Me.WriteUTF8ResourceString(__w, 4781, 2492, False)
        __w.Write(RadAjaxManager1.ClientID)
        __w.Write(""").ajaxRequest(GetScreenWidth());" & vbCrLf & "        if (popupMessage)" & vbCrLf & "            displayPopupMessage(popupMessage);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function refreshRecentHostsGrid() {" & vbCrLf & "        $find(""")
        __w.Write(RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 7273, 348, True)
        __w.Write(RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 7621, 5287, False)
        If Session("AutoHidePasswords").ToString() <> "" Then
            __w.Write(vbCrLf & "                timeOutValue = parseInt(")
            __w.Write(Session("AutoHidePasswords"))
            __w.Write(") * 1000;" & vbCrLf & "                ")
        End If
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 12908, 343, True)
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.WriteUTF8ResourceString(__w, 13251, 971, True)
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.WriteUTF8ResourceString(__w, 14222, 337, True)
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.WriteUTF8ResourceString(__w, 14559, 680, True)
        End If
        Me.WriteUTF8ResourceString(__w, 15239, 2234, True)
        __w.Write(RadComboBox1.ClientID)
        Me.WriteUTF8ResourceString(__w, 17473, 359, True)
        __w.Write(SearchHostsTextbox.ClientID)
        Me.WriteUTF8ResourceString(__w, 17832, 4292, True)
        __w.Write(RadComboBox1.ClientID)
        Me.WriteUTF8ResourceString(__w, 22124, 719, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim stylesheetLink As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control2()
        Dim menuLink, dataVizLink As System.Web.UI.HtmlControls.HtmlLink
        Dim title As System.Web.UI.HtmlControls.HtmlTitle
        Dim literal As System.Web.UI.WebControls.Literal
        Dim skinCodeBlock, scriptCodeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(stylesheetLink)
        menuLink = __BuildControl__control3()
        parser.AddParsedSubObject(menuLink)
        dataVizLink = __BuildControl__control4()
        parser.AddParsedSubObject(dataVizLink)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22843, 367, True))
        title = __BuildControl__control5()
        parser.AddParsedSubObject(title)
        literal = __BuildControllitHead()
        parser.AddParsedSubObject(literal)
        skinCodeBlock = __BuildControl__control6()
        parser.AddParsedSubObject(skinCodeBlock)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23210, 1272, True))
        scriptCodeBlock = __BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(scriptCodeBlock)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim manager As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = manager
        manager.ID = "RadScriptManager1"
        manager.AsyncPostBackTimeout = 3600
        Return manager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadFilter1() As Telerik.Web.UI.RadFilter
        Dim filter As New Telerik.Web.UI.RadFilter()
        RadFilter1 = filter
        filter.ApplyStyleSheetSkin(Me)
        filter.ID = "RadFilter1"
        filter.FilterContainerID = "SearchPasswordsGrid"
        filter.Visible = False
        Return filter
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphType"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphStacked"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphStyle"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RadDockLayout1"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control10()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control11()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control12()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
        __ctrl.Add(updatedControl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadAjaxManager1"
        __BuildControl__control9(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphType"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphStacked"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "graphStyle"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "MainPanel"
        updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control16()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control17()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
        __ctrl.Add(updatedControl4)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RefreshChartButton"
        __BuildControl__control15(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "PasswordsPanel"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritesPanel"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control22()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control23()
        __ctrl.Add(updatedControl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "PasswordsPanel"
        __BuildControl__control21(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "PasswordsPanel"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritesPanel"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control26()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
        __ctrl.Add(updatedControl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "FavoritesPanel"
        __BuildControl__control25(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritePasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control31()
        __ctrl.Add(updatedControl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "OneTimeAccessButton"
        __BuildControl__control29(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritePasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RecentPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control34()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control35()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control36()
        __ctrl.Add(updatedControl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SearchPasswordsGrid"
        __BuildControl__control33(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritePasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RecentPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control39()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control40()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control41()
        __ctrl.Add(updatedControl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "FavoritePasswordsGrid"
        __BuildControl__control38(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritePasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RecentPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control44()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control45()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control46()
        __ctrl.Add(updatedControl3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RecentPasswordsGrid"
        __BuildControl__control43(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchHostsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RecentHostsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control49()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control50()
        __ctrl.Add(updatedControl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "SearchHostsGrid"
        __BuildControl__control48(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "SearchPasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "FavoritePasswordsGrid"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control52(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl1 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control53()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control54()
        __ctrl.Add(updatedControl2)
    End Sub
End Class
End Namespace
