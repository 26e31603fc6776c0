Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control35))
        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Value = "ToolsTemplate"
        __BuildControl__control34 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control34
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Value = "Tools"
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 0
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-tools-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;")
        Me.__BuildControl__control32(ctrl.GroupSettings)
        Me.__BuildControl__control33(ctrl.Items)
        __BuildControl__control31 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control30(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control31
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlRadMenu3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMenu3() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu
        ctrl = New Global.Telerik.Web.UI.RadMenu
        Me.RadMenu3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu3"
        ctrl.EnableEmbeddedSkins = false
        ctrl.Skin = "MetroTouch"
        ctrl.ExpandAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.CollapseDelay = 150
        ctrl.Flow = Global.Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = true
        ctrl.ClickToOpen = false
        ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        Me.__BuildControl__control30(ctrl.Items)
        __BuildControlRadMenu3 = ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Tools control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopOutMenu_Tools() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Tools = ctrl
        ctrl.ID = "PopOutMenu_Tools"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
    
        Dim child As Global.Telerik.Web.UI.RadMenu
        child = Me.__BuildControlRadMenu3
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        __BuildControlPopOutMenu_Tools = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control41(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Right
    End Sub

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control45() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HostsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Hosts', 'V_RadMenu');return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Hosts" & vbCrLf & "                                                                "))
        __BuildControl__control45 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DiscoveryButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Host and Account Discovery', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Host and Account Discovery" & vbCrLf & "                                                                "))
        __BuildControl__control46 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control47() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "QueuedPasswordResetsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Queued Password Resets', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Queued Password Resets" & vbCrLf & "                                                                "))
        __BuildControl__control47 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DependencyDiscoveryScriptsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Scripts - Account Discovery', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Scripts - Account Discovery" & vbCrLf & "                                                              "))
        __BuildControl__control48 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control49() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetScriptsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Scripts - Password Reset', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Scripts - Password Reset" & vbCrLf & "                                                                "))
        __BuildControl__control49 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control50() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordValidationScriptsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Scripts - Password Validation', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Scripts - Password Validation" & vbCrLf & "                                                                "))
        __BuildControl__control50 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control44(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = __ctrl

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81486, 511, true))
        
        Dim child As Global.System.Web.UI.WebControls.LinkButton
        child = Me.__BuildControl__control45
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                "))

        
        child = Me.__BuildControl__control46
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                             "))

        
        child = Me.__BuildControl__control47
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                             "))

        
        child = Me.__BuildControl__control48
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                                                   " & vbCrLf & "                                                             "))

        
        child = Me.__BuildControl__control49
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                "))

        
        child = Me.__BuildControl__control50
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control44))
        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Value = "ResetsTemplate"
        __BuildControl__control43 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control43
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Value = "Resets"
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 0
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-sync-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Hosts', 'V_RadMenu');return false;")
        Me.__BuildControl__control41(ctrl.GroupSettings)
        Me.__BuildControl__control42(ctrl.Items)
        __BuildControl__control40 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control40
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlRadMenu4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMenu4() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu
        ctrl = New Global.Telerik.Web.UI.RadMenu
        Me.RadMenu4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu4"
        ctrl.EnableEmbeddedSkins = false
        ctrl.Skin = "MetroTouch"
        ctrl.ExpandAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.CollapseDelay = 150
        ctrl.Flow = Global.Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = true
        ctrl.ClickToOpen = false
        ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        Me.__BuildControl__control39(ctrl.Items)
        __BuildControlRadMenu4 = ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Resets control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopOutMenu_Resets() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Resets = ctrl
        ctrl.ID = "PopOutMenu_Resets"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
    
        Dim child As Global.Telerik.Web.UI.RadMenu
        child = Me.__BuildControlRadMenu4
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        __BuildControlPopOutMenu_Resets = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Right
    End Sub

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuditingButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Auditing" & vbCrLf & "                                                                "))
        __BuildControl__control57 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control58() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuditingGraphsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Auditing Graphs" & vbCrLf & "                                                                "))
        __BuildControl__control58 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control59() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScheduledReportsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Scheduled Reports" & vbCrLf & "                                                                "))
        __BuildControl__control59 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = __ctrl

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81997, 511, true))
        
        Dim child As Global.System.Web.UI.WebControls.LinkButton
        child = Me.__BuildControl__control57
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                "))

        
        child = Me.__BuildControl__control58
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                "))

        
        child = Me.__BuildControl__control59
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                        "))

    End Sub

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control56))
        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Value = "ReportsTemplate"
        __BuildControl__control55 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control55
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Value = "Reports"
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 0
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-reporting-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
        Me.__BuildControl__control53(ctrl.GroupSettings)
        Me.__BuildControl__control54(ctrl.Items)
        __BuildControl__control52 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control52
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlRadMenu5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMenu5() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu
        ctrl = New Global.Telerik.Web.UI.RadMenu
        Me.RadMenu5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu5"
        ctrl.EnableEmbeddedSkins = false
        ctrl.Skin = "MetroTouch"
        ctrl.ExpandAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        ctrl.CollapseDelay = 150
        ctrl.Flow = Global.Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = true
        ctrl.ClickToOpen = false
        ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        Me.__BuildControl__control51(ctrl.Items)
        __BuildControlRadMenu5 = ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Reports control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopOutMenu_Reports() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Reports = ctrl
        ctrl.ID = "PopOutMenu_Reports"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
    
        Dim child As Global.Telerik.Web.UI.RadMenu
        child = Me.__BuildControlRadMenu5
        parser.AddParsedSubObject(child)

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        __BuildControlPopOutMenu_Reports = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Right
    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control66() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreferencesButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Preferences" & vbCrLf & "                                                                "))
        __BuildControl__control66 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailNotificationsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Email Notifications" & vbCrLf & "                                                                "))
        __BuildControl__control67 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control68() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessionCredentialsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Remote Session Credentials', 'V_RadMenu'); return false;"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")

        Dim parser As Global.System.Web.UI.IParserAccessor
        parser = ctrl

        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & vbCrLf & "                                                                    Remote Session Credentials" & vbCrLf & "                                                                "))
        __BuildControl__control68 = ctrl
    End Function

End Class
End Namespace
