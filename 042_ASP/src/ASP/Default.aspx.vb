Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Shared by every instance of the page: once set to True, later constructors skip loading the
    ''' string resource and the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' The page's string resource from ReadStringResource; every CreateResourceBasedLiteralControl
    ''' and WriteUTF8ResourceString call in this class reads a slice of it by offset and length.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped list of the markup file and code-behind file this page depends on, built once in the
    ''' constructor.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' The virtual path is set on every instance, while the resource and dependency setup below
        ' runs only for the first instance in the application domain.
        Me.AppRelativeVirtualPath = "~/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' A VB array bound is the upper index, so dependencies(1) holds two entries, at
            ' indexes 0 and 1.
            Dim dependencies(1) As String
            dependencies(0) = "~/Default.aspx"
            dependencies(1) = "~/Default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            ' The flag is set only after both shared fields are filled, so if ReadStringResource
            ' throws, the flag stays False and the next instance tries again.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False means handlers are not wired to page events by method name, so any page
    ''' event handler has to be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlLink
        ' Favicon link; the "~" in Href is resolved against the application root when the link
        ' renders inside a server-side head.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "image/x-icon")
        __ctrl.Href = "~/images/favicon.ico"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        ' The site stylesheet is added before the menu stylesheet, so where their rules have equal
        ' specificity, the menu sheet wins because it comes later in the cascade.
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
        __ctrl.Href = "~/App_Themes/Menu.MetroTouch.css"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
        ' The title element gets no text here, so a page title has to be assigned elsewhere.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As New System.Web.UI.WebControls.Literal()
        ' The literal is stored in the litHead field before it is added to the tree, so page code
        ' can reach it by that field.
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage1() As RadCodeBlock
        Dim __ctrl As New RadCodeBlock()
        ' TrackCodeUsage1 and TrackCodeUsage2 are empty code blocks; in the head they sit before
        ' and after the two script-bearing blocks.
        Me.TrackCodeUsage1 = __ctrl
        __ctrl.ID = "TrackCodeUsage1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock3() As RadCodeBlock
        Dim __ctrl As New RadCodeBlock()
        Me.RadCodeBlock3 = __ctrl
        __ctrl.ID = "RadCodeBlock3"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' RadCodeBlock3 holds only static content: resource bytes from offset 0 with length 4276.
        ' RadCodeBlock1's first slice begins right after it, at offset 4276.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 4276, True))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim __ctrl As New RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        ' RadCodeBlock1 has no parsed children and renders through __RenderRadCodeBlock1 instead.
        ' The delegate runs at render time, so session and query values come from the request
        ' being rendered.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits RadCodeBlock1's script by alternating static resource slices with per-request values.
    ''' The slices are contiguous: 4276 + 1969 = 6245, the next offset, and so on up to 73944 + 4403
    ''' = 78347, where the static head literal begins. Each written value falls inside a quoted
    ''' JavaScript string that the preceding text opens and the following "'; text closes.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 4276, 1969, True)
        ' Session values go through Write(Object), so a missing key writes nothing and leaves an
        ' empty JavaScript string such as var BuildNo = ''.
        __w.Write(Session("BuildNo"))
        __w.Write("';" & vbCrLf & "                    var ProposedBuildNo = '")
        __w.Write(Session("ProposedBuildNo"))
        Me.WriteUTF8ResourceString(__w, 6245, 371, True)
        __w.Write(Session("MenuPinned"))
        __w.Write("';" & vbCrLf & "                    var NavigationMenuType = '")
        __w.Write(Session("NavigationMenuType"))
        Me.WriteUTF8ResourceString(__w, 6616, 454, True)
        __w.Write(Session("PolicyAlertOption"))
        __w.Write("';" & vbCrLf & "                    var UAPAccepted = '")
        __w.Write(Session("UAPAccepted"))
        __w.Write("';" & vbCrLf & "                    var UAPReadForActiveSession = '")
        __w.Write(Session("PolicyReadForActiveSession"))
        __w.Write("';" & vbCrLf & "                    var intHandshakeRequestID = '")
        ' JavaScriptStringEncode escapes quotes and backslashes so the query value cannot end the
        ' single-quoted string it sits in. A missing HandshakeRequestID encodes to an empty
        ' string.
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
        __w.Write("';" & vbCrLf & "                    var outstandingHandshakeRequests = '")
        ' The result of QueryHandshakeRequests fills the outstandingHandshakeRequests string
        ' opened just before it.
        __w.Write(QueryHandshakeRequests())
        Me.WriteUTF8ResourceString(__w, 7070, 1315, True)
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPassword")))
        __w.Write("';" & vbCrLf & "                    var viewPasswordListLink = '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewPasswordList")))
        __w.Write("';" & vbCrLf & "                    var viewFolderLink = '")
        __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("ViewFolder")))
        Me.WriteUTF8ResourceString(__w, 8385, 349, True)
        ' Writes the whole query string in its URL-encoded name=value&name=value form.
        __w.Write(Request.QueryString.ToString())
        Me.WriteUTF8ResourceString(__w, 8734, 1382, True)
        ' The access-request script, including the use of PendingAccessRequestsLabel's client ID,
        ' is emitted only when Session("PassiveNode") compares equal to False.
        If Session("PassiveNode") = False Then
            __w.Write(vbCrLf & "                    var intAccessRequestCount = '")
            __w.Write(Session("AccessRequestCount"))
            Me.WriteUTF8ResourceString(__w, 10116, 307, True)
            ' The client ID is written rather than the server ID because the rendered element id
            ' can carry naming-container prefixes.
            __w.Write(PendingAccessRequestsLabel.ClientID)
            Me.WriteUTF8ResourceString(__w, 10423, 1847, True)
        End If
        Me.WriteUTF8ResourceString(__w, 12270, 4546, True)
        __w.Write(Session("AutoClearClipboard"))
        Me.WriteUTF8ResourceString(__w, 16816, 1611, True)
        ' NoEmails' client ID is written twice per conditional, once for each branch of the
        ' if/else that sets the queued-email text. The same pattern repeats in the next resource
        ' slice.
        __w.Write(NoEmails.ClientID)
        __w.Write("').innerHTML = NoEmails + "" Queued Email""; //Need to use the ClientID here otherwise it won't work in Chrome and Firefox" & vbCrLf & "                         else" & vbCrLf & "                             document.getElementById('")
        __w.Write(NoEmails.ClientID)
        Me.WriteUTF8ResourceString(__w, 18427, 937, True)
        __w.Write(NoEmails.ClientID)
        __w.Write("').innerHTML = NoEmails + "" Queued Email""; //Need to use the ClientID here otherwise it won't work in Chrome and Firefox" & vbCrLf & "                        else" & vbCrLf & "                            document.getElementById('")
        __w.Write(NoEmails.ClientID)
        Me.WriteUTF8ResourceString(__w, 19364, 485, True)
        ' ActiveUsersLabel is looked up by client ID in two separate script sections.
        __w.Write(ActiveUsersLabel.ClientID)
        Me.WriteUTF8ResourceString(__w, 19849, 590, True)
        __w.Write(ActiveUsersLabel.ClientID)
        Me.WriteUTF8ResourceString(__w, 20439, 1346, True)
        ' This reference to PendingAccessRequestsLabel lies outside the PassiveNode check, so it
        ' is rendered on passive nodes too.
        __w.Write(PendingAccessRequestsLabel.ClientID)
        Me.WriteUTF8ResourceString(__w, 21785, 548, True)
        ' Chooses the upgrade page that setDefaultShellContent opens: default.aspx when the node
        ' is not passive, and defaultha.aspx in every other case, including any PassiveNode value
        ' that does not compare equal to False.
        If Session("PassiveNode") = False Then
            __w.Write(vbCrLf & "                    setDefaultShellContent('Passwordstate Upgrade', '/upgrades/default.aspx?NavFrom=UpgradeNotification');" & vbCrLf & "                    ")
        Else
            __w.Write(vbCrLf & "                    setDefaultShellContent('Passwordstate Upgrade', '/upgrades/defaultha.aspx?NavFrom=UpgradeNotification');" & vbCrLf & "                    ")
        End If
        Me.WriteUTF8ResourceString(__w, 22333, 2204, True)
        ' ClickToOpenNavMenu is written into two separate script sections, here and before the
        ' second pass over the menus.
        __w.Write(Session("ClickToOpenNavMenu"))
        Me.WriteUTF8ResourceString(__w, 24537, 1100, True)
        __w.Write(RadMenu1.ClientID)
        Me.WriteUTF8ResourceString(__w, 25637, 26730, True)
        __w.Write(RadMenu1.ClientID)
        Me.WriteUTF8ResourceString(__w, 52367, 284, True)
        ' These writes build a client-side switch that maps menu names to menus: 'Tools' to
        ' RadMenu3, 'Resets' to RadMenu4, 'Reports' to RadMenu5, 'Preferences' to RadMenu6,
        ' 'Administration' to RadMenu7 and 'Help' to RadMenu8. The case for RadMenu2 comes from
        ' the resource slice before it.
        __w.Write(RadMenu2.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Tools':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu3.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Resets':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu4.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Reports':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu5.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Preferences':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu6.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Administration':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu7.ClientID)
        __w.Write(""");" & vbCrLf & "                                break;" & vbCrLf & vbCrLf & "                            case 'Help':" & vbCrLf & "                                menu = $find(""")
        __w.Write(RadMenu8.ClientID)
        Me.WriteUTF8ResourceString(__w, 52651, 1953, True)
        __w.Write(Session("ClickToOpenNavMenu"))
        ' RadMenu1 through RadMenu8 appear in order in this pass. Three later passes repeat
        ' RadMenu2 through RadMenu8 in the same order, each menu between its own resource slice,
        ' so adding or removing a menu changes every pass.
        Me.WriteUTF8ResourceString(__w, 54604, 469, True)
        __w.Write(RadMenu1.ClientID)
        Me.WriteUTF8ResourceString(__w, 55073, 2191, True)
        __w.Write(RadMenu2.ClientID)
        Me.WriteUTF8ResourceString(__w, 57264, 548, True)
        __w.Write(RadMenu3.ClientID)
        Me.WriteUTF8ResourceString(__w, 57812, 536, True)
        __w.Write(RadMenu4.ClientID)
        Me.WriteUTF8ResourceString(__w, 58348, 538, True)
        __w.Write(RadMenu5.ClientID)
        Me.WriteUTF8ResourceString(__w, 58886, 540, True)
        __w.Write(RadMenu6.ClientID)
        Me.WriteUTF8ResourceString(__w, 59426, 548, True)
        __w.Write(RadMenu7.ClientID)
        Me.WriteUTF8ResourceString(__w, 59974, 554, True)
        __w.Write(RadMenu8.ClientID)
        Me.WriteUTF8ResourceString(__w, 60528, 1043, True)
        __w.Write(RadMenu2.ClientID)
        Me.WriteUTF8ResourceString(__w, 61571, 451, True)
        __w.Write(RadMenu3.ClientID)
        Me.WriteUTF8ResourceString(__w, 62022, 443, True)
        __w.Write(RadMenu4.ClientID)
        Me.WriteUTF8ResourceString(__w, 62465, 444, True)
        __w.Write(RadMenu5.ClientID)
        Me.WriteUTF8ResourceString(__w, 62909, 445, True)
        __w.Write(RadMenu6.ClientID)
        Me.WriteUTF8ResourceString(__w, 63354, 449, True)
        __w.Write(RadMenu7.ClientID)
        Me.WriteUTF8ResourceString(__w, 63803, 452, True)
        __w.Write(RadMenu8.ClientID)
        Me.WriteUTF8ResourceString(__w, 64255, 1057, True)
        __w.Write(RadMenu2.ClientID)
        Me.WriteUTF8ResourceString(__w, 65312, 515, True)
        __w.Write(RadMenu3.ClientID)
        Me.WriteUTF8ResourceString(__w, 65827, 503, True)
        __w.Write(RadMenu4.ClientID)
        Me.WriteUTF8ResourceString(__w, 66330, 505, True)
        __w.Write(RadMenu5.ClientID)
        Me.WriteUTF8ResourceString(__w, 66835, 507, True)
        __w.Write(RadMenu6.ClientID)
        Me.WriteUTF8ResourceString(__w, 67342, 515, True)
        __w.Write(RadMenu7.ClientID)
        Me.WriteUTF8ResourceString(__w, 67857, 521, True)
        __w.Write(RadMenu8.ClientID)
        Me.WriteUTF8ResourceString(__w, 68378, 556, True)
        __w.Write(RadMenu2.ClientID)
        Me.WriteUTF8ResourceString(__w, 68934, 460, True)
        __w.Write(RadMenu3.ClientID)
        Me.WriteUTF8ResourceString(__w, 69394, 454, True)
        __w.Write(RadMenu4.ClientID)
        Me.WriteUTF8ResourceString(__w, 69848, 453, True)
        __w.Write(RadMenu5.ClientID)
        Me.WriteUTF8ResourceString(__w, 70301, 454, True)
        __w.Write(RadMenu6.ClientID)
        Me.WriteUTF8ResourceString(__w, 70755, 458, True)
        __w.Write(RadMenu7.ClientID)
        Me.WriteUTF8ResourceString(__w, 71213, 461, True)
        __w.Write(RadMenu8.ClientID)
        Me.WriteUTF8ResourceString(__w, 71674, 1627, True)
        ' The combo box is found by client ID, and the value of its selected item becomes
        ' PasswordGeneratorID in the script.
        __w.Write(PasswordGeneratorComboBox.ClientID)
        __w.Write("');" & vbCrLf & "                    var PasswordGeneratorID = combo.get_selectedItem().get_value();" & vbCrLf & vbCrLf & "                    var UserID = '")
        __w.Write(System.Web.HttpUtility.HtmlEncode(Session("UserID").Replace("\", "-")))
        Me.WriteUTF8ResourceString(__w, 73301, 643, True)
        __w.Write(Session("PasswordGeneratorAPIKey"))
        ' The last slice ends at offset 78347, where the static literal added to the head starts.
        Me.WriteUTF8ResourceString(__w, 73944, 4403, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage2() As RadCodeBlock
        Dim __ctrl As New RadCodeBlock()
        Me.TrackCodeUsage2 = __ctrl
        __ctrl.ID = "TrackCodeUsage2"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        ' Builds the server-side head. Children render in the order they are added: favicon, site
        ' stylesheet, menu stylesheet, static markup, title, litHead, then the four code blocks.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim iconLink As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control2()
        Dim styleLink As System.Web.UI.HtmlControls.HtmlLink
        Dim menuStyleLink As System.Web.UI.HtmlControls.HtmlLink
        Dim pageTitle As System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim trackCodeBlock1 As RadCodeBlock
        Dim codeBlock3 As RadCodeBlock
        Dim codeBlock1 As RadCodeBlock
        Dim trackCodeBlock2 As RadCodeBlock
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(iconLink)
        styleLink = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(styleLink)
        menuStyleLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(menuStyleLink)
        ' Static head markup of 278 bytes, starting at offset 78347, right after RadCodeBlock1's
        ' last slice (73944 + 4403).
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78347, 278, True))
        pageTitle = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(pageTitle)
        headLiteral = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(headLiteral)
        trackCodeBlock1 = Me.__BuildControlTrackCodeUsage1()
        __parser.AddParsedSubObject(trackCodeBlock1)
        codeBlock3 = Me.__BuildControlRadCodeBlock3()
        ' RadCodeBlock3 is added before RadCodeBlock1, so its static script at resource offsets 0
        ' to 4275 renders above the session-dependent script.
        __parser.AddParsedSubObject(codeBlock3)
        codeBlock1 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(codeBlock1)
        trackCodeBlock2 = Me.__BuildControlTrackCodeUsage2()
        __parser.AddParsedSubObject(trackCodeBlock2)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        ' The timeout is in seconds: 3600 allows an asynchronous postback to run for up to one
        ' hour.
        __ctrl.AsyncPostBackTimeout = 3600
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPopupWindow() As RadWindowManager
        Dim __ctrl As New RadWindowManager()
        Me.PopupWindow = __ctrl
        ' The style sheet skin is applied before the explicit settings below, so these values take
        ' precedence over any skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PopupWindow"
        __ctrl.Skin = "Metro"
        ' Default popup size is 400 by 200 pixels; AutoSizeBehaviors then lets width and height
        ' scale with the content.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(400.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.VisibleStatusbar = False
        __ctrl.Modal = True
        ' Only the Resize and Move behavior flags are set; other window behaviors are left out of
        ' the combined flags.
        __ctrl.Behaviors = WindowBehaviors.Resize Or WindowBehaviors.Move
        __ctrl.VisibleTitlebar = True
        __ctrl.AutoSizeBehaviors = WindowAutoSizeBehaviors.WidthProportional Or WindowAutoSizeBehaviors.HeightProportional
        __ctrl.ShowContentDuringLoad = False
        __ctrl.ReloadOnShow = False
        __ctrl.VisibleOnPageLoad = False
        ' Together with ReloadOnShow False, DestroyOnClose means a closed window is discarded
        ' rather than kept for reuse.
        __ctrl.DestroyOnClose = True
        __ctrl.KeepInScreenBounds = True
        ' These strings name JavaScript functions that must exist in the page script; a rename on
        ' either side breaks the client events.
        __ctrl.OnClientClose = "OnClientCloseHandler"
        __ctrl.OnClientDragStart = "WindowDragStart"
        ' The inline z-index of 7002 with !important is meant to place the popup windows above
        ' other positioned page elements.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        ' Control IDs here are plain strings matched against controls at run time, so renaming
        ' PopUpMessage or ClearClipboardButton requires changing these settings too.
        __ctrl.ControlID = "PopUpMessage"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control9()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "PopUpMessage"
        ' Each AjaxSetting lists the source control as its own updated control, so an AJAX request
        ' from PopUpMessage refreshes PopUpMessage itself.
        Me.__BuildControl__control8(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim __ctrl As New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearClipboardButton"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl As AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxSetting
        Dim __ctrl As New AjaxSetting()
        __ctrl.AjaxControlID = "ClearClipboardButton"
        Me.__BuildControl__control11(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As AjaxSettingsCollection)
        ' Fills RadAjaxManager1's settings with two entries: one for PopUpMessage and one for
        ' ClearClipboardButton. Each entry updates only its own control.
        Dim popUpSetting As AjaxSetting = Me.__BuildControl__control7()
        __ctrl.Add(popUpSetting)
        Dim clipboardSetting As AjaxSetting = Me.__BuildControl__control10()
        __ctrl.Add(clipboardSetting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim __ctrl As New RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        ' The timeout is passed as a string attribute through IAttributeAccessor, not as a typed
        ' property like the one on RadScriptManager1.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Me.__BuildControl__control6(__ctrl.AjaxSettings)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As System.Web.UI.HtmlControls.HtmlImage
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlImage()
        Me.PasswordstateLogo = __ctrl
        __ctrl.ID = "PasswordstateLogo"
        __ctrl.Src = "/images/logos/passwordstate_logo.png"
        __ctrl.Alt = "Passwordstate Home Page"
        ' Floating the logo left, with right padding, places the build text divs beside it on the
        ' same line.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        Me.BuildLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BuildLabel"
        ' BuildLabel starts empty; the build text is not set here.
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBuildDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.BuildDiv = __ctrl
        __ctrl.ID = "BuildDiv"
        ' BuildDiv renders by default. PassiveNodeMessage and NewBuildDiv start with Visible False
        ' and are left out of the output entirely until set visible.
        __ctrl.Visible = True
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim buildLabelControl As System.Web.UI.WebControls.Label
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
        buildLabelControl = Me.__BuildControlBuildLabel()
        __parser.AddParsedSubObject(buildLabelControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassiveNodeMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PassiveNodeMessage = __ctrl
        __ctrl.ID = "PassiveNodeMessage"
        __ctrl.Visible = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px; margin-left: 7px; margin-right: 15px;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Fixed passive-node notice; it appears only if the div is made visible.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            (High Availability Passive Node - Read Only)&nbsp;" & vbCrLf & "                                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label()
        Me.NewBuildLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NewBuildLabel"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNewBuildDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.NewBuildDiv = __ctrl
        __ctrl.ID = "NewBuildDiv"
        __ctrl.Visible = False
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim newBuildLabelControl As System.Web.UI.WebControls.Label
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' NewBuildLabel sits inside this anchor, so its text is the clickable upgrade link. The
        ' onclick returns false, so the "#" href does not navigate.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            <a href=""#"" onclick=""upgradePasswordstate(); return false;"" title="""" style=""color: White; text-decoration: underline;"">" & vbCrLf & "                                                "))
        newBuildLabelControl = Me.__BuildControlNewBuildLabel()
        __parser.AddParsedSubObject(newBuildLabelControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</a>&nbsp;&nbsp;" & vbCrLf & "                                        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlA5() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlAnchor()
        Me.A5 = __ctrl
        __ctrl.ID = "A5"
        __ctrl.HRef = "#"
        ' The same anchor pattern as the upgrade link: onclick runs
        ' viewAdminAreaForMaintenanceMode, and returning false stops the "#" jump.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "viewAdminAreaForMaintenanceMode(); return false;")
        __ctrl.Title = ""
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Maintenance Mode"))
        Return __ctrl
    End Function

End Class
End Namespace
