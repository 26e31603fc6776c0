Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    ''' <summary>
    ''' This class builds the page's whole control tree. Each named control is stored in the
    ''' matching field inherited from remotesessionlauncher_editcredential.
    ''' </summary>
    Public Class remotesessionlauncher_editcredential_aspx
        Inherits Global.remotesessionlauncher_editcredential

        ''' <summary>
        ''' Shared across every instance of this page type. It turns True only after the constructor
        ''' has stored both the string resource and the dependency list, so a True value means both
        ''' of the other Shared fields are filled.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource, read once by the first constructor.
        ''' FrameworkInitialize passes it to SetStringResourcePointer, and every
        ''' CreateResourceBasedLiteralControl call in the tree builders takes an offset and a length
        ''' into it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the wrapped form of the two file paths listed in the constructor.
        ''' FrameworkInitialize adds it to the response on every request, not just the first.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Runs once per request, because each request gets its own page instance. The virtual path
        ''' is set on every instance. The string resource and dependency list are read only while
        ''' the flag is still False, and are then shared through the Shared fields that
        ''' FrameworkInitialize reads later.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            ' Every instance gets this path. The page's TemplateSourceDirectory, and so the base
            ' for its relative URLs, is taken from it.
            Me.AppRelativeVirtualPath = "~/remotesessionlauncher/editcredential.aspx"
            ' The shared fields are filled only by the first instance created. Later instances
            ' reuse the same string resource and dependency list.
            If Not __initialized Then
                ' ReadStringResource returns the resource object tied to this page type. The
                ' builders never read it directly, only in slices through
                ' CreateResourceBasedLiteralControl.
                __stringResource = Me.ReadStringResource()
                ' Dim dependencies(1) gives an upper bound of 1, so the array has exactly two
                ' slots, 0 and 1, one for each path below.
                Dim dependencies(1) As String
                dependencies(0) = "~/remotesessionlauncher/editcredential.aspx"
                dependencies(1) = "~/remotesessionlauncher/editcredential.aspx.vb"
                ' The raw virtual paths are wrapped once here. FrameworkInitialize then hands the
                ' wrapped object to AddWrappedFileDependencies on every request.
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                ' The flag is set last, after both Shared fields hold their values.
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                ' With False, handlers such as Page_Load are not wired up by their names. The
                ' page's events must be attached explicitly, for example with Handles clauses, or
                ' they never run.
                Dim result As Boolean = False
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Builds the stylesheet link. It is called only from __BuildControlHead1, which adds the
        ''' link as the head's first child, so the stylesheet is requested ahead of the two scripts.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim result As HtmlLink
            Dim ctl As HtmlLink = New HtmlLink()
            ' HtmlLink resolves the leading ~ to the application root when it renders.
            ctl.Href = "~/App_Themes/stylesheet-7721.css"
            ' HtmlLink offers Href as its only typed property, so rel and type are set through
            ' IAttributeAccessor and rendered as given.
            CType(ctl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctl, IAttributeAccessor).SetAttribute("type", "text/css")
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds an empty title element. A value given to Page.Title is written into this element
        ''' through the head, so the page title stays blank until something assigns it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim result As HtmlTitle
            Dim ctl As HtmlTitle = New HtmlTitle()
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds litHead and stores it in the inherited field before setting its ID. Code in the
        ''' inherited class can then reach the literal through litHead without a FindControl lookup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim result As Literal
            Dim ctl As Literal = New Literal()
            ' No text is set here. Anything assigned to litHead renders inside the head, after the
            ' title.
            litHead = ctl
            ctl.ID = "litHead"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds RadCodeBlock1 with exactly one child, the first slice of the string resource. No
        ''' server controls are placed inside it, only that markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim result As Telerik.Web.UI.RadCodeBlock
            Dim ctl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctl
            ctl.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = ctl
            ' Offset 0 with length 420 covers characters 0 through 419. The next slice, the first
            ' one in CredentialDetailsPage, starts at 420, so this length and that offset have to
            ' change together.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 420, True))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the head. Its children are added in this order: the stylesheet link, the two
        ''' script tags, the title, litHead and RadCodeBlock1. Render order follows the order of
        ''' adding, so jQuery loads before cs_library-7623 and both follow the stylesheet.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim result As HtmlHead
            ' The string argument is the tag name that the control renders.
            Dim ctl As HtmlHead = New HtmlHead("head")
            Head1 = ctl
            ctl.ID = "Head1"
            Dim stylesheetLink As HtmlLink = __BuildControl__control2()
            Dim pageTitle As HtmlTitle
            Dim headLiteral As Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As IParserAccessor = ctl
            parser.AddParsedSubObject(stylesheetLink)
            ' Unlike the stylesheet, these script paths are root-relative and are not rewritten.
            ' They point at /App_JScript under the host root whatever the application's virtual
            ' directory.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            ' The title is added after the script literal, so it renders below the scripts inside
            ' the head.
            pageTitle = __BuildControl__control3()
            parser.AddParsedSubObject(pageTitle)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            ' RadCodeBlock1 is the head's last child, so its resource markup follows both scripts
            ' and whatever text litHead holds.
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds RadScriptManager1. Only its ID and timeout are set here. form1 adds it as its
        ''' first control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim result As Telerik.Web.UI.RadScriptManager
            Dim ctl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctl
            ctl.ID = "RadScriptManager1"
            ' The value is in seconds. 3600 gives a partial postback one hour before the browser
            ' gives up, against the 90-second default.
            ctl.AsyncPostBackTimeout = 3600
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the only update target of QueryButton's AJAX setting. Both IDs are plain strings
        ''' that the manager looks up later. Renaming RadMultiPage1 or RadAjaxLoadingPanel1
        ''' therefore also means changing these strings, or the setting no longer finds its
        ''' controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxUpdatedControl
            Dim result As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctl.ControlID = "RadMultiPage1"
            ctl.LoadingPanelID = "RadAjaxLoadingPanel1"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Fills the setting's UpdatedControls with exactly one entry, the target built by
        ''' __BuildControl__control7.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control7()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Builds the one AJAX setting that RadAjaxManager1 holds. The call chain is
        ''' RadAjaxManager1, then __BuildControl__control4, __BuildControl__control5,
        ''' __BuildControl__control6 and __BuildControl__control7, and each step fills one level of
        ''' the setting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxSetting
            Dim result As Telerik.Web.UI.AjaxSetting
            Dim ctl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' Only postbacks from QueryButton go through the AJAX manager here. They refresh
            ' RadMultiPage1, both tab pages and the grid, and show RadAjaxLoadingPanel1 over it
            ' while the request is pending.
            ctl.AjaxControlID = "QueryButton"
            __BuildControl__control6(ctl.UpdatedControls)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Adds the single setting to the manager's AjaxSettings. No other Add is made, so the
        ''' manager has exactly one setting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting As Telerik.Web.UI.AjaxSetting = __BuildControl__control5()
            __ctrl.Add(setting)
        End Sub

        ''' <summary>
        ''' Builds RadAjaxManager1. form1 places it right after the script manager and before
        ''' MainPanel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim result As Telerik.Web.UI.RadAjaxManager
            Dim ctl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctl
            ' The style sheet theme skin is applied before the properties set below. Any value set
            ' explicitly here overrides the skin.
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadAjaxManager1"
            ' The timeout is passed as a raw attribute rather than a typed property. Its value
            ' matches the script manager's 3600 seconds.
            CType(ctl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The setting names QueryButton only by an ID string. The button itself is built
            ' later, inside QueryResultsTab, so nothing in this build resolves that ID while the
            ' tree is being assembled.
            __BuildControl__control4(ctl.AjaxSettings)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the title icon. MainPanel places it inside its title div, just before the
        ''' resource slice at offset 2581.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim result As Image
            Dim ctl As Image = New Image()
            Image2 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Image2"
            ' The ~ prefix makes the icon path relative to the application root rather than to the
            ' remotesessionlauncher folder.
            ctl.ImageUrl = "~/images/black-credentials-16.png"
            ctl.ImageAlign = ImageAlign.Baseline
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the info icon for PermissionsAlert. While that div's Visible is False, this image
        ''' is not rendered either, because a hidden parent hides all of its children.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim result As Image
            Dim ctl As Image = New Image()
            Image1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Image1"
            ctl.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom aligns the icon's lower edge with the lowest element on the line, while
            ' the title icon uses Baseline.
            ctl.ImageAlign = ImageAlign.AbsBottom
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the permission warning as a div with three children: a whitespace literal, Image1
        ''' and the fixed message text. The PermissionsAlert field is the handle that code uses to
        ''' show it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPermissionsAlert() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim ctl As HtmlGenericControl = New HtmlGenericControl("div")
            PermissionsAlert = ctl
            ctl.ID = "PermissionsAlert"
            ' The div is not rendered at all until Visible is set to True. The permission message
            ' only appears once that happens.
            ctl.Visible = False
            Dim alertImage As Image
            Dim parser As IParserAccessor = ctl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            alertImage = __BuildControlImage1()
            parser.AddParsedSubObject(alertImage)
            ' The message ends with two line breaks, which separate it from the tab strip that
            ' MainPanel adds next.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;You do not have permission to the linked Password record for this Remote Session Credential, so you are unable to make any changes on this screen.<br /><br />" & vbCrLf & "    "))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the first tab, labelled Query Properties. Only its text is set, with no Value or
        ''' other identifier.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.RadTab
            Dim result As Telerik.Web.UI.RadTab
            Dim ctl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctl.ApplyStyleSheetSkin(Me)
            ctl.Text = "Query Properties"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the second tab, labelled Query Results. As with the first tab, only its text is
        ''' set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As Telerik.Web.UI.RadTab
            Dim result As Telerik.Web.UI.RadTab
            Dim ctl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            ctl.ApplyStyleSheetSkin(Me)
            ctl.Text = "Query Results"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Adds the two tabs in this order, which gives Query Properties index 0 and Query Results
        ''' index 1. The strip's SelectedIndex of 0 refers to the first of them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim propertiesTab As Telerik.Web.UI.RadTab = __BuildControl__control9()
            __ctrl.Add(propertiesTab)
            Dim resultsTab As Telerik.Web.UI.RadTab = __BuildControl__control10()
            __ctrl.Add(resultsTab)
        End Sub

        ''' <summary>
        ''' Builds the tab strip shown above RadMultiPage1. The tabs themselves are added last,
        ''' after the width, selection, skin and MultiPageID link are set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim result As Telerik.Web.UI.RadTabStrip
            Dim ctl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadTabStrip1"
            ctl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            Dim sizedCtl As Telerik.Web.UI.RadTabStrip = ctl
            ' At 742 px the strip is 2 px wider than RadMultiPage1's 740 px and 2 px narrower than
            ' the 744 px button table, so all three line up within a few pixels.
            Dim size As Unit = New Unit(742.0, UnitType.Pixel)
            sizedCtl.Width = size
            ctl.SelectedIndex = 0
            ' Tabs and page views are paired by position: tab 0 shows CredentialDetailsPage and
            ' tab 1 shows QueryResultsTab. Reordering either list without the other mismatches
            ' them. Both start at index 0.
            ctl.MultiPageID = "RadMultiPage1"
            ctl.Skin = "Metro"
            ' Switching tabs runs no validators. An empty Description does not block moving to
            ' Query Results.
            ctl.CausesValidation = False
            __BuildControl__control8(ctl.Tabs)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Description label. The required star that follows it is plain markup, not a
        ''' control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label2 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label2"
            ctl.Text = "Description:"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Description box. RequiredFieldValidator1 names it through ControlToValidate =
        ''' "Description", so this ID has to stay the same for that check to find the box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDescription() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            Description = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Description"
            Dim sizedCtl As TextBox = ctl
            Dim size As Unit = New Unit(480.0, UnitType.Pixel)
            sizedCtl.Width = size
            ' MaxLength only becomes the browser's maxlength attribute. Text that reaches the
            ' server is not cut to 200 characters by this setting.
            ctl.MaxLength = 200
            ' With AutoPostBack off, typed text reaches the server only with the next postback
            ' raised by another control.
            ctl.AutoPostBack = False
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label5 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label5"
            ctl.Text = "Host Name Match:"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the host name text box. It is 480 px wide like Description, and no validator is
        ''' attached to it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHostName() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            HostName = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "HostName"
            Dim sizedCtl As TextBox = ctl
            Dim size As Unit = New Unit(480.0, UnitType.Pixel)
            sizedCtl.Width = size
            ' This is the same browser-side limit, here 1000 characters.
            ctl.MaxLength = 1000
            ctl.AutoPostBack = False
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label1"
            ctl.Text = "Host Type(s):"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the host type filter. No items are added here, so the list stays empty until
        ''' items are supplied elsewhere, and until then EmptyMessage is all the user sees.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHostTypes() As Telerik.Web.UI.RadComboBox
            Dim result As Telerik.Web.UI.RadComboBox
            Dim ctl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            HostTypes = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "HostTypes"
            ctl.Skin = "Metro"
            Dim sizedCtl As Telerik.Web.UI.RadComboBox = ctl
            Dim size As Unit = New Unit(483.0, UnitType.Pixel)
            sizedCtl.Width = size
            ctl.AutoPostBack = False
            ' Check boxes let several host types be chosen at once. EmptyMessage shows while none
            ' is checked.
            ctl.CheckBoxes = True
            ctl.EmptyMessage = "-- Host Type Filter --"
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label3 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label3"
            ctl.Text = "Operating System(s):"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the operating system filter. Like HostTypes, it gets no items here and allows
        ''' several entries to be checked. Unlike HostTypes, it limits the open list to 300 px and
        ''' sets CausesValidation to False.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlOperatingSystems() As Telerik.Web.UI.RadComboBox
            Dim result As Telerik.Web.UI.RadComboBox
            Dim ctl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            OperatingSystems = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "OperatingSystems"
            ctl.Skin = "Metro"
            Dim sizedCtl As Telerik.Web.UI.RadComboBox = ctl
            Dim size As Unit = New Unit(483.0, UnitType.Pixel)
            sizedCtl.Width = size
            ctl.AutoPostBack = False
            ctl.CheckBoxes = True
            Dim heightCtl As Telerik.Web.UI.RadComboBox = ctl
            size = New Unit(300.0, UnitType.Pixel)
            ' The open drop-down grows to 300 px and then scrolls.
            heightCtl.MaxHeight = size
            ctl.CausesValidation = False
            ctl.EmptyMessage = "-- Operating Systems Filter --"
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel6() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label6 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label6"
            ctl.Text = "Connection Type"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the RDP option. Each of the four options uses the same string for Value and Text,
        ''' so SelectedValue always equals the label the user picked.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As ListItem
            Dim result As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "RDP"
            item.Text = "RDP"
            result = item
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As ListItem
            Dim result As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "SSH"
            item.Text = "SSH"
            result = item
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As ListItem
            Dim result As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "Telnet"
            item.Text = "Telnet"
            result = item
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As ListItem
            Dim result As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "VNC"
            item.Text = "VNC"
            result = item
            Return result
        End Function

        ''' <summary>
        ''' Adds the options in the order RDP, SSH, Telnet, VNC, which gives them indices 0 to 3.
        ''' None is marked Selected, so on first render SelectedIndex is -1 and SelectedValue is an
        ''' empty string.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As ListItemCollection)
            Dim rdpItem As ListItem = __BuildControl__control12()
            __ctrl.Add(rdpItem)
            Dim sshItem As ListItem = __BuildControl__control13()
            __ctrl.Add(sshItem)
            Dim telnetItem As ListItem = __BuildControl__control14()
            __ctrl.Add(telnetItem)
            Dim vncItem As ListItem = __BuildControl__control15()
            __ctrl.Add(vncItem)
        End Sub

        ''' <summary>
        ''' Builds the connection type radio list. Its four options are added last, after the layout
        ''' and postback settings.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteConnectionType() As RadioButtonList
            Dim result As RadioButtonList
            Dim ctl As RadioButtonList = New RadioButtonList()
            RemoteConnectionType = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RemoteConnectionType"
            ' Horizontal direction lays the four radio buttons out side by side in one row.
            ctl.RepeatDirection = RepeatDirection.Horizontal
            ctl.CausesValidation = False
            ' Picking a connection type posts back immediately. Because CausesValidation is False,
            ' a blank Description does not stop it. The control sits inside MainPanel, so the
            ' postback runs as an AJAX request.
            ctl.AutoPostBack = True
            __BuildControl__control11(ctl.Items)
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel7() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            Label7 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "Label7"
            ctl.Text = "Port Number"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the port number box. It is a plain TextBox with no validator, so the server
        ''' receives the typed text as a string, exactly as entered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRemoteConnectionPortNumber() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            RemoteConnectionPortNumber = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RemoteConnectionPortNumber"
            Dim sizedCtl As TextBox = ctl
            Dim size As Unit = New Unit(480.0, UnitType.Pixel)
            sizedCtl.Width = size
            ' This is a browser-side limit of 100 characters.
            ctl.MaxLength = 100
            ctl.AutoPostBack = False
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Link To Password label. The PasswordRequired star comes directly after it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkToPasswordLabel() As Label
            Dim result As Label
            Dim ctl As Label = New Label()
            LinkToPasswordLabel = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "LinkToPasswordLabel"
            ctl.Text = "Link To Password:"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the star after Link To Password. Unlike the Description star, which is plain
        ''' markup, this one is a server control with an ID and a field, so code can change its
        ''' Visible.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordRequired() As HtmlGenericControl
            Dim result As HtmlGenericControl
            Dim ctl As HtmlGenericControl = New HtmlGenericControl("span")
            PasswordRequired = ctl
            ctl.ID = "PasswordRequired"
            ' The class is set as a raw attribute because HtmlGenericControl has no typed CssClass
            ' property.
            CType(ctl, IAttributeAccessor).SetAttribute("class", "requiredField")
            Dim parser As IParserAccessor = ctl
            parser.AddParsedSubObject(New LiteralControl("*"))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the literal that draws one search suggestion. Its static strings are fixed here,
        ''' and __DataBind__control18 fills the three bound strings when the item is data-bound.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            ' Four static strings alternate with three bound strings: static 0, ImageFileName,
            ' static 1, TreePathUserName, static 2, Title, static 3. For "x.png", "u" and "T" this
            ' renders an img whose src is "/images/lookupimages/x.png", then "u", then "T" in
            ' parentheses padded with non-breaking spaces.
            Dim ctl As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
            ' Setting TemplateControl to the page means the literal resolves against this page,
            ' even though it sits inside a template container.
            ctl.TemplateControl = Me
            ' The image path is root-relative like the scripts, so it resolves under the host root
            ' rather than the application root.
            ctl.SetStaticString(0, vbCrLf & "                                                    <img src=""/images/lookupimages/")
            ctl.SetStaticString(1, """ alt="""" style=""float:left;"" />&nbsp;" & vbCrLf & "                                                    ")
            ctl.SetStaticString(2, "&nbsp;(&nbsp;")
            ctl.SetStaticString(3, " &nbsp;)" & vbCrLf & "                                            ")
            AddHandler ctl.DataBinding, AddressOf __DataBind__control18
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Runs on DataBinding for the literal of each suggestion. It reads ImageFileName,
        ''' TreePathUserName and Title by name from the item's DataItem through DataBinder.Eval,
        ''' which throws HttpException when the data item lacks one of those properties.
        ''' </summary>
        Public Sub __DataBind__control18(ByVal sender As Object, ByVal e As EventArgs)
            Dim dropDownItem As Telerik.Web.UI.SearchBox.DropDownItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            ' The binding container must be a search box drop-down item. If this template is bound
            ' anywhere else, the cast throws InvalidCastException.
            dropDownItem = CType(target.BindingContainer, Telerik.Web.UI.SearchBox.DropDownItem)
            ' Each value is HTML-encoded before it is inserted. A title of "A&B" is written as
            ' "A&amp;B" and shows as text rather than markup.
            target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(dropDownItem.DataItem, "ImageFileName")), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(dropDownItem.DataItem, "TreePathUserName")), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(dropDownItem.DataItem, "Title")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the content of one suggestion. CompiledTemplateBuilder calls this once for each
        ''' drop-down item, with that item as the container, so every suggestion gets its own
        ''' literal and its own DataBinding handler.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Control)
            Dim itemLiteral As DataBoundLiteralControl = __BuildControl__control18()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(itemLiteral)
        End Sub

        ''' <summary>
        ''' Configures the suggestion list. The item template is set first, then the list's height
        ''' and width.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.SearchBox.DropDownSettings)
            __ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control17))
            Dim heightSettings As Telerik.Web.UI.SearchBox.DropDownSettings = __ctrl
            Dim size As Unit = New Unit(150.0, UnitType.Pixel)
            ' The suggestion drop-down is 150 px tall and 650 px wide, wider than the 483 px
            ' search box.
            heightSettings.Height = size
            Dim widthSettings As Telerik.Web.UI.SearchBox.DropDownSettings = __ctrl
            size = New Unit(650.0, UnitType.Pixel)
            widthSettings.Width = size
        End Sub

        ''' <summary>
        ''' Builds the password search box on the details page. It is 483 px wide, the same as the
        ''' two combo boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadSearchBox1() As Telerik.Web.UI.RadSearchBox
            Dim result As Telerik.Web.UI.RadSearchBox
            Dim ctl As Telerik.Web.UI.RadSearchBox = New Telerik.Web.UI.RadSearchBox()
            RadSearchBox1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadSearchBox1"
            Dim sizedCtl As Telerik.Web.UI.RadSearchBox = ctl
            Dim size As Unit = New Unit(483.0, UnitType.Pixel)
            sizedCtl.Width = size
            ctl.Skin = "Metro"
            ' At most 20 suggestions are listed per search.
            ctl.MaxResultCount = 20
            Dim keyedCtl As Telerik.Web.UI.RadSearchBox = ctl
            ' These key names are the same as the IDs of the three hidden text boxes added to
            ' form1: PasswordListID, PasswordID and TreePathUserName.
            Dim keyNames(2) As String
            keyNames(0) = "PasswordListID"
            keyNames(1) = "PasswordID"
            keyNames(2) = "TreePathUserName"
            ' The array order fixes the key positions: PasswordListID first, PasswordID second and
            ' TreePathUserName third.
            keyedCtl.DataKeyNames = keyNames
            ' This names a JavaScript function the browser calls when a search runs. A function
            ' with exactly this name must exist on the page.
            ctl.OnClientSearch = "OnClientSearch"
            ' The drop-down settings, including the per-item template, are applied after the keys
            ' and the client search handler are set.
            __BuildControl__control16(ctl.DropDownSettings)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Query Properties page view as a table with one row per field: Description,
        ''' Host Name Match, Host Type(s), Operating System(s), Connection Type, Port Number and
        ''' Link To Password. The resource slices and inline literals between the controls supply
        ''' the table markup around them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCredentialDetailsPage() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim ctl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            CredentialDetailsPage = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "CredentialDetailsPage"
            Dim descriptionLabel As Label
            Dim connectionTypeList As RadioButtonList
            Dim portLabel As Label
            Dim portBox As TextBox
            Dim passwordLabel As Label
            Dim passwordRequiredMark As HtmlGenericControl
            Dim searchBox As Telerik.Web.UI.RadSearchBox
            Dim descriptionBox As TextBox
            Dim hostNameLabel As Label
            Dim hostNameBox As TextBox
            Dim hostTypesLabel As Label
            Dim hostTypesCombo As Telerik.Web.UI.RadComboBox
            Dim operatingSystemsLabel As Label
            Dim operatingSystemsCombo As Telerik.Web.UI.RadComboBox
            Dim connectionTypeLabel As Label
            Dim parser As IParserAccessor = ctl
            ' The resource literals take back-to-back ranges of one string resource: 0+420=420,
            ' 420+781=1201, 1201+399=1600, 1600+271=1871, 1871+298=2169 and 2169+412=2581.
            ' Changing one length shifts every offset after it, so the whole run must stay in step
            ' with the resource.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(420, 781, True))
            descriptionLabel = __BuildControlLabel2()
            parser.AddParsedSubObject(descriptionLabel)
            ' The Description star is written as a plain span with no ID, so code cannot hide it
            ' the way it can hide PasswordRequired.
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">"))
            descriptionBox = __BuildControlDescription()
            parser.AddParsedSubObject(descriptionBox)
            ' Each row uses a 150 px label cell and a height of 25 px. The literals close one cell
            ' and open the next, so moving a control to another place also means moving the
            ' literals on either side of it.
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px; vertical-align: top;"">"))
            hostNameLabel = __BuildControlLabel5()
            parser.AddParsedSubObject(hostNameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">"))
            hostNameBox = __BuildControlHostName()
            parser.AddParsedSubObject(hostNameBox)
            ' This slice covers characters 1201 through 1599 and sits between the HostName box and
            ' the Host Type(s) label.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1201, 399, True))
            hostTypesLabel = __BuildControlLabel1()
            parser.AddParsedSubObject(hostTypesLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">"))
            hostTypesCombo = __BuildControlHostTypes()
            parser.AddParsedSubObject(hostTypesCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px;"">"))
            operatingSystemsLabel = __BuildControlLabel3()
            parser.AddParsedSubObject(operatingSystemsLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
            operatingSystemsCombo = __BuildControlOperatingSystems()
            parser.AddParsedSubObject(operatingSystemsCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""height: 25px; width: 150px;"">"))
            connectionTypeLabel = __BuildControlLabel6()
            parser.AddParsedSubObject(connectionTypeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
            connectionTypeList = __BuildControlRemoteConnectionType()
            parser.AddParsedSubObject(connectionTypeList)
            ' This slice covers characters 1600 through 1870 and sits between the connection type
            ' list and the Port Number label.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1600, 271, True))
            portLabel = __BuildControlLabel7()
            parser.AddParsedSubObject(portLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
            portBox = __BuildControlRemoteConnectionPortNumber()
            parser.AddParsedSubObject(portBox)
            ' This slice covers characters 1871 through 2168 and sits between the port box and the
            ' Link To Password label.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1871, 298, True))
            passwordLabel = __BuildControlLinkToPasswordLabel()
            parser.AddParsedSubObject(passwordLabel)
            passwordRequiredMark = __BuildControlPasswordRequired()
            parser.AddParsedSubObject(passwordRequiredMark)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px;"">" & vbCrLf & "                                            "))
            searchBox = __BuildControlRadSearchBox1()
            parser.AddParsedSubObject(searchBox)
            ' This slice, characters 2169 through 2580, closes the page view's content. The next
            ' resource offset, 2581, is used by MainPanel right after the title icon.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2169, 412, True))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Query Hosts link. Its ID is the AjaxControlID of RadAjaxManager1's only
        ''' setting, so renaming it separates the button from the partial refresh and loading panel
        ''' tied to that setting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlQueryButton() As LinkButton
            Dim result As LinkButton
            Dim ctl As LinkButton = New LinkButton()
            QueryButton = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "QueryButton"
            ctl.CssClass = "stLink2"
            ctl.Text = "Query Hosts"
            ' Querying skips validation, so hosts can be previewed before a Description is
            ' entered.
            ctl.CausesValidation = False
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the literal for the hidden HostID cell. __DataBind__control23 fills its single
        ''' bound string.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            ' One static string is followed by one bound string. The HostID value is written as
            ' formatted with the current culture, without HTML encoding; the column declares
            ' Integer data.
            Dim ctl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctl.TemplateControl = Me
            ctl.SetStaticString(0, vbCrLf & "                                ")
            AddHandler ctl.DataBinding, AddressOf __DataBind__control23
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Runs as each grid row binds. Me.Eval reads HostID from the item currently being bound,
        ''' which it takes from the page's data-binding context, so each row gets its own value.
        ''' </summary>
        Public Sub __DataBind__control23(ByVal sender As Object, ByVal e As EventArgs)
            Dim gridItem As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            gridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Convert.ToString with CurrentCulture formats the value. For an Integer such as 1234
            ' this gives "1234", with no group separator.
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("HostID"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the content of the HostID template: one data-bound literal per row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As Control)
            Dim idLiteral As DataBoundLiteralControl = __BuildControl__control23()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(idLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As TableItemStyle)
        End Sub

        ''' <summary>
        ''' Builds the hidden HostID column. It is added first, so it is column 0 of the master
        ''' table view.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.GridTemplateColumn
            Dim result As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            ' The cell is drawn by the template. DataField and SortExpression still tell the grid
            ' which field the column stands for.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control22), Nothing)
            column.DataField = "HostID"
            column.UniqueName = "HostID"
            column.SortExpression = "HostID"
            column.HeaderText = "HostID"
            column.DataType = GetType(Integer)
            ' The column is hidden, but HostID is still a row data key, so each row remains
            ' identifiable.
            column.Visible = False
            __BuildControl__control24(column.ItemStyle)
            result = column
            Return result
        End Function

        ''' <summary>
        ''' Builds the host icon for one row. Every row has an image with the same ID, HostImage.
        ''' Each grid item acts as a naming container, so every copy still gets a distinct client
        ''' ID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Image
            Dim result As Image
            Dim ctl As Image = New Image()
            ctl.TemplateControl = Me
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "HostImage"
            Dim borderedCtl As Image = ctl
            ' A zero-pixel border stops the image from drawing a frame.
            Dim size As Unit = New Unit(0.0, UnitType.Pixel)
            borderedCtl.BorderWidth = size
            ctl.ImageUrl = "~/images/black-hosts-16.png"
            ' The inline style draws the icon at 14 by 14 px and centres it vertically on the text
            ' line.
            CType(ctl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As DataBoundLiteralControl
            Dim result As DataBoundLiteralControl
            ' Two static whitespace runs surround one bound string, the HTML-encoded host name.
            ' For host "srv01" the cell shows the host icon followed by "srv01".
            Dim ctl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            ctl.TemplateControl = Me
            ctl.SetStaticString(0, vbCrLf & "                                ")
            ctl.SetStaticString(1, vbCrLf & "                            ")
            ' The handler fills the single bound string, which renders between the two whitespace
            ' runs.
            AddHandler ctl.DataBinding, AddressOf __DataBind__control28
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Reads HostName from the row being bound through Me.Eval and HTML-encodes it. A name such
        ''' as "a&lt;b" is written as "a&amp;lt;b" and shows as text.
        ''' </summary>
        Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As EventArgs)
            Dim gridItem As Telerik.Web.UI.GridItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            gridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the Host Name cell for one row: whitespace, then HostImage, then the name
        ''' literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control26(ByVal __ctrl As Control)
            Dim hostImage As Image
            Dim nameLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            hostImage = __BuildControl__control27()
            parser.AddParsedSubObject(hostImage)
            nameLiteral = __BuildControl__control28()
            parser.AddParsedSubObject(nameLiteral)
        End Sub

        ''' <summary>
        ''' Builds the visible Host Name column. It is added second, so it is column 1, and it is
        ''' the only column a user sees.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.GridTemplateColumn
            Dim result As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control26), Nothing)
            ' Sorting this column orders rows by the HostName field.
            column.UniqueName = "HostName"
            column.DataField = "HostName"
            column.SortExpression = "HostName"
            column.HeaderText = "Host Name"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            ' With Wrap set to False, a long host name stays on one line and widens the column
            ' instead of breaking.
            column.ItemStyle.Wrap = False
            result = column
            Return result
        End Function

        ''' <summary>
        ''' Adds HostID and then HostName to the master table view. AutoGenerateColumns is False on
        ''' RadGrid1, so these two are all the columns the grid has.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim hostIdColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control21()
            __ctrl.Add(hostIdColumn)
            Dim hostNameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control25()
            __ctrl.Add(hostNameColumn)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            ' DataKeyNames keeps HostID and HostName for each row on the server.
            ' ClientDataKeyNames exposes the same pair to client script. Each property gets its
            ' own array.
            Dim keyedView As Telerik.Web.UI.GridTableView = __ctrl
            Dim keyNames(1) As String
            keyNames(0) = "HostID"
            keyNames(1) = "HostName"
            keyedView.DataKeyNames = keyNames
            Dim clientKeyedView As Telerik.Web.UI.GridTableView = __ctrl
            keyNames = New String(1) {}
            keyNames(0) = "HostID"
            keyNames(1) = "HostName"
            clientKeyedView.ClientDataKeyNames = keyNames
            __ctrl.AllowFilteringByColumn = False
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
            __BuildControl__control20(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            ' Grouping and filtering comparisons ignore letter case.
            __ctrl.CaseSensitive = False
        End Sub

        ''' <summary>
        ''' AllowScroll turns on scrolling inside the grid's fixed height of 310 px.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control31(ByVal __ctrl As Telerik.Web.UI.GridScrolling)
            __ctrl.AllowScroll = True
        End Sub

        ''' <summary>
        ''' Row hover highlighting is on and row drag-and-drop is off. The scrolling settings are
        ''' applied through __BuildControl__control31.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.EnableRowHoverStyle = True
            __ctrl.AllowRowsDragDrop = False
            __BuildControl__control31(__ctrl.Scrolling)
        End Sub

        ''' <summary>
        ''' Sets the filter menu's collapse animation to OutQuint easing with a duration of 200.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control33(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        ''' <summary>
        ''' Gives the grid's filter menu the Metro skin, the same as the grid, and sets its collapse
        ''' animation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control33(__ctrl.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Builds the results grid. No data source is set here, so rows appear only after data is
        ''' supplied and bound elsewhere. Settings are then applied in order to the master table
        ''' view, grouping, client settings and filter menu.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
            Dim result As Telerik.Web.UI.RadGrid
            Dim ctl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            RadGrid1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadGrid1"
            ' Without paging, every matching host is bound in one pass and shown in the 310 px
            ' area, which scrolls because of the client scrolling setting.
            ctl.AllowPaging = False
            ' Sorting uses each column's SortExpression, which is HostID or HostName.
            ctl.AllowSorting = True
            ctl.Skin = "Metro"
            ' With AutoGenerateColumns set to False, only the columns added by
            ' __BuildControl__control20 appear, whatever fields the data carries.
            ctl.AutoGenerateColumns = False
            ctl.ShowStatusBar = True
            ctl.EnableLinqExpressions = False
            Dim heightCtl As Telerik.Web.UI.RadGrid = ctl
            Dim size As Unit = New Unit(310.0, UnitType.Pixel)
            heightCtl.Height = size
            Dim widthCtl As Telerik.Web.UI.RadGrid = ctl
            size = New Unit(710.0, UnitType.Pixel)
            widthCtl.Width = size
            __BuildControl__control19(ctl.MasterTableView)
            __BuildControl__control29(ctl.GroupingSettings)
            __BuildControl__control30(ctl.ClientSettings)
            __BuildControl__control32(ctl.FilterMenu)
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the Query Results page view: the instruction text, QueryButton and then RadGrid1,
        ''' all inside one padded div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlQueryResultsTab() As Telerik.Web.UI.RadPageView
            Dim result As Telerik.Web.UI.RadPageView
            Dim ctl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            QueryResultsTab = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "QueryResultsTab"
            ' The inline style gives the page view a white background and a stacking order of 100.
            CType(ctl, IAttributeAccessor).SetAttribute("style", "background-color: White; z-index: 100;")
            Dim queryLink As LinkButton
            Dim grid As Telerik.Web.UI.RadGrid
            Dim parser As IParserAccessor = ctl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "           <div style=""padding-left: 12px; padding-right: 7px; padding-top: 10px;"""">" & vbCrLf & "                To see the results of the query properties, please click this button "))
            queryLink = __BuildControlQueryButton()
            parser.AddParsedSubObject(queryLink)
            parser.AddParsedSubObject(New LiteralControl("    <br /><br />                            " & vbCrLf & "                   "))
            grid = __BuildControlRadGrid1()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "           </div>" & vbCrLf & "        "))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds RadMultiPage1 with two page views: CredentialDetailsPage at index 0 and
        ''' QueryResultsTab at index 1. Its SelectedIndex of 0 matches the tab strip's, so the first
        ''' load shows the details page under the Query Properties tab.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim result As Telerik.Web.UI.RadMultiPage
            Dim ctl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadMultiPage1"
            ctl.SelectedIndex = 0
            Dim widthCtl As Telerik.Web.UI.RadMultiPage = ctl
            Dim detailsPage, resultsPage As Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor
            Dim size As Unit = New Unit(740.0, UnitType.Pixel)
            widthCtl.Width = size
            Dim heightCtl As Telerik.Web.UI.RadMultiPage = ctl
            size = New Unit(400.0, UnitType.Pixel)
            heightCtl.Height = size
            ' The fixed size of 740 by 400 px applies to both page views, and the grid's 310 px
            ' height fits inside the 400 px.
            ctl.CssClass = "multiPage"
            parser = ctl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <!-- Beginning of Query Properties Tab -->" & vbCrLf & vbCrLf & "         "))
            detailsPage = __BuildControlCredentialDetailsPage()
            parser.AddParsedSubObject(detailsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Query Properties Tab -->" & vbCrLf & vbCrLf & "         <!-- Beginning of Query Results Tab -->" & vbCrLf & "        "))
            resultsPage = __BuildControlQueryResultsTab()
            parser.AddParsedSubObject(resultsPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- End of Query Results Tab -->  " & vbCrLf & vbCrLf & "     "))
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim result As LinkButton
            Dim ctl As LinkButton = New LinkButton()
            SaveButton = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ' CausesValidation is left at its default of True here. RequiredFieldValidator1 must
            ' pass before the save postback is raised.
            ctl.ID = "SaveButton"
            ctl.CssClass = "stLink2"
            ctl.Text = "Save"
            result = ctl
            Return result
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim result As LinkButton
            Dim ctl As LinkButton = New LinkButton()
            CancelButton = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "CancelButton"
            ctl.CssClass = "stLink2"
            ctl.Text = "Cancel"
            ' Cancel skips validation so the page can be left with a blank Description.
            ctl.CausesValidation = False
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the loading panel that __BuildControl__control7 names by ID. It sits at the end
        ''' of MainPanel and is shown over RadMultiPage1 while a QueryButton request is pending.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim result As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim ctl As Telerik.Web.UI.RadAjaxLoadingPanel = New Telerik.Web.UI.RadAjaxLoadingPanel()
            RadAjaxLoadingPanel1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RadAjaxLoadingPanel1"
            Dim widthCtl As Telerik.Web.UI.RadAjaxLoadingPanel = ctl
            Dim size As Unit = New Unit(50.0, UnitType.Pixel)
            widthCtl.Width = size
            Dim heightCtl As Telerik.Web.UI.RadAjaxLoadingPanel = ctl
            size = New Unit(50.0, UnitType.Pixel)
            heightCtl.Height = size
            ctl.Skin = "Metro"
            ctl.EnableSkinTransparency = True
            ' At 100 the loading panel's skin background is fully transparent, so only its 50×50
            ' px indicator shows.
            ctl.BackgroundTransparency = 100
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds MainPanel, the AJAX panel that holds all visible content: the title with Image2,
        ''' a resource slice, PermissionsAlert, the tab strip, RadMultiPage1, the Save and Cancel
        ''' table and the loading panel. Postbacks from controls inside it, such as SaveButton and
        ''' CancelButton, travel as AJAX requests that refresh its content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim result As Telerik.Web.UI.RadAjaxPanel
            Dim ctl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "MainPanel"
            Dim widthCtl As Telerik.Web.UI.RadAjaxPanel = ctl
            Dim titleImage As Image
            Dim alertPanel As HtmlGenericControl
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim saveLink, cancelLink As LinkButton
            Dim loadingPanel As Telerik.Web.UI.RadAjaxLoadingPanel
            Dim parser As IParserAccessor
            Dim size As Unit = New Unit(100.0, UnitType.Percentage)
            widthCtl.Width = size
            Dim heightCtl As Telerik.Web.UI.RadAjaxPanel = ctl
            size = New Unit(100.0, UnitType.Percentage)
            heightCtl.Height = size
            ctl.CssClass = "mainPanel"
            ' MainPanel fills its container at 100 percent width and height and scrolls its own
            ' overflow.
            CType(ctl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = ctl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            ' This slice covers characters 2581 through 2839, the highest range used. It follows
            ' the title icon and comes before PermissionsAlert.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2581, 259, True))
            alertPanel = __BuildControlPermissionsAlert()
            parser.AddParsedSubObject(alertPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            ' Save and Cancel sit right-aligned in a 744 px table below the page views.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "        <table style=""border: 0px; width: 744px; padding-top: 8px;"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td style=""text-align: right;"">" & vbCrLf & "                "))
            saveLink = __BuildControlSaveButton()
            parser.AddParsedSubObject(saveLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            cancelLink = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancelLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td>" & vbCrLf & "         </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        " & vbCrLf & "            "))
            loadingPanel = __BuildControlRadAjaxLoadingPanel1()
            ' The loading panel is the last control in MainPanel and comes after the closing tags
            ' of both container divs.
            parser.AddParsedSubObject(loadingPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the only validator on the page. It sits in form1 outside MainPanel, checks
        ''' Description on every postback that causes validation and reports through
        ''' ValidationSummary1.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim result As RequiredFieldValidator
            Dim ctl As RequiredFieldValidator = New RequiredFieldValidator()
            RequiredFieldValidator1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "RequiredFieldValidator1"
            ' ControlToValidate is matched against the ID of the Description text box.
            ctl.ControlToValidate = "Description"
            ' With Display None the message takes no space in the layout. It is seen only through
            ' ValidationSummary1, as a browser alert box.
            ctl.Display = ValidatorDisplay.None
            ' The summary's alert box shows this text when Description is empty or contains only
            ' whitespace, because the required check trims the value before comparing it.
            ctl.ErrorMessage = "Description is a required field"
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds ValidationSummary1, which collects RequiredFieldValidator1's message.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim result As ValidationSummary
            Dim ctl As ValidationSummary = New ValidationSummary()
            ValidationSummary1 = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "ValidationSummary1"
            Dim heightCtl As ValidationSummary = ctl
            Dim size As Unit = New Unit(67.0, UnitType.Pixel)
            heightCtl.Height = size
            ctl.ShowMessageBox = True
            ' The summary appears only as a message box and no inline list is rendered.
            ctl.ShowSummary = False
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the first of three hidden inputs in form1. They sit outside MainPanel, so an AJAX
        ''' response that refreshes MainPanel does not re-render them, and values set in the browser
        ''' survive those requests.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListID() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            PasswordListID = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "PasswordListID"
            ' The box is hidden by CSS rather than by Visible = False. The input is still rendered
            ' and its value is posted with the form, which Visible = False would prevent.
            CType(ctl, IAttributeAccessor).SetAttribute("style", "display: none;")
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the second hidden input, styled the same way as PasswordListID.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPasswordID() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            PasswordID = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "PasswordID"
            CType(ctl, IAttributeAccessor).SetAttribute("style", "display: none;")
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the third hidden input. Its ID matches the third search box key and the
        ''' TreePathUserName field that the suggestion template reads.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTreePathUserName() As TextBox
            Dim result As TextBox
            Dim ctl As TextBox = New TextBox()
            TreePathUserName = ctl
            ctl.ApplyStyleSheetSkin(Me)
            ctl.ID = "TreePathUserName"
            CType(ctl, IAttributeAccessor).SetAttribute("style", "display: none;")
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds form1, which holds everything inside the body. Its controls go in this order:
        ''' RadScriptManager1, RadAjaxManager1, the outer div around MainPanel,
        ''' RequiredFieldValidator1, ValidationSummary1 and the three hidden text boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim result As HtmlForm
            Dim ctl As HtmlForm = New HtmlForm()
            form1 = ctl
            ctl.ID = "form1"
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim validator As RequiredFieldValidator
            Dim summary As ValidationSummary
            Dim passwordListBox, passwordBox, treePathBox As TextBox
            Dim parser As IParserAccessor = ctl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The script manager is added to form1 ahead of every AJAX-enabled control, which must
            ' come after it in the page.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            panel = __BuildControlMainPanel()
            ' MainPanel is wrapped in the outerPageContainer div, which the literal before it
            ' opens and the literal after it closes.
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        "))
            validator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        "))
            passwordListBox = __BuildControlPasswordListID()
            parser.AddParsedSubObject(passwordListBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordBox = __BuildControlPasswordID()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            treePathBox = __BuildControlTreePathUserName()
            parser.AddParsedSubObject(treePathBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            result = ctl
            Return result
        End Function

        ''' <summary>
        ''' Builds the page's own children: the DOCTYPE and opening html tag, the head, the opening
        ''' body tag, form1 and then the closing tags. ViewStateEncryptionMode and the culture are
        ''' set before any of these are added.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As remotesessionlauncher_editcredential_aspx)
            ' This is set before any control is added, so the page's view state is encrypted
            ' whether or not a control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set up before the controls exist. The CurrentCulture passed to
            ' Convert.ToString in the data-binding handlers is therefore the one chosen here.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        ''' <summary>
        ''' Called by the page framework before the page life cycle runs. This method only reads
        ''' __stringResource and __fileDependencies, so the constructor has to have filled both of
        ''' them first.
        ''' </summary>
        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The string resource pointer has to be set before the tree is built. Every
            ' resource-based literal created during the build reads its markup from this resource
            ' by offset and length.
            Me.SetStringResourcePointer(__stringResource, 0)
            ' The tree is built after the resource pointer is set, and before dependencies are
            ' registered or input validation is turned on.
            __BuildControlTree(Me)
            ' This registers the .aspx and .aspx.vb paths on the response. A cached copy of this
            ' page's output is dropped when either file changes.
            AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is switched on once the control tree exists and before postback
            ' data is loaded. The form, query string and cookies are checked when they are first
            ' read, not at this call.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' This constant is fixed for the page type and feeds into the view state check. View
            ' state posted from a page rendered under a different value fails to load.
            Dim result As Integer = 1775077107
            Return result
        End Function

        ''' <summary>
        ''' The entry point for each request. It passes the context to the base page, which runs
        ''' FrameworkInitialize and then the rest of the page life cycle.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
