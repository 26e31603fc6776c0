' Builds the control tree for the system settings admin page: a head with a stylesheet, title,
' literal and script block, a script manager, an AJAX manager, a second script block, an icon and
' an eighteen-tab strip tied to a multipage. Each builder creates one control, stores it in the
' matching page field where one exists, sets its ID and properties, and returns it to a parent
' builder. The parent adds children in call order, so that order fixes render order and tab order.
' Render delegates write slices of one shared UTF-8 string resource with client IDs that are only
' known at run time. The shared `__initialized` flag makes the resource read and the dependency
' list happen once for the type rather than once per request.
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Shared by every instance of the page, so it stays True for the life of the type once the
    ''' first constructor finishes.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Each request creates a new instance. The resource read and the dependency setup are guarded
    ''' by the shared flag, so later instances reuse `__stringResource` and `__fileDependencies`
    ''' from the first one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' Gives the page its application-relative path, which the runtime uses when it resolves
        ' `~` URLs and relative paths for this instance.
        Me.AppRelativeVirtualPath = "~/admin/systemsettings/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Upper bound 1 makes a two-element array, index 0 for the markup file and index 1 for
            ' its code-behind.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/admin/systemsettings/Default.aspx"
            dependencies(1) = "~/admin/systemsettings/default.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' Set last, after both shared fields are filled, so a finished construction always
            ' leaves them populated.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False stops the runtime from wiring handlers such as `Page_Load` by method name.
    ''' Any page event handling has to be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Stylesheet link placed first in the head. The `~` path is resolved against the application
    ''' root when it renders, and `rel` and `type` go through the attribute accessor as raw HTML
    ''' attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    ''' <summary>
    ''' Empty title element. Its text is left to be set elsewhere.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    ''' <summary>
    ''' The literal is stored in the `litHead` field so page code can fill in head markup at run
    ''' time. Its ID must match that field for any lookup by ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim headLiteral As New Literal()
        Me.litHead = headLiteral
        headLiteral.ID = "litHead"
        Return headLiteral
    End Function

    ''' <summary>
    ''' The code block renders through a delegate rather than child controls, which lets the script
    ''' text include the client ID of a control living elsewhere on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        Me.RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes resource bytes 0 to 12306, the client ID, an inline script fragment, the same client
    ''' ID again, and then bytes 12306 to 13761 (12306 + 1455). The offsets and lengths must stay in
    ''' step with the resource contents.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 0, 12306, True)
        ' The client ID is written instead of the server ID because naming containers can prefix
        ' the rendered id, and the script has to find the real element.
        __w.Write(Me.MobileAccessPermissionsDefault.ClientID)
        ' The fragment ends one branch by enabling inputs inside the control. The other branch
        ' calls `setRadVal` with `'False'` and opens a jQuery-style selector that the next line's
        ' client ID completes.
        __w.Write(""").find('input').prop('disabled', '');" & vbCrLf & "        }" & vbCrLf & "        else {" & vbCrLf & "            setRadVal('MobileAccessPermissionsDefault', 'False')" & vbCrLf & "            $(""#")
        __w.Write(Me.MobileAccessPermissionsDefault.ClientID)
        Me.WriteUTF8ResourceString(__w, 12306, 1455, True)
    End Sub

    ''' <summary>
    ''' Head order is the stylesheet link, resource bytes 13761–14073, the title, the `litHead`
    ''' literal, resource bytes 14073–16147, then the code block. Each resource slice starts where
    ''' the previous one ended: 12306 + 1455 = 13761 and 13761 + 312 = 14073.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = Me.__BuildControl__control2()
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        ' The final True argument matches the one used by every other resource read, so all slices
        ' are taken from the resource the same way.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13761, 312, True))
        title = Me.__BuildControl__control3()
        parser.AddParsedSubObject(title)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14073, 2074, True))
        codeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    ''' <summary>
    ''' `AsyncPostBackTimeout` is in seconds, so 3600 lets a partial postback run for up to one hour
    ''' before the client gives up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        Me.RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    ''' <summary>
    ''' With inline render mode, the AJAX wrapper around the updated control is an inline element
    ''' rather than a block, so the surrounding layout is not broken onto a new line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ToggleDuoSecretKeyButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "DuoSecretKey"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    ''' <summary>
    ''' The two updated controls for the secret-key toggle button: the button itself and the secret
    ''' key field. Both are refreshed when the button posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control7()
        __ctrl.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = Me.__BuildControl__control8()
        __ctrl.Add(updated2)
    End Sub

    ''' <summary>
    ''' Each `AjaxSetting` ties one trigger, named by server ID in `AjaxControlID`, to the controls
    ''' it refreshes. IDs are plain strings, so renaming a control in markup without updating them
    ''' silently breaks the mapping.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "ToggleDuoSecretKeyButton"
        Me.__BuildControl__control6(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordstateLogo"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "DialogLogo"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "MobileLogo"
        Return updated
    End Function

    ''' <summary>
    ''' Three logo controls refreshed together. This uses the default render mode, unlike the other
    ''' logo entry under the save setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control11()
        __ctrl.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updated3)
    End Sub

    ''' <summary>
    ''' Uses the AJAX manager itself as the trigger. An AJAX request raised through the manager from
    ''' client script refreshes the three logos.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "RadAjaxManager1"
        Me.__BuildControl__control10(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "MainPanel"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' A postback from the test button refreshes the whole main panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "TestButton"
        Me.__BuildControl__control15(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "BaseColorPalettePanel"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' Changing the base colour palette refreshes only its panel, not the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "BaseColorPalette"
        Me.__BuildControl__control18(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "DefaultPasswordGenerator"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' Toggling the personal-generator restriction refreshes the default password generator
    ''' control, so its choices can change without a full postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "PreventPersonalGenerator"
        Me.__BuildControl__control21(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "BackgroundColorPalettePanel"
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control25()
        __ctrl.Add(updated1)
    End Sub

    ''' <summary>
    ''' Same pattern as the base palette, for the background colour palette and its panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "BackgroundColorPalette"
        Me.__BuildControl__control24(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' The save button lists itself among the controls it updates, so its own rendered state can
    ''' change after an AJAX save.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "SaveButton"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    ''' <summary>
    ''' The same logo control also appears under the manager-triggered setting. Here it is refreshed
    ''' inline whenever the save button posts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "PasswordstateLogo"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "ScramblePadMinPinLength"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "UsageTrackingDIV"
        updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
        Return updated
    End Function

    ''' <summary>
    ''' After a save, four controls are refreshed: the save button, a logo, the minimum PIN length
    ''' field and the usage tracking block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated1 As AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(updated1)
        Dim updated2 As AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(updated2)
        Dim updated3 As AjaxUpdatedControl = Me.__BuildControl__control30()
        __ctrl.Add(updated3)
        Dim updated4 As AjaxUpdatedControl = Me.__BuildControl__control31()
        __ctrl.Add(updated4)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "SaveButton"
        Me.__BuildControl__control27(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Adds seven settings in order. Each builder call creates a fresh `AjaxSetting`, so no setting
    ''' object is shared between entries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As AjaxSettingsCollection)
        Dim setting1 As AjaxSetting = Me.__BuildControl__control5()
        __ctrl.Add(setting1)
        Dim setting2 As AjaxSetting = Me.__BuildControl__control9()
        __ctrl.Add(setting2)
        Dim setting3 As AjaxSetting = Me.__BuildControl__control14()
        __ctrl.Add(setting3)
        Dim setting4 As AjaxSetting = Me.__BuildControl__control17()
        __ctrl.Add(setting4)
        Dim setting5 As AjaxSetting = Me.__BuildControl__control20()
        __ctrl.Add(setting5)
        Dim setting6 As AjaxSetting = Me.__BuildControl__control23()
        __ctrl.Add(setting6)
        Dim setting7 As AjaxSetting = Me.__BuildControl__control26()
        __ctrl.Add(setting7)
    End Sub

    ''' <summary>
    ''' Skin styles are applied before the ID and other properties are set, so values assigned
    ''' afterwards win over the theme skin.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim ajaxManager As New RadAjaxManager()
        Me.RadAjaxManager1 = ajaxManager
        ajaxManager.ApplyStyleSheetSkin(Me)
        ajaxManager.ID = "RadAjaxManager1"
        ' The timeout is passed as the string "3600" through the attribute accessor, not assigned
        ' to a typed property as it is on the script manager.
        CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' The settings are filled into the manager's own collection after the manager is created,
        ' so the trigger and target IDs are resolved against the page later, not here.
        Me.__BuildControl__control4(ajaxManager.AjaxSettings)
        Return ajaxManager
    End Function

    ''' <summary>
    ''' Like the head code block, this script block renders through a delegate so it can insert the
    ''' manager's client ID into the script text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
        Dim scriptBlock As New RadScriptBlock()
        Me.RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        scriptBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    ''' <summary>
    ''' Writes resource bytes 16147–17156, the manager ID, 17156–17871, the ID again, 17871–18586,
    ''' the ID a third time, and 18586–20713. Each slice starts at the previous offset plus length
    ''' (for example 16147 + 1009 = 17156), so the resource is read as one continuous run.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 16147, 1009, True)
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 17156, 715, True)
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 17871, 715, True)
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.WriteUTF8ResourceString(__w, 18586, 2127, True)
    End Sub

    ''' <summary>
    ''' Small icon beside the page heading, with its `~` URL resolved against the application root
    ''' and its bottom aligned to the text baseline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim img As New Image()
        Me.Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/black-system-settings-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Return img
    End Function

    ''' <summary>
    ''' Every tab builder calls `ApplyStyleSheetSkin` first, so any skin values are overwritten by
    ''' the `Text` set afterwards.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Active Directory Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Allowed IP Ranges"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "API Keys"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Authentication Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Branding"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Check for Updates"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Email Alerts & Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Folder Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "High Availability Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Hosts"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Miscellaneous"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Mobile Access Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password List Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Password Reset Options"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Proxy & Syslog Servers"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "Usage Tracking"
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As RadTab
        Dim tab As New RadTab()
        tab.ApplyStyleSheetSkin(Me)
        tab.Text = "User Acceptance Policy"
        Return tab
    End Function

    ''' <summary>
    ''' Adds eighteen tabs in alphabetical order of their text. Because the strip is linked to a
    ''' multipage, tab position selects the page at the same index, so inserting or reordering tabs
    ''' means reordering the multipage views too.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As RadTabCollection)
        Dim tab1 As RadTab = Me.__BuildControl__control33()
        __ctrl.Add(tab1)
        Dim tab2 As RadTab = Me.__BuildControl__control34()
        __ctrl.Add(tab2)
        Dim tab3 As RadTab = Me.__BuildControl__control35()
        __ctrl.Add(tab3)
        Dim tab4 As RadTab = Me.__BuildControl__control36()
        __ctrl.Add(tab4)
        Dim tab5 As RadTab = Me.__BuildControl__control37()
        __ctrl.Add(tab5)
        Dim tab6 As RadTab = Me.__BuildControl__control38()
        __ctrl.Add(tab6)
        Dim tab7 As RadTab = Me.__BuildControl__control39()
        __ctrl.Add(tab7)
        Dim tab8 As RadTab = Me.__BuildControl__control40()
        __ctrl.Add(tab8)
        Dim tab9 As RadTab = Me.__BuildControl__control41()
        __ctrl.Add(tab9)
        Dim tab10 As RadTab = Me.__BuildControl__control42()
        __ctrl.Add(tab10)
        Dim tab11 As RadTab = Me.__BuildControl__control43()
        __ctrl.Add(tab11)
        Dim tab12 As RadTab = Me.__BuildControl__control44()
        __ctrl.Add(tab12)
        Dim tab13 As RadTab = Me.__BuildControl__control45()
        __ctrl.Add(tab13)
        Dim tab14 As RadTab = Me.__BuildControl__control46()
        __ctrl.Add(tab14)
        Dim tab15 As RadTab = Me.__BuildControl__control47()
        __ctrl.Add(tab15)
        Dim tab16 As RadTab = Me.__BuildControl__control48()
        __ctrl.Add(tab16)
        Dim tab17 As RadTab = Me.__BuildControl__control49()
        __ctrl.Add(tab17)
        Dim tab18 As RadTab = Me.__BuildControl__control50()
        __ctrl.Add(tab18)
    End Sub

    ''' <summary>
    ''' The tab strip controls `RadMultiPage1` through `MultiPageID`, a server ID string that must
    ''' match that control's ID. The tabs are added last, after the strip's own properties are set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim tabStrip As New RadTabStrip()
        Me.RadTabStrip1 = tabStrip
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = TabStripOrientation.HorizontalTop
        ' Index 0 makes the first tab, the Active Directory options, the one selected on first
        ' load.
        tabStrip.SelectedIndex = 0
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        ' With `CausesValidation` off, switching tabs does not run page validators, so invalid
        ' input on one tab does not block moving to another.
        tabStrip.CausesValidation = False
        ' Fixed pixel width: 1195 px regardless of window size.
        tabStrip.Width = New Unit(1195.0R, UnitType.Pixel)
        Me.__BuildControl__control32(tabStrip.Tabs)
        Return tabStrip
    End Function

    ''' <summary>
    ''' Yes/No choice whose value is the string "True" or "False". Code that reads it must compare
    ''' strings, since the value is not a Boolean.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' "No" is preselected, so a list holding these two items defaults to "False" until the user
    ''' changes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

End Class
End Namespace
