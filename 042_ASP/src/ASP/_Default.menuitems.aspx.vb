' Builds the bottom-row entries of a Telerik RadMenu: Resets, Reports, Preferences, Administration
' and Help. The routine at the end adds seven root items to a collection, five of which come from
' the Build*Menu functions here. Each of Resets, Reports, Preferences and Help gets one child
' RadMenuItem whose ItemTemplate is a CompiledTemplateBuilder. The delegate behind that template
' fills its container with static markup and LinkButtons, all through
' IParserAccessor.AddParsedSubObject, so call order is render order. Every LinkButton runs client
' script in OnClientClick and returns false, which cancels the link's own action.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Namespace ASP
Partial Public Class default_aspx
Inherits Global._default

    ''' <summary>
    ''' Fills a template container with the Resets dropdown: opening markup, six LinkButtons from
    ''' the numbered builders, and closing markup. Each button is wrapped in a psMenu div by the
    ''' literal between it and the next button. The resource chunks sit back to back in the page's
    ''' resource block: 90638 + 1042 = 91680, where the second chunk starts, and 91680 + 300 =
    ''' 91980, where the closing chunk starts. Adding text between them leaves those offsets
    ''' unchanged, because they refer only to the stored resource.
    ''' </summary>
    Private Sub BuildResetsTemplateControls(ByVal container As System.Web.UI.Control)
        ' Control implements IParserAccessor, so this widening assignment cannot fail. Each
        ' AddParsedSubObject call appends a child after the previous one, which fixes the rendered
        ' order.
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90638, 1042, True))
        ' The builder is called each time the template is instantiated, so each container gets its
        ' own button instance rather than sharing one.
        Dim passwordResetsButton As LinkButton = __BuildControl__control120()
        parser.AddParsedSubObject(passwordResetsButton)
        ' Closes the div around the previous button and opens the next psMenu div, so each button
        ' sits in its own block.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim accountUnlocksButton As LinkButton = __BuildControl__control121()
        parser.AddParsedSubObject(accountUnlocksButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                     <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim accountEnablementsButton As LinkButton = __BuildControl__control122()
        parser.AddParsedSubObject(accountEnablementsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>          " & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim accountDiscoveryButton As LinkButton = __BuildControl__control123()
        parser.AddParsedSubObject(accountDiscoveryButton)
        ' This resource chunk stands in for the plain div-break literal used elsewhere, between
        ' the discovery and delegated-groups buttons.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91680, 300, True))
        Dim delegatedGroupsButton As LinkButton = __BuildControl__control124()
        parser.AddParsedSubObject(delegatedGroupsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim exportedObjectsButton As LinkButton = __BuildControl__control125()
        parser.AddParsedSubObject(exportedObjectsButton)
        ' Closing markup for the dropdown, taken from the resource block after the 300-character
        ' chunk (91680 + 300 = 91980).
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91980, 719, True))
    End Sub
    ''' <summary>
    ''' Wraps the Resets dropdown in one RadMenuItem. The delegate is only stored here and runs
    ''' later, when the menu instantiates the item's template.
    ''' </summary>
    Private Function BuildResetsTemplate() As RadMenuItem
        Dim _Template As New RadMenuItem
        _Template.ApplyStyleSheetSkin(Me)
        ' BuildTemplateMethod binds BuildResetsTemplateControls, and CompiledTemplateBuilder calls
        ' it with the container the menu creates for this item.
        _Template.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildResetsTemplateControls))
        _Template.Value = "ResetsTemplate"
        Return _Template
    End Function
    ''' <summary>
    ''' In spite of its name, adds the Resets template item, and nothing else, to the collection
    ''' passed in, giving the Resets entry exactly one child.
    ''' </summary>
    Private Sub BuildExpirySecondaryMenu(ByVal items As RadMenuItemCollection)
        items.Add(BuildResetsTemplate())
    End Sub
    ''' <summary>
    ''' Creates the top-level Resets entry, styles it, sets its dropdown placement and icons, then
    ''' attaches the single template child.
    ''' </summary>
    Private Function BuildResetsMenu() As Telerik.Web.UI.RadMenuItem
        Dim _Resets As New Telerik.Web.UI.RadMenuItem
        _Resets.ApplyStyleSheetSkin(Me)

        _Resets.Value = "Resets"

        ' Shifts the child group 8 pixels up and 20 pixels right of where Telerik would otherwise
        ' place it.
        _Resets.GroupSettings.OffsetY = -8
        _Resets.GroupSettings.OffsetX = 20
        _Resets.Selected = False

        ' The red icon is shown for the selected, clicked and hovered states, and the black icon
        ' at rest. The Reports, Preferences, Administration and Help entries follow the same
        ' pattern.
        _Resets.SelectedImageUrl = "/images/nav-resets-red.png"
        _Resets.ClickedImageUrl = "/images/nav-resets-red.png"
        _Resets.HoveredImageUrl = "/images/nav-resets-red.png"
        _Resets.ImageUrl = "/images/nav-resets-black.png"

        ' The Reports, Preferences and Help entries set ExpandDirection.Up through a local helper.
        ' Here, Resets passes its group settings to __BuildControl__control116 instead, before the
        ' child is added.
        __BuildControl__control116(_Resets.GroupSettings)
        BuildExpirySecondaryMenu(_Resets.Items)

        Return _Resets
    End Function

    ''' <summary>
    ''' Makes the Reports dropdown open upward from its root item.
    ''' </summary>
    Private Sub BuildReportsGroupSettings(ByVal settings As RadMenuItemGroupSettings)
        settings.ExpandDirection = ExpandDirection.Up
    End Sub
    ''' <summary>
    ''' Builds one Reports dropdown link. The Reports, Preferences and Help buttons all share this
    ''' shape and differ only in ID, the label sent to navMenuItemClicked, and their inner markup.
    ''' </summary>
    Private Function BuildAuditingButton() As LinkButton
        Dim button As New LinkButton
        ' Ties the button to this page as its template control before it is added to the template
        ' container.
        button.TemplateControl = Me
        ' Applies the page theme's stylesheet skin, if any. Properties set after this line
        ' override skin values.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingButton"
        button.CssClass = "RadMenu_Link"
        ' With validation off, a postback from this button would not run page validators. The
        ' return false below already stops the default postback.
        button.CausesValidation = False
        ' The second argument is the root menu's name as given to navMenuItemClicked. The trailing
        ' return false cancels the anchor's default navigation, so only the script runs.
        button.OnClientClick = "navMenuItemClicked('Auditing', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        ' The button's body is a 16-pixel icon with an empty alt, followed by the visible label
        ' text.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-auditing-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing" & vbCrLf & "                                                                        "))
        Return button
    End Function
    ''' <summary>
    ''' Same shape as the Auditing button, with its own ID, label and icon.
    ''' </summary>
    Private Function BuildAuditingGraphsButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingGraphsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-reporting-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing Graphs" & vbCrLf & "                                                                        "))
        Return button
    End Function
    ''' <summary>
    ''' Same shape as the Auditing button. The label passed to the script is Scheduled Reports.
    ''' </summary>
    Private Function BuildScheduledReportsButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScheduledReportsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-history-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Scheduled Reports" & vbCrLf & "                                                                        "))
        Return button
    End Function
    ''' <summary>
    ''' Fills the Reports dropdown with three buttons, each in its own psMenu div. The opening chunk
    ''' ends where the closing chunk starts: 92699 + 1044 = 93743.
    ''' </summary>
    Private Sub BuildReportsTemplateControls(ByVal container As System.Web.UI.Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92699, 1044, True))
        Dim auditingButton As LinkButton = BuildAuditingButton()
        parser.AddParsedSubObject(auditingButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim auditingGraphsButton As LinkButton = BuildAuditingGraphsButton()
        parser.AddParsedSubObject(auditingGraphsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim scheduledReportsButton As LinkButton = BuildScheduledReportsButton()
        parser.AddParsedSubObject(scheduledReportsButton)
        ' Closing markup. The next chunk used in this file starts at 93743 + 715 = 94458, so the
        ' resource block is consumed in order.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(93743, 715, True))
    End Sub
    ''' <summary>
    ''' Wraps the Reports dropdown as a single child item, and defers building its controls until
    ''' the template is instantiated.
    ''' </summary>
    Private Function BuildReportsTemplate() As RadMenuItem
        Dim _Template As New RadMenuItem
        _Template.ApplyStyleSheetSkin(Me)
        _Template.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildReportsTemplateControls))
        _Template.Value = "ReportsTemplate"
        Return _Template
    End Function
    ''' <summary>
    ''' Adds the Reports template as the only child of the Reports entry.
    ''' </summary>
    Private Sub BuildReportsSecondaryMenu(ByVal items As RadMenuItemCollection)
        items.Add(BuildReportsTemplate())
    End Sub
    ''' <summary>
    ''' Matches the Resets entry in value, offsets, Selected flag and icon pattern. It differs only
    ''' in setting its group to expand upward.
    ''' </summary>
    Private Function BuildReportsMenu() As Telerik.Web.UI.RadMenuItem
        Dim _Reports As New Telerik.Web.UI.RadMenuItem
        _Reports.ApplyStyleSheetSkin(Me)

        _Reports.Value = "Reports"

        _Reports.GroupSettings.OffsetY = -8
        _Reports.GroupSettings.OffsetX = 20
        _Reports.Selected = False

        _Reports.SelectedImageUrl = "/images/nav-reports-red.png"
        _Reports.ClickedImageUrl = "/images/nav-reports-red.png"
        _Reports.HoveredImageUrl = "/images/nav-reports-red.png"
        _Reports.ImageUrl = "/images/nav-reports-black.png"

        ' Group settings are set before the child is added, as in the other Build*Menu functions.
        BuildReportsGroupSettings(_Reports.GroupSettings)
        BuildReportsSecondaryMenu(_Reports.Items)

        Return _Reports
    End Function

    ''' <summary>
    ''' Makes the Preferences dropdown open upward.
    ''' </summary>
    Private Sub BuildPreferencesGroupSettings(ByVal settings As RadMenuItemGroupSettings)
        settings.ExpandDirection = ExpandDirection.Up
    End Sub
    ''' <summary>
    ''' Same shape as the Reports buttons, with inline icon and label.
    ''' </summary>
    Private Function BuildPreferencesButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PreferencesButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Preferences', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-preferences-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Preferences" & vbCrLf & "                                                                        "))
        Return button
    End Function
    ''' <summary>
    ''' Unlike the inline-literal buttons, this button's body comes from a resource chunk, 94458 +
    ''' 256 = 94714, where the next button's chunk begins. Its icon and label therefore cannot be
    ''' read from this code.
    ''' </summary>
    Private Function BuildEmailNotificationsButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmailNotificationsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Email Notifications', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94458, 256, True))
        Return button
    End Function
    ''' <summary>
    ''' Body taken from the resource chunk at 94714, which is 259 characters long and ends at 94973,
    ''' where the Preferences template opening starts.
    ''' </summary>
    Private Function BuildRemoteSessionCredentialsButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSessionCredentialsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Session Credentials', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94714, 259, True))
        Return button
    End Function
    ''' <summary>
    ''' Three Preferences buttons, each in its own psMenu div. Opening chunk: 94973 + 1052 = 96025,
    ''' which is where the closing chunk starts.
    ''' </summary>
    Private Sub BuildPreferencesTemplateControls(ByVal container As System.Web.UI.Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94973, 1052, True))
        Dim preferencesButton As LinkButton = BuildPreferencesButton()
        parser.AddParsedSubObject(preferencesButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim emailNotificationsButton As LinkButton = BuildEmailNotificationsButton()
        parser.AddParsedSubObject(emailNotificationsButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "))
        Dim remoteSessionCredentialsButton As LinkButton = BuildRemoteSessionCredentialsButton()
        parser.AddParsedSubObject(remoteSessionCredentialsButton)
        ' Closing markup. It ends at 96025 + 715 = 96740, where the Help template's opening chunk
        ' begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96025, 715, True))
    End Sub
    ''' <summary>
    ''' Single child item carrying the Preferences dropdown template.
    ''' </summary>
    Private Function BuildPreferencesTemplate() As RadMenuItem
        Dim _Template As New RadMenuItem
        _Template.ApplyStyleSheetSkin(Me)
        _Template.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildPreferencesTemplateControls))
        _Template.Value = "PreferencesTemplate"
        Return _Template
    End Function
    Private Sub BuildPreferencesSecondaryMenu(ByVal items As RadMenuItemCollection)
        items.Add(BuildPreferencesTemplate())
    End Sub
    ''' <summary>
    ''' Unlike Resets and Reports, no OffsetX or Selected value is set here, so those keep Telerik's
    ''' defaults and only the vertical offset is applied.
    ''' </summary>
    Private Function BuildPreferencesMenu() As Telerik.Web.UI.RadMenuItem
        Dim _Preferences As New Telerik.Web.UI.RadMenuItem
        _Preferences.ApplyStyleSheetSkin(Me)

        _Preferences.Value = "Preferences"

        _Preferences.GroupSettings.OffsetY = -8

        _Preferences.SelectedImageUrl = "/images/nav-preferences-red.png"
        _Preferences.ClickedImageUrl = "/images/nav-preferences-red.png"
        _Preferences.HoveredImageUrl = "/images/nav-preferences-red.png"
        _Preferences.ImageUrl = "/images/nav-preferences-black.png"

        ' Sets the expand direction to up and then adds the single template child.
        BuildPreferencesGroupSettings(_Preferences.GroupSettings)
        BuildPreferencesSecondaryMenu(_Preferences.Items)

        Return _Preferences
    End Function

    ''' <summary>
    ''' Administration has no child items and no group configuration. It acts through a client
    ''' onclick attribute instead of a dropdown.
    ''' </summary>
    Private Function BuildAdministrationMenu() As Telerik.Web.UI.RadMenuItem
        Dim _Administration As New Telerik.Web.UI.RadMenuItem
        _Administration.ApplyStyleSheetSkin(Me)

        _Administration.Value = "Administration"

        _Administration.GroupSettings.OffsetY = -8
        _Administration.SelectedImageUrl = "/images/nav-admin-red.png"
        _Administration.ClickedImageUrl = "/images/nav-admin-red.png"
        _Administration.HoveredImageUrl = "/images/nav-admin-red.png"
        _Administration.ImageUrl = "/images/nav-admin-black.png"
        ' IAttributeAccessor writes a raw attribute onto the item's markup. The script here has
        ' one argument and no return false, unlike the dropdown buttons.
        DirectCast(_Administration, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Administration');")

        Return _Administration
    End Function

    ''' <summary>
    ''' Makes the Help dropdown open upward.
    ''' </summary>
    Private Sub BuildHelpGroupSettings(ByVal settings As RadMenuItemGroupSettings)
        settings.ExpandDirection = ExpandDirection.Up
    End Sub
    ''' <summary>
    ''' The first of nine Help buttons. All share the Reports-button shape, and their inline
    ''' literals use shallower indentation than the other groups.
    ''' </summary>
    Private Function BuildBrowserExtensionManualButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "BrowserExtensionManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-chrome-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Browser Extension Manual" & vbCrLf & "                                                            "))
        Return button
    End Function
    ''' <summary>
    ''' The visible label differs from the script label passed to navMenuItemClicked.
    ''' </summary>
    Private Function BuildGuidedTourButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuidedTourButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Guided Tour', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-guided-tour-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Guided Tour of Passwordstate" & vbCrLf & "                                                            "))
        Return button
    End Function
    Private Function BuildMobileClientManualButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MobileClientManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-mobile-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Mobile Client Manual" & vbCrLf & "                                                            "))
        Return button
    End Function
    Private Function BuildOnlineHelpButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "OnlineHelpButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Online Help', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-web-servers-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Online Help" & vbCrLf & "                                                            "))
        Return button
    End Function
    ''' <summary>
    ''' The script label says Remote Session Launcher Help, while the visible text says Remote
    ''' Session Launcher.
    ''' </summary>
    Private Function BuildRemoteSessionLauncherHelpButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSessionLauncherHelpButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Session Launcher Help', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-launcher-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Remote Session Launcher" & vbCrLf & "                                                            "))
        Return button
    End Function
    Private Function BuildSecurityAdminManualButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityAdminManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-security-admins-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Security Administrators Manual" & vbCrLf & "                                                            "))
        Return button
    End Function
    Private Function BuildUserManualButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-user-accounts-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />User Manual" & vbCrLf & "                                                            "))
        Return button
    End Function
    Private Function BuildWebAPIDocumentationButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WebAPIDocumentationButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Web API Documentation', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-web-api-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Web API Documentation" & vbCrLf & "                                                            "))
        Return button
    End Function
    ''' <summary>
    ''' The label passed to the script, Whats New, has no apostrophe, so the single-quoted
    ''' JavaScript string stays intact. The visible text keeps the apostrophe.
    ''' </summary>
    Private Function BuildWhatsNewButton() As LinkButton
        Dim button As New LinkButton
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WhatsNewButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Whats New', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-new-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />What's New" & vbCrLf & "                                                            "))
        Return button
    End Function
    ''' <summary>
    ''' Nine buttons separated by resource chunks, not plain div literals. The opening chunk runs
    ''' 96740 + 929 = 97669. The separators are 314 characters each, giving 97669, 97983, 98297,
    ''' 98611, 98925, 99239, 99553 and 99867. The one before What's New is 370 characters (99867 +
    ''' 370 = 100237), and the closing chunk ends at 100910.
    ''' </summary>
    Private Sub BuildHelpTemplateControls(ByVal container As System.Web.UI.Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96740, 929, True))
        Dim browserExtensionManualButton As LinkButton = BuildBrowserExtensionManualButton()
        parser.AddParsedSubObject(browserExtensionManualButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97669, 314, True))
        Dim guidedTourButton As LinkButton = BuildGuidedTourButton()
        parser.AddParsedSubObject(guidedTourButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97983, 314, True))
        Dim mobileClientManualButton As LinkButton = BuildMobileClientManualButton()
        parser.AddParsedSubObject(mobileClientManualButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98297, 314, True))
        Dim onlineHelpButton As LinkButton = BuildOnlineHelpButton()
        parser.AddParsedSubObject(onlineHelpButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98611, 314, True))
        Dim remoteSessionLauncherHelpButton As LinkButton = BuildRemoteSessionLauncherHelpButton()
        parser.AddParsedSubObject(remoteSessionLauncherHelpButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98925, 314, True))
        Dim securityAdminManualButton As LinkButton = BuildSecurityAdminManualButton()
        parser.AddParsedSubObject(securityAdminManualButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99239, 314, True))
        Dim userManualButton As LinkButton = BuildUserManualButton()
        parser.AddParsedSubObject(userManualButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99553, 314, True))
        Dim webAPIDocumentationButton As LinkButton = BuildWebAPIDocumentationButton()
        parser.AddParsedSubObject(webAPIDocumentationButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99867, 370, True))
        Dim whatsNewButton As LinkButton = BuildWhatsNewButton()
        parser.AddParsedSubObject(whatsNewButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100237, 673, True))
    End Sub
    ''' <summary>
    ''' The Help child also gets a fixed 330-pixel width and a focused CSS class, which the other
    ''' template items do not set.
    ''' </summary>
    Private Function BuildHelpTemplate() As RadMenuItem
        Dim _Template As New RadMenuItem
        _Template.ApplyStyleSheetSkin(Me)
        _Template.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildHelpTemplateControls))
        _Template.FocusedCssClass = "BaseColor"
        _Template.Width = New Unit(330, UnitType.Pixel)
        _Template.Value = "HelpTemplate"
        Return _Template
    End Function
    Private Sub BuildHelpSecondaryMenu(ByVal items As RadMenuItemCollection)
        items.Add(BuildHelpTemplate())
    End Sub
    ''' <summary>
    ''' Offset 10 pixels up rather than the 8 used by the other entries, and like them it expands
    ''' upward with one template child.
    ''' </summary>
    Private Function BuildHelpMenu() As Telerik.Web.UI.RadMenuItem
        Dim _Help As New Telerik.Web.UI.RadMenuItem
        _Help.ApplyStyleSheetSkin(Me)

        _Help.Value = "Help"

        _Help.GroupSettings.OffsetY = -10
        _Help.SelectedImageUrl = "/images/nav-help-red.png"
        _Help.ClickedImageUrl = "/images/nav-help-red.png"
        _Help.HoveredImageUrl = "/images/nav-help-red.png"
        _Help.ImageUrl = "/images/nav-help-black.png"

        BuildHelpGroupSettings(_Help.GroupSettings)
        BuildHelpSecondaryMenu(_Help.Items)

        Return _Help
    End Function

    ''' <summary>
    ''' Fills the root menu collection, and Add order sets display order. Two items come from
    ''' __BuildControl__control92 and __BuildControl__control107, followed by Resets, Reports,
    ''' Preferences, Administration and Help.
    ''' </summary>
    Private Sub __BuildControl__control91(ByVal items As RadMenuItemCollection)
        Dim firstItem As RadMenuItem = __BuildControl__control92()
        items.Add(firstItem)
        Dim secondItem As RadMenuItem = __BuildControl__control107()
        items.Add(secondItem)
        Dim resetsItem As RadMenuItem = BuildResetsMenu()
        items.Add(resetsItem)
        Dim reportsItem As RadMenuItem = BuildReportsMenu()
        items.Add(reportsItem)
        Dim preferencesItem As RadMenuItem = BuildPreferencesMenu()
        items.Add(preferencesItem)
        Dim administrationItem As RadMenuItem = BuildAdministrationMenu()
        items.Add(administrationItem)
        Dim helpItem As RadMenuItem = BuildHelpMenu()
        items.Add(helpItem)
    End Sub

End Class
End Namespace
