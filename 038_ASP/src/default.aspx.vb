Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Builds the whole page in code rather than parsing markup at run time. FrameworkInitialize
    ''' points the page at the shared string resource and then calls __BuildControlTree, which calls
    ''' the builders from the outside in. Each builder creates a control, stores it in the matching
    ''' field inherited from remotesessionlauncher_default, sets its ID and properties, and adds its
    ''' children through IParserAccessor. Children are added in document order, so the order of the
    ''' AddParsedSubObject calls is the order of the rendered HTML.
    ''' </summary>
    Public Class remotesessionlauncher_default_aspx
        Inherits Global.remotesessionlauncher_default

        ''' <summary>
        ''' Shared across all page instances and requests, not per request.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds whatever ReadStringResource returns: the page's static text, addressed by offset
        ''' and length. CreateResourceBasedLiteralControl and WriteUTF8ResourceString both read from
        ''' it once FrameworkInitialize installs it with SetStringResourcePointer, so the head, the
        ''' body and the script blocks all share one offset space.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the two paths listed in the constructor. It is built once but passed to
        ''' AddWrappedFileDependencies on every request, in FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' DebuggerNonUserCode marks a member as non-user code, so a debugger using Just My Code
        ''' steps over it. The builders carry it, but the render delegates and data-binding handlers
        ''' do not, so breakpoints in those stop normally.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Set on every instance, before the shared check, so each page object knows its own
            ' app-relative path. It names the same file as the first entry in the dependency list.
            Me.AppRelativeVirtualPath = "~/remotesessionlauncher/default.aspx"
            ' The resource and dependency list are loaded by the first instance only and kept in
            ' the shared fields. Every later request reuses them.
            If Not __initialized Then
                ' Runs only while __initialized is False, which is on the first construction in
                ' the application domain. Every later instance reuses this object through the
                ' shared field.
                __stringResource = Me.ReadStringResource()
                ' VB declares arrays by upper bound, so dependencies(1) has two slots, 0 and 1. A
                ' third dependency would need the bound raised to 2.
                Dim dependencies(1) As String
                dependencies(0) = "~/remotesessionlauncher/default.aspx"
                dependencies(1) = "~/remotesessionlauncher/default.aspx.vb"
                ' Changing either file listed here invalidates the built page.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is set only after both shared fields hold their values, because later
                ' constructors skip the whole block and rely on both being filled.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Page events are not wired up by method name. Handlers such as Page_Load run only if they
        ''' are attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' The builders below match this by attaching every handler with AddHandler, for
                ' example ItemClick on both grid menus and DataBinding on the template controls.
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ' Attributes written through IAttributeAccessor render on the link tag exactly as
            ' given, with no checking of the rel or type values.
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            ' HtmlLink resolves the leading ~ against the application root when it renders, so the
            ' icon link stays correct if the site moves to another virtual directory.
            ctrl.Href = "~/images/favicon.ico"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ' Same pattern as the icon link: a ~ path resolved at render, with rel and type as raw
            ' attributes. The order of the three stylesheet links matters, because when selectors
            ' tie, a later sheet's rules win.
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ' This is the second stylesheet, so where selectors tie its rules override those of
            ' the first.
            ctrl.Href = "~/App_Themes/Menu.MetroTouch.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim ctrl As HtmlLink = New HtmlLink()
            ' Third and last stylesheet link, so on equal specificity its rules win over both
            ' earlier sheets.
            ctrl.Href = "~/App_Themes/DataViz/2013.2.1021/kendo.dataviz.min.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlTitle
            ' The title control gets no text here, so the head's title element stays empty unless
            ' code sets the page or header title later in the request.
            Dim ctrl As HtmlTitle = New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            ' Kept in the litHead field so page code can fill it. Whatever Text it receives
            ' renders in the head right after the title and before the control7 code block.
            Dim ctrl As Literal = New Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadCodeBlock
            ' This block has no ID and no field, so nothing outside the head refers to it. Once
            ' the render delegate is installed, its output is whatever __Render__control7 writes
            ' at render time, so the sprite URL reflects the request being rendered.
            Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' A RadCodeBlock lets server expressions sit in the markup without stopping AJAX
            ' updates from changing the surrounding controls collection.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control7))
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs while the head renders. It writes three pieces in a fixed order, slice, URL, slice,
        ''' so the URL lands exactly where the first slice stops.
        ''' </summary>
        Private Sub __Render__control7(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' The sprite URL is written between two contiguous slices. The first covers 0 to 349,
            ' and the second starts at 349 and runs 440 characters, ending at 789, where
            ' RadCodeBlock1's first slice begins.
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            ' The sprite URL is resolved at render time from the RadGrid assembly's embedded
            ' resources, so the script gets a URL that matches the deployed Telerik assembly.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' Unlike the control7 block, this one is stored in a field and given an ID, so other
            ' code can find it or change its visibility.
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs while the head renders. By then SearchHostsTextbox and RadAjaxManager1 are built
        ''' and placed in their final naming containers, so the ClientID values written here are the
        ''' ids the browser will see.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Each resource slice is an offset and a length into the shared string resource read
            ' in the constructor. The slices follow one another with no gaps: 789 + 638 = 1427,
            ' where the next slice starts, and 1427 + 1544 = 2971. Server values are written
            ' between slices, so changing the markup shifts every later offset.
            Me.WriteUTF8ResourceString(__w, 789, 638, True)
            ' The text box's runtime client id is written straight into the script so that $find
            ' locates it even when naming containers prefix the id. A fixed string here would
            ' break as soon as the control moved into another container.
            __w.Write(SearchHostsTextbox.ClientID)
            ' VB doubles a quote to write one, so the opening """ writes a single double quote
            ' that ends the string around the client id just written. The literal then stops at
            ' $find(" so the manager's client id written next becomes that call's argument.
            __w.Write(""");" & vbCrLf & "                        comboBox.focus();" & vbCrLf & "                    }, 100);" & vbCrLf & vbCrLf & "                    displayChart();" & vbCrLf & "                }" & vbCrLf & "            }" & vbCrLf & vbCrLf & "           function refreshRecentHostsGrid() {" & vbCrLf & "                $find(""")
            ' The script calls ajaxRequest('RefreshRecentHosts') on the AJAX manager. Under the
            ' first AJAX setting this redraws graphType, graphStyle and the whole RadDockLayout1,
            ' which holds both host grids.
            __w.Write(RadAjaxManager1.ClientID)
            ' Starts by closing that $find call, then begins showHideLoadingAnimation2 and stops
            ' at $find(' with a single quote, so the next write puts the text box id inside single
            ' quotes.
            __w.Write(""").ajaxRequest('RefreshRecentHosts');" & vbCrLf & "            }" & vbCrLf & "                     " & vbCrLf & "            function showHideLoadingAnimation2() {" & vbCrLf & vbCrLf & "                var SearchHostsTextbox = $find('")
            ' The function built around this id is the one named in the text box's OnValueChanged
            ' client event. Renaming either side breaks the connection between them.
            __w.Write(SearchHostsTextbox.ClientID)
            ' Covers 1427 to 2971 and continues the script straight after the text box id.
            Me.WriteUTF8ResourceString(__w, 1427, 1544, True)
            ' Third use of the manager's client id. The literal after it calls
            ' ajaxRequest(action), so whatever string the script passes as action reaches the
            ' server as the AJAX request's argument.
            __w.Write(RadAjaxManager1.ClientID)
            ' This literal also ends at $find(" and waits for the id written next.
            __w.Write(""").ajaxRequest(action);" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            function refreshRecentHostsGrid() {" & vbCrLf & "                $find(""")
            ' Fourth write of the manager's id, filling the $find(" at the end of the previous
            ' literal.
            __w.Write(RadAjaxManager1.ClientID)
            ' The last slice of this block. Anything inserted before it moves its start away from
            ' 2971.
            Me.WriteUTF8ResourceString(__w, 2971, 4496, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' A server-side head, so Page.Header refers to this control and code can add to the
            ' head during the request.
            Dim ctrl As HtmlHead = New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            ' Each AddParsedSubObject appends one child, so the head renders in exactly this
            ' order: icon, three stylesheets, a text slice, title, litHead, the control7 block,
            ' another slice, and finally RadCodeBlock1.
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControl__control3())
            parser.AddParsedSubObject(__BuildControl__control4())
            parser.AddParsedSubObject(__BuildControl__control5())
            ' The resource slice starts at 7467, where the RadCodeBlock1 script's last slice ends:
            ' 2971 + 4496 = 7467.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7467, 277, True))
            parser.AddParsedSubObject(__BuildControl__control6())
            parser.AddParsedSubObject(__BuildControllitHead())
            parser.AddParsedSubObject(__BuildControl__control7())
            ' This slice starts at 7744 = 7467 + 277 and ends at 10280, where the Div1 markup
            ' begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7744, 2536, True))
            parser.AddParsedSubObject(__BuildControlRadCodeBlock1())
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTimer1() As System.Web.UI.Timer
            ' System.Web.UI.Timer runs its countdown in the browser and posts back at each
            ' interval. It needs the page's script manager, which here is RadScriptManager1.
            Dim ctrl As System.Web.UI.Timer = New System.Web.UI.Timer()
            Timer1 = ctrl
            ctrl.ID = "Timer1"
            ' 60000 ms is one tick a minute. The timer starts disabled, so no tick postback
            ' happens until something sets Enabled to True.
            ctrl.Interval = 60000
            ctrl.Enabled = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' The page's script manager. The Timer and the Telerik AJAX controls depend on it, and
            ' ASP.NET allows only one per page.
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' 3600 seconds means an async postback may run for up to one hour before the client
            ' gives up.
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopupWindow() As Telerik.Web.UI.RadWindowManager
            ' Settings on this manager act as defaults for the windows it manages, so every popup
            ' shares the skin, modality and close behaviour set below.
            Dim ctrl As Telerik.Web.UI.RadWindowManager = New Telerik.Web.UI.RadWindowManager()
            PopupWindow = ctrl
            ' The theme skin is applied before any explicit property is set, so the assignments
            ' below override it.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PopupWindow"
            ' The Metro skin is set explicitly after the theme skin, the same as on the grids,
            ' menus and text box.
            ctrl.Skin = "Metro"
            ' The status bar is hidden, while the title bar is turned on further down.
            ctrl.VisibleStatusbar = False
            ' A modal window covers the rest of the page with an overlay, so the grids cannot be
            ' used until the window is closed.
            ctrl.Modal = True
            ' The window behaviors are set from a raw flag value through Enum.ToObject. That call
            ' accepts any integer without checking it against the defined names, so a change must
            ' keep the value a valid combination of WindowBehaviors flags.
            ctrl.Behaviors = CType([Enum].ToObject(GetType(Telerik.Web.UI.WindowBehaviors), 33), Telerik.Web.UI.WindowBehaviors)
            ctrl.VisibleTitlebar = True
            ' The window resizes proportionally in both directions to fit its content.
            ctrl.AutoSizeBehaviors = Telerik.Web.UI.WindowAutoSizeBehaviors.WidthProportional Or Telerik.Web.UI.WindowAutoSizeBehaviors.HeightProportional
            ctrl.ShowContentDuringLoad = False
            ' Content is not reloaded each time the window is shown. It also stays hidden while
            ' loading, so a half-loaded page is never displayed.
            ctrl.ReloadOnShow = False
            ' No window opens when the page first loads. Windows appear only when script opens
            ' them.
            ctrl.VisibleOnPageLoad = False
            ' Each closed window is destroyed, so reopening builds a fresh one instead of showing
            ' the old content.
            ctrl.DestroyOnClose = True
            ' A window cannot be dragged partly outside the visible browser area.
            ctrl.KeepInScreenBounds = True
            ' These are the names of client functions that must exist on the page when the window
            ' closes or starts dragging. Otherwise the client event raises a script error.
            ctrl.OnClientClose = "OnClientCloseHandler"
            ctrl.OnClientDragStart = "WindowDragStart"
            ' z-index 7002 keeps the modal window above the dock zones (30), the grid action menus
            ' (10) and the chart wrapper (1).
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ' ControlID holds a server ID as a string and is matched when the manager applies its
            ' settings. It must equal the ID set in __BuildControlgraphType, not the rendered
            ' client id.
            ctrl.ControlID = "graphType"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "graphStyle"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ' Updating RadDockLayout1 redraws everything inside it: both zones, both docks, the
            ' search text box and its buttons, and both grids.
            ctrl.ControlID = "RadDockLayout1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control11())
            __ctrl.Add(__BuildControl__control12())
            __ctrl.Add(__BuildControl__control13())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' This setting covers requests the AJAX manager raises itself, such as
            ' ajaxRequest('RefreshRecentHosts') from client script. Each one redraws the hidden
            ' chart fields and the entire dock layout, not just the Recent Hosts grid.
            ctrl.AjaxControlID = "RadAjaxManager1"
            __BuildControl__control10(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "graphType"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "graphStyle"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ' ChartPanel sits inside Statistics_Div within MainPanel, so this update is narrower
            ' than the RefreshChartButton setting, which redraws all of MainPanel.
            ctrl.ControlID = "ChartPanel"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control16())
            __ctrl.Add(__BuildControl__control17())
            __ctrl.Add(__BuildControl__control18())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' Every timer tick redraws the chart panel along with the hidden graphType and
            ' graphStyle fields. This keeps the chosen chart type and style in step with the
            ' redrawn chart.
            ctrl.AjaxControlID = "Timer1"
            __BuildControl__control15(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "graphType"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "graphStyle"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "MainPanel"
            ' Inline makes the wrapper that the manager places around MainPanel for partial
            ' updates render as a span instead of a div.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control21())
            __ctrl.Add(__BuildControl__control22())
            __ctrl.Add(__BuildControl__control23())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' A refresh from this button redraws MainPanel, which contains the docks, both grids
            ' and the chart. It is the widest update on the page.
            ctrl.AjaxControlID = "RefreshChartButton"
            __BuildControl__control20(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ' The grid that triggers this setting lists itself first, so its own paging and
            ' sorting also come back as a partial update.
            ctrl.ControlID = "SearchHostsGrid"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "RecentHostsGrid"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control26())
            __ctrl.Add(__BuildControl__control27())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' Paging, sorting or a command in the search grid also redraws the Recent Hosts grid,
            ' so a session launched from search can appear there in the same round trip.
            ctrl.AjaxControlID = "SearchHostsGrid"
            __BuildControl__control25(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SearchHostsGrid"
            ' All three targets of this setting, and those of the EraseButton2 setting, use
            ' Inline, so their update wrappers render as spans rather than divs around the search
            ' box markup.
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "EraseButton2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SearchHostsTextbox"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control30())
            __ctrl.Add(__BuildControl__control31())
            __ctrl.Add(__BuildControl__control32())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' A changed search value redraws the results grid, the erase button and the text box
            ' itself.
            ctrl.AjaxControlID = "SearchHostsTextbox"
            __BuildControl__control29(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SearchHostsTextbox"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "EraseButton2"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "SearchHostsGrid"
            ctrl.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control34(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            __ctrl.Add(__BuildControl__control35())
            __ctrl.Add(__BuildControl__control36())
            __ctrl.Add(__BuildControl__control37())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            ' Clearing the search redraws the same three controls as a search does, so the emptied
            ' box and the grid stay consistent.
            ctrl.AjaxControlID = "EraseButton2"
            __BuildControl__control34(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            ' Each AjaxControlID and ControlID must match an ID assigned in its builder. A control
            ' renamed there but not here is no longer updated through AJAX.
            __ctrl.Add(__BuildControl__control9())
            ' There are six settings in all, and a control can trigger one setting while being the
            ' target of others. SearchHostsGrid triggers the fourth and is updated by the fifth
            ' and sixth. graphType and graphStyle are targets of the first three.
            __ctrl.Add(__BuildControl__control14())
            __ctrl.Add(__BuildControl__control19())
            __ctrl.Add(__BuildControl__control24())
            __ctrl.Add(__BuildControl__control28())
            __ctrl.Add(__BuildControl__control33())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ctrl As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ctrl
            ' The theme skin is applied before the ID and settings, so values assigned afterwards
            ' take precedence over it.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Passed as the raw attribute string "3600" through IAttributeAccessor. On
            ' RadScriptManager1, by contrast, the same number goes to the typed
            ' AsyncPostBackTimeout property.
            CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            __BuildControl__control8(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As Image = New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ' Baseline alignment lines the icon up with the "Remote Session Launcher" text that
            ' MainPanel adds right after it.
            ctrl.ImageUrl = "~/images/black-launcher-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScreenOptionsIcon() As HtmlImage
            Dim ctrl As HtmlImage = New HtmlImage()
            ScreenOptionsIcon = ctrl
            ctrl.ID = "ScreenOptionsIcon"
            ' These are root-relative paths, not resolved against the application path like the ~
            ' URLs used elsewhere.
            ctrl.Src = "/images/black-screen-options-16.png"
            ctrl.Alt = ""
            ' The inline style fixes the icon at 14 by 14 pixels, whatever size the image file
            ' has.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScreenOptionsButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ScreenOptionsButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ScreenOptionsButton"
            ctrl.CssClass = "stLink"
            ' No validators run for any postback this link makes. A postback can still happen if
            ' OpenScreenOptions throws before return false is reached.
            ctrl.CausesValidation = False
            ' Returning false stops the LinkButton's postback, so the options open only on the
            ' client.
            ctrl.OnClientClick = "OpenScreenOptions(); return false;"
            ' The hover swap looks up the icon by the literal id ScreenOptionsIcon, so that icon's
            ' rendered id must stay exactly that.
            CType(ctrl, IAttributeAccessor).SetAttribute("onmouseover", "$('#ScreenOptionsIcon').attr('src', '/images/white-screen-options-16.png');")
            ' Mouseout restores the black icon, the same path that __BuildControlScreenOptionsIcon
            ' assigns as Src, so the two paths must change together.
            CType(ctrl, IAttributeAccessor).SetAttribute("onmouseout", "$('#ScreenOptionsIcon').attr('src', '/images/black-screen-options-16.png');")
            Dim icon As HtmlImage = __BuildControlScreenOptionsIcon()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The icon is the first child and the text literal the second, so the icon renders to
            ' the left of the Screen Options label inside the link.
            parser.AddParsedSubObject(icon)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Screen Options" & vbCrLf & "                                    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsTextbox() As Telerik.Web.UI.RadTextBox
            Dim ctrl As Telerik.Web.UI.RadTextBox = New Telerik.Web.UI.RadTextBox()
            SearchHostsTextbox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchHostsTextbox"
            ctrl.Width = New Unit(260.0R, UnitType.Pixel)
            ' Filter is passed as a raw attribute string rather than a typed property, so nothing
            ' checks the value Contains here.
            CType(ctrl, IAttributeAccessor).SetAttribute("Filter", "Contains")
            ctrl.Skin = "Metro"
            ' Every value change posts back. Through the AJAX setting for SearchHostsTextbox, that
            ' becomes an async update of the grid, erase button and text box.
            ctrl.AutoPostBack = True
            ' This client function runs before the postback and shows the loading animation while
            ' the request is in flight.
            ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation2"
            ctrl.Height = New Unit(24.0R, UnitType.Pixel)
            ' TabIndex is a Short, hence the 0S suffix. Zero is the default and leaves the box in
            ' the normal tab order.
            ctrl.TabIndex = 0S
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLoadingAnimation2() As Image
            Dim ctrl As Image = New Image()
            LoadingAnimation2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LoadingAnimation2"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ' Static client ids keep these three images' rendered ids equal to their server IDs,
            ' so script can reach them by plain id.
            ctrl.ClientIDMode = ClientIDMode.Static
            ctrl.ImageUrl = "~/images/loading.gif"
            ' Same position as the search button, so the loading animation covers it. It starts
            ' hidden and is shown by showHideLoadingAnimation2.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px; display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton2() As ImageButton
            ' No AJAX setting names SearchButton2, so how its click posts back depends on the AJAX
            ' panels that contain it, MainPanel among them.
            Dim ctrl As ImageButton = New ImageButton()
            SearchButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButton2"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ClientIDMode = ClientIDMode.Static
            ctrl.ImageUrl = "~/images/black-search-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEraseButton2() As ImageButton
            Dim ctrl As ImageButton = New ImageButton()
            EraseButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EraseButton2"
            ctrl.BorderStyle = BorderStyle.None
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ClientIDMode = ClientIDMode.Static
            ctrl.ImageUrl = "~/images/black-clean-16.png"
            ctrl.ToolTip = "Click to clear the search textbox"
            ' Placed 23px from the right so it sits beside the search button, which is 3px from
            ' the right.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Uses a plain CompiledTemplateBuilder rather than a bindable one, because the template
        ''' has no data expressions. The grid instantiates it when its data yields no rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        <div>No records found or you must enter some search criteria.</div>" & vbCrLf & "                                                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As DataBoundLiteralControl
            ' One static part and one bound part. The static part, set below, is the whitespace
            ' written before the bound HostID.
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ' TemplateControl = Me ties the literal to this page, which supplies the Eval used in
            ' __DataBind__control45.
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                                            ")
            ' The handler runs once per row when the grid binds that row, and fills the literal's
            ' single bound slot.
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control45
            Return ctrl
        End Function

        ''' <summary>
        ''' Eval here is the page's own Eval. It reads the named field from the data item of the row
        ''' currently being bound, and it throws if called outside a data-binding pass.
        ''' </summary>
        Public Sub __DataBind__control45(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' HostID is written without encoding. The column is declared as Integer, so only
            ' digits are expected here.
            target.SetDataBoundString(0, System.Convert.ToString(Eval("HostID"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control44(ByVal __ctrl As Control)
            ' The template builder calls this once for each grid row, so every row gets its own
            ' literal instance with its own DataBinding handler.
            Dim literal As DataBoundLiteralControl = __BuildControl__control45()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Receives the column's ItemStyle but sets nothing on it, so the cells keep default
        ''' styling.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control46(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            ' The second argument, Nothing, means no extraction method, so values in this template
            ' bind one way only and cannot be read back for updates.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control44), Nothing)
            column.DataField = "HostID"
            column.UniqueName = "HostID"
            column.SortExpression = "HostID"
            column.HeaderText = "HostID"
            column.DataType = GetType(Integer)
            ' HostID stays as a hidden column so it remains available for sorting and binding
            ' without being displayed.
            column.Visible = False
            __BuildControl__control46(column.ItemStyle)
            Return column
        End Function

        ''' <summary>
        ''' No Value is assigned to this item, so an ItemClick handler can tell it apart only by its
        ''' Text, Manual Credentials for Remote Session Launch.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As Telerik.Web.UI.RadMenuItem
            Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Manual Credentials for Remote Session Launch"
            item.ImageUrl = "~/images/black-credentials-16.png"
            CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control53())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As Telerik.Web.UI.RadMenuItem
            Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' The submenu opens 2px lower and 1px further right than its default position.
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            ' The root action icon only opens its submenu and does not post back. Only the child
            ' item below reaches the ItemClick handler.
            item.PostBack = False
            CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
            item.ImageUrl = "~/images/action3.png"
            item.HoveredImageUrl = "~/images/action3_hover.png"
            item.ExpandedImageUrl = "~/images/action3_expanded.png"
            ' Value RootMenu marks the root item. Because the root does not post back, this value
            ' is seen only by code that walks the menu's items, never in ItemClick.
            item.Value = "RootMenu"
            __BuildControl__control52(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control51())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As Telerik.Web.UI.RadMenu
            Dim menu As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
            ' Points the menu at this page, so that when it is created inside each grid row, the ~
            ' image paths of its items resolve against the page.
            menu.TemplateControl = Me
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "SearchHostsRadMenu"
            menu.Skin = "Metro"
            menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
            ' Boundary detection is off, so the submenu always opens downward even near the bottom
            ' of the window.
            menu.EnableScreenBoundaryDetection = False
            CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            ' Border, background and text are all transparent, so only the root item's action
            ' images show in the cell.
            menu.BorderColor = System.Drawing.Color.Transparent
            menu.BackColor = System.Drawing.Color.Transparent
            menu.ForeColor = System.Drawing.Color.Transparent
            ' The menu opens on click rather than hover. The 1 ms expand and collapse durations
            ' make the submenu appear almost instantly.
            menu.ClickToOpen = True
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            __BuildControl__control50(menu.Items)
            ' Each grid's menu has its own handler. The Recent Hosts menu is wired to
            ' RecentHostsRadMenu_ItemClick.
            AddHandler menu.ItemClick, AddressOf SearchHostsRadMenu_ItemClick
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control49())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control48), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            ' Filtering is already off for the whole table view, so this setting takes effect only
            ' if AllowFilteringByColumn is turned on later.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            ' The header and item widths are both 60px, so the header cell lines up with the cells
            ' below it.
            column.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
            column.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As Image
            Dim ctrl As Image = New Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ' The same ID is repeated in every row. Each grid item is its own naming container, so
            ' the rendered ids stay distinct.
            ctrl.ID = "HostImage"
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ImageUrl = "~/images/black-hosts-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control58() As DataBoundLiteralControl
            ' No static string is set on this literal, so the link text is the bound host name
            ' with nothing in front of it.
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control58
            Return ctrl
        End Function

        Public Sub __DataBind__control58(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The host name is HTML-encoded before it becomes the link text, so markup characters
            ' in a name show literally.
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("HostName")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control57() As LinkButton
            ' A LinkButton with a CommandName inside a grid row bubbles its click up to the grid
            ' as an item command, together with the row's item.
            Dim ctrl As LinkButton = New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ' The link ID repeats per row for the same reason as HostImage; the grid item keeps
            ' each rendered id distinct.
            ctrl.ID = "LinkButton1"
            ctrl.CssClass = "GridHyperlink"
            ' Clicking the link bubbles a command named RemoteSession up to the grid. Any command
            ' handler must match this exact name, which both grids share.
            ctrl.CommandName = "RemoteSession"
            Dim literal As DataBoundLiteralControl = __BuildControl__control58()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
            ' The link raises its own DataBinding before its child literal binds, because a
            ' control binds itself before its children. CommandArgument is therefore set before
            ' the link text.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control57
            Return ctrl
        End Function

        ''' <summary>
        ''' CommandArgument is kept in the link's view state, so the argument built here returns
        ''' with the click postback without the grid having to rebind.
        ''' </summary>
        Public Sub __DataBinding__control57(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As LinkButton = CType(sender, LinkButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Built the same way as the Recent Hosts row argument: seven fields joined by ¿ in the
            ' order HostID, HostName, HostType, OperatingSystem, RemoteConnectionType,
            ' RemoteConnectionPortNumber, RemoteConnectionParameters. Only the three text fields
            ' are HTML-encoded. Anything that splits this string must keep the same order and
            ' separator for both grids.
            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("HostID"), HttpUtility.HtmlEncode(Eval("HostName")), HttpUtility.HtmlEncode(Eval("HostType")), HttpUtility.HtmlEncode(Eval("OperatingSystem")), Eval("RemoteConnectionType"), Eval("RemoteConnectionPortNumber"), Eval("RemoteConnectionParameters")), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control55(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' Order in the cell: whitespace, host icon, whitespace, the host name link,
            ' whitespace.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control56())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control57())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control55), Nothing)
            column.UniqueName = "HostName"
            ' DataField and SortExpression both name HostName, so sorting this column orders by
            ' that field even though the cell shows template content. Unlike the other template
            ' columns, no DataType is set.
            column.DataField = "HostName"
            column.SortExpression = "HostName"
            column.HeaderText = "Host Name"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control61() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control61
            Return ctrl
        End Function

        Public Sub __DataBind__control61(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The tag is HTML-encoded, so a tag written as a<b reaches the page as a&lt;b and
            ' shows exactly as typed.
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("Tag")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control60(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control61()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control62(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control59() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control60), Nothing)
            column.DataField = "Tag"
            column.UniqueName = "Tag"
            column.SortExpression = "Tag"
            column.HeaderText = "Tag"
            column.DataType = GetType(String)
            __BuildControl__control62(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control65() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control65
            Return ctrl
        End Function

        Public Sub __DataBind__control65(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("HostType")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control64(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control65()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control66(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control63() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control64), Nothing)
            column.DataField = "HostType"
            column.UniqueName = "HostType"
            column.SortExpression = "HostType"
            column.HeaderText = "Host Type"
            column.DataType = GetType(String)
            __BuildControl__control66(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control69() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control69
            Return ctrl
        End Function

        Public Sub __DataBind__control69(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("OperatingSystem")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control68(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control69()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control70(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control67() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control68), Nothing)
            column.DataField = "OperatingSystem"
            column.UniqueName = "OperatingSystem"
            column.SortExpression = "OperatingSystem"
            column.HeaderText = "Operating System"
            column.DataType = GetType(String)
            ' Besides the Actions column, this is the only column that turns filtering off. Like
            ' that column, the setting matters only if column filtering is enabled.
            column.AllowFiltering = False
            __BuildControl__control70(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            ' Columns render in the order they are added: hidden HostID, Actions, Host Name, Tag,
            ' Host Type, Operating System. Users can reorder them, and the new order is applied on
            ' the server.
            __ctrl.Add(__BuildControl__control43())
            __ctrl.Add(__BuildControl__control47())
            __ctrl.Add(__BuildControl__control54())
            __ctrl.Add(__BuildControl__control59())
            __ctrl.Add(__BuildControl__control63())
            __ctrl.Add(__BuildControl__control67())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            ' Shown in place of rows both when a search matches nothing and before any search
            ' criteria are entered.
            __ctrl.NoRecordsTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control41))
            ' All five key fields must be present in the bound data. The same list goes to the
            ' client, so script can read a row's connection type, port and parameters without a
            ' postback.
            __ctrl.DataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
            __ctrl.ClientDataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
            __ctrl.AllowFilteringByColumn = False
            ' Advanced pager mode gives page navigation along with a page-size control.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            __BuildControl__control42(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control71(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            ' Grouping and filtering comparisons ignore case.
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control73(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            ' Clicking a row does not select it, so rows act only through the host link and the
            ' action menu.
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control74(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            ' Users can resize columns but not rows. With ResizeGridOnColumnResize off, widening
            ' one column does not widen the grid as a whole.
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control72(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            ' Column reorder is applied on the server, so each drag posts back instead of moving
            ' columns in the browser only.
            __ctrl.ReorderColumnsOnClient = False
            ' Reorder moves a dragged column into its new place and shifts the columns in between,
            ' rather than swapping the two columns.
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control73(__ctrl.Selecting)
            __BuildControl__control74(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            ' The filter menu closes over 200 ms with OutQuint easing.
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control75(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control76(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsGrid() As Telerik.Web.UI.RadGrid
            Dim ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            SearchHostsGrid = ctrl
            ' The skin from the page theme is applied first. The Skin, paging and column settings
            ' assigned after it override anything the theme set.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchHostsGrid"
            ctrl.AllowPaging = True
            ctrl.AllowSorting = True
            ctrl.Skin = "Metro"
            ctrl.AutoGenerateColumns = False
            ' AllowColumnResize is also passed as a raw attribute string. Column resizing itself
            ' is turned on in ClientSettings.Resizing.
            CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ' With 10 rows per page, 25 matching hosts make three pages of 10, 10 and 5 rows.
            ctrl.PageSize = 10
            ctrl.ShowStatusBar = True
            ' Sort and filter expressions are built in string form rather than as LINQ
            ' expressions.
            ctrl.EnableLinqExpressions = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            ' MasterTableView is configured before the grouping, client and filter-menu settings,
            ' and it carries the columns, the data keys and the no-records template.
            __BuildControl__control40(ctrl.MasterTableView)
            __BuildControl__control71(ctrl.GroupingSettings)
            __BuildControl__control72(ctrl.ClientSettings)
            __BuildControl__control75(ctrl.FilterMenu)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsPanel() As Telerik.Web.UI.RadAjaxPanel
            ' Postbacks from controls inside a RadAjaxPanel are sent as async requests that
            ' refresh the panel's content, which here is only the search grid.
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            SearchHostsPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchHostsPanel"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControlSearchHostsGrid())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDiv1() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Div1 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Div1"
            ' word-break: break-all lets long unbroken text, such as a host name without spaces,
            ' wrap at any character inside the search area.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' Markup before the text box runs from 10280 to 10822 = 10280 + 542, which is exactly
            ' where the later slice in this div starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10280, 542, True))
            parser.AddParsedSubObject(__BuildControlSearchHostsTextbox())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            ' The loading image, search button and erase button follow the text box in that order.
            ' The first two share one absolute position, and the erase button sits 20px further
            ' left.
            parser.AddParsedSubObject(__BuildControlLoadingAnimation2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            parser.AddParsedSubObject(__BuildControlSearchButton2())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                                                        "))
            parser.AddParsedSubObject(__BuildControlEraseButton2())
            ' This 798-character slice ends at 10822 + 798 = 11620, where the Recent Hosts header
            ' slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10822, 798, True))
            parser.AddParsedSubObject(__BuildControlSearchHostsPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                     "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControlDiv1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsDock() As Telerik.Web.UI.RadDock
            Dim ctrl As Telerik.Web.UI.RadDock = New Telerik.Web.UI.RadDock()
            SearchHostsDock = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ' The content template is instantiated into the dock's content area, which holds Div1
            ' with the search box and the search grid.
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control39))
            ctrl.ID = "SearchHostsDock"
            ctrl.Title = "Search Hosts"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ' Docked mode keeps the dock inside a zone rather than floating free on the page.
            ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
            ' With no handle and no commands, the dock cannot be dragged, collapsed or closed, and
            ' acts as a fixed panel.
            ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
            ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            ' These zone names must match the IDs of the two RadDockZone controls, or the dock
            ' cannot be placed in them.
            ctrl.AllowedZones = New String() {"Zone1", "Zone2"}
            ctrl.CssClass = "rdDisabled"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border: 0px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control38(ByVal __ctrl As ControlCollection)
            ' Zone1 holds only the search dock. The Recent Hosts dock goes into Zone2.
            __ctrl.Add(__BuildControlSearchHostsDock())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlZone1() As Telerik.Web.UI.RadDockZone
            Dim ctrl As Telerik.Web.UI.RadDockZone = New Telerik.Web.UI.RadDockZone()
            Zone1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Zone1"
            ' Vertical orientation stacks docks top to bottom if a zone ever holds more than one,
            ' which AllowedZones permits for both docks.
            ctrl.Orientation = Orientation.Vertical
            ' EnableAnimation is passed as a raw attribute string, not as a typed property.
            CType(ctrl, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            ctrl.BorderStyle = BorderStyle.None
            ' z-index 30 keeps the zones above the chart wrapper (1) but below the popup window
            ' (7002).
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
            __BuildControl__control38(ctrl.Controls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As Image = New Image()
            Image3 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/black-hosts-16.png"
            ' Baseline alignment and 3px of left padding place the icon just before the Recent
            ' Hosts heading text that __BuildControl__control78 adds after it.
            ctrl.ImageAlign = ImageAlign.Baseline
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            ' Same HostID literal as in the search grid, with the same whitespace as its static
            ' part.
            ctrl.SetStaticString(0, vbCrLf & "                                                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control83
            Return ctrl
        End Function

        Public Sub __DataBind__control83(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Writes the row's HostID. A missing or DBNull value converts to an empty string, so
            ' the hidden cell is simply blank.
            target.SetDataBoundString(0, System.Convert.ToString(Eval("HostID"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control83()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control84(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control82), Nothing)
            column.DataField = "HostID"
            column.UniqueName = "HostID"
            column.SortExpression = "HostID"
            column.HeaderText = "HostID"
            column.DataType = GetType(Integer)
            column.Visible = False
            __BuildControl__control84(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As Telerik.Web.UI.RadMenuItem
            Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            ' Same text as the search grid's item. Clicks on this copy go to
            ' RecentHostsRadMenu_ItemClick, not to the search handler.
            item.Text = "Manual Credentials for Remote Session Launch"
            item.ImageUrl = "~/images/black-credentials-16.png"
            CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control90(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control91())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As Telerik.Web.UI.RadMenuItem
            Dim item As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            ' As in the search grid, the root icon opens the submenu without a postback.
            item.PostBack = False
            CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
            item.ImageUrl = "~/images/action3.png"
            item.HoveredImageUrl = "~/images/action3_hover.png"
            item.ExpandedImageUrl = "~/images/action3_expanded.png"
            item.Value = "RootMenu"
            __BuildControl__control90(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control88(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(__BuildControl__control89())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control87() As Telerik.Web.UI.RadMenu
            Dim menu As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
            menu.TemplateControl = Me
            menu.ApplyStyleSheetSkin(Me)
            ' Its ID and handler differ from the search grid's menu, but every other setting
            ' matches that menu.
            menu.ID = "RecentHostsRadMenu"
            menu.Skin = "Metro"
            menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
            menu.EnableScreenBoundaryDetection = False
            CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            menu.BorderColor = System.Drawing.Color.Transparent
            menu.BackColor = System.Drawing.Color.Transparent
            menu.ForeColor = System.Drawing.Color.Transparent
            menu.ClickToOpen = True
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            __BuildControl__control88(menu.Items)
            AddHandler menu.ItemClick, AddressOf RecentHostsRadMenu_ItemClick
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control86(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control87())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control86), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            ' As in the search grid, turning filtering off here has an effect only if column
            ' filtering is enabled on the table view.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
            column.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As Image
            Dim ctrl As Image = New Image()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "HostImage"
            ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ctrl.ImageUrl = "~/images/black-hosts-16.png"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ' No static part is set, so the link text is the encoded host name alone.
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control96
            Return ctrl
        End Function

        Public Sub __DataBind__control96(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The encoded name becomes the link text, and the same encoded name is the second
            ' piece of this row's CommandArgument.
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("HostName")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LinkButton1"
            ctrl.CssClass = "GridHyperlink"
            ' Both grids use RemoteSession as the command name, so a handler serving both cannot
            ' tell the grids apart from the command name alone.
            ctrl.CommandName = "RemoteSession"
            Dim literal As DataBoundLiteralControl = __BuildControl__control96()
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control95
            Return ctrl
        End Function

        Public Sub __DataBinding__control95(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As LinkButton = CType(sender, LinkButton)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The seven values are joined with ¿ in a fixed order: HostID, HostName, HostType,
            ' OperatingSystem, RemoteConnectionType, RemoteConnectionPortNumber,
            ' RemoteConnectionParameters. For example, host 42 named srv01 with port 3389 gives
            ' "42¿srv01¿…¿3389¿…". Only the three text fields are HTML-encoded, so a name
            ' containing & arrives as &amp;. A null field still keeps its separator, as in
            ' "42¿srv01¿¿¿…". A ¿ inside any value adds an extra piece, so splitting on ¿ would no
            ' longer give seven parts.
            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("HostID"), HttpUtility.HtmlEncode(Eval("HostName")), HttpUtility.HtmlEncode(Eval("HostType")), HttpUtility.HtmlEncode(Eval("OperatingSystem")), Eval("RemoteConnectionType"), Eval("RemoteConnectionPortNumber"), Eval("RemoteConnectionParameters")), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control93(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control94())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control95())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control92() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control93), Nothing)
            column.UniqueName = "HostName"
            ' Sorting this column orders by HostName, the same expression the search grid uses.
            column.DataField = "HostName"
            column.SortExpression = "HostName"
            column.HeaderText = "Host Name"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control99
            Return ctrl
        End Function

        Public Sub __DataBind__control99(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Tag for Recent Hosts rows, HTML-encoded as in the search grid.
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("Tag")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control98(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control99()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control100(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control98), Nothing)
            column.DataField = "Tag"
            column.UniqueName = "Tag"
            column.SortExpression = "Tag"
            column.HeaderText = "Tag"
            column.DataType = GetType(String)
            __BuildControl__control100(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control103
            Return ctrl
        End Function

        Public Sub __DataBind__control103(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("HostType")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control102(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control103()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control104(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control102), Nothing)
            column.DataField = "HostType"
            column.UniqueName = "HostType"
            column.SortExpression = "HostType"
            column.HeaderText = "Host Type"
            column.DataType = GetType(String)
            __BuildControl__control104(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
            ctrl.TemplateControl = Me
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control107
            Return ctrl
        End Function

        Public Sub __DataBind__control107(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("OperatingSystem")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control106(ByVal __ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control107()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control108(ByVal __ctrl As TableItemStyle)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As Telerik.Web.UI.GridTemplateColumn
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control106), Nothing)
            column.DataField = "OperatingSystem"
            column.UniqueName = "OperatingSystem"
            column.SortExpression = "OperatingSystem"
            column.HeaderText = "Operating System"
            column.DataType = GetType(String)
            column.AllowFiltering = False
            __BuildControl__control108(column.ItemStyle)
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control80(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            ' The same six columns in the same order as the search grid, so both grids show a host
            ' the same way.
            __ctrl.Add(__BuildControl__control81())
            __ctrl.Add(__BuildControl__control85())
            __ctrl.Add(__BuildControl__control92())
            __ctrl.Add(__BuildControl__control97())
            __ctrl.Add(__BuildControl__control101())
            __ctrl.Add(__BuildControl__control105())
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control79(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            ' Data key names must be fields of the bound data, and the same five are exposed to
            ' client script through ClientDataKeyNames. The source of Recent Hosts rows must
            ' therefore supply all five, just as for Search Hosts.
            __ctrl.DataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
            __ctrl.ClientDataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
            ' Column filtering is off, as in the search grid.
            __ctrl.AllowFilteringByColumn = False
            ' Advanced pager, with the grid's PageSize of 10 below.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            ' The Recent Hosts grid has no empty-rows template. It shows its headers even when
            ' there are no rows, so an empty list still renders as a grid.
            __ctrl.ShowHeadersWhenNoRecords = True
            __BuildControl__control80(__ctrl.Columns)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control109(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control111(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control112(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control110(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            ' The client settings copy the search grid's: column reordering applied on the server,
            ' row hover style, no row selection and the same resize rules.
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control111(__ctrl.Selecting)
            __BuildControl__control112(__ctrl.Resizing)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control114(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control113(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control114(__ctrl.CollapseAnimation)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentHostsGrid() As Telerik.Web.UI.RadGrid
            Dim ctrl As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            RecentHostsGrid = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RecentHostsGrid"
            ctrl.AllowPaging = True
            ctrl.AllowSorting = True
            ctrl.Skin = "Metro"
            ctrl.AutoGenerateColumns = False
            CType(ctrl, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ' With ten rows per page, 12 recent hosts show 10 rows on the first page and 2 on the
            ' second.
            ctrl.PageSize = 10
            ctrl.ShowStatusBar = True
            ctrl.EnableLinqExpressions = False
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            __BuildControl__control79(ctrl.MasterTableView)
            __BuildControl__control109(ctrl.GroupingSettings)
            __BuildControl__control110(ctrl.ClientSettings)
            __BuildControl__control113(ctrl.FilterMenu)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentHostsPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            ' Async postbacks from inside this panel refresh only its content, which is
            ' RecentHostsGrid.
            RecentHostsPanel = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RecentHostsPanel"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControlRecentHostsGrid())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control78(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The slice from 11620 to 11892 = 11620 + 272 opens the Recent Hosts header. 11892 is
            ' where the chart wrapper's slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11620, 272, True))
            parser.AddParsedSubObject(__BuildControlImage3())
            ' This literal closes two div elements whose opening tags are not among this method's
            ' literals, so edits to the slice before Image3 must keep the nesting balanced.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Recent Hosts" & vbCrLf & "                                                        </div>" & vbCrLf & "                                                    </div>" & vbCrLf & "                                            " & vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControlRecentHostsPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecentHostsDock() As Telerik.Web.UI.RadDock
            Dim ctrl As Telerik.Web.UI.RadDock = New Telerik.Web.UI.RadDock()
            RecentHostsDock = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ' The template builds the header, the Recent Hosts panel and its grid inside the dock.
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control78))
            ctrl.ID = "RecentHostsDock"
            ctrl.Title = "Recent Hosts"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
            ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
            ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            ' Both docks list the same two zones, so either dock may be placed in either zone.
            ctrl.AllowedZones = New String() {"Zone1", "Zone2"}
            ctrl.CssClass = "rdDisabled"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "border: 0px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control77(ByVal __ctrl As ControlCollection)
            __ctrl.Add(__BuildControlRecentHostsDock())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlZone2() As Telerik.Web.UI.RadDockZone
            Dim ctrl As Telerik.Web.UI.RadDockZone = New Telerik.Web.UI.RadDockZone()
            ' Set up like Zone1 in every respect, but it holds RecentHostsDock.
            Zone2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Zone2"
            ctrl.Orientation = Orientation.Vertical
            CType(ctrl, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            ctrl.BorderStyle = BorderStyle.None
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
            __BuildControl__control77(ctrl.Controls)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadDockLayout1() As Telerik.Web.UI.RadDockLayout
            Dim ctrl As Telerik.Web.UI.RadDockLayout = New Telerik.Web.UI.RadDockLayout()
            RadDockLayout1 = ctrl
            ctrl.ID = "RadDockLayout1"
            ctrl.Skin = "Metro"
            ' Native rendering mode for the dock layout, which holds both zones and is redrawn as
            ' a whole by the AJAX manager setting.
            ctrl.RenderingMode = Telerik.Web.UI.RenderMode.Native
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The layout is a one-row table with Zone1 in the left cell and Zone2 in the right,
            ' both cells aligned to the top.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table style=""width: 100%;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlZone1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlZone2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            Dim ctrl As Image = New Image()
            Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ' Baseline-aligned icon that comes before the statistics label in the ChartPanel
            ' header.
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatisticsLabel() As Label
            Dim ctrl As Label = New Label()
            StatisticsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatisticsLabel"
            ' Fixed heading text, reachable through the StatisticsLabel field.
            ctrl.Text = "Remote Session Statistics"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control115() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "chart-wrapper")
            ' Kept at z-index 1 so the grid menus (10), zones (30) and popup window (7002) draw
            ' above the chart.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 1 !important; margin-top: -5px;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' Chart markup runs from 11892 to 12260 = 11892 + 368, where MainPanel's first slice
            ' starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11892, 368, True))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlChartPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            ChartPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ChartPanel"
            ' Full width of Statistics_Div, which is itself 99% wide and floated left.
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ' Scrolling is passed as a raw attribute string with the value None.
            CType(ctrl, IAttributeAccessor).SetAttribute("Scrolling", "None")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                              <div class=""homePageTitle"">" & vbCrLf & "                                    <div class=""HomePageHeader"" style=""height: 30px !important; padding-left: 3px;"">" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlImage1())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;"))
            parser.AddParsedSubObject(__BuildControlStatisticsLabel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                </div>" & vbCrLf & "                            "))
            parser.AddParsedSubObject(__BuildControl__control115())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatistics_Div() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Statistics_Div = ctrl
            ctrl.ID = "Statistics_Div"
            ' Floated left at 99% width with visible overflow, so chart content that extends past
            ' the div is not clipped.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99%; float: left; z-index: 1 !important; overflow: visible !important;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                         "))
            parser.AddParsedSubObject(__BuildControlChartPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ' Full width and height with overflow: auto, so content larger than the panel gets
            ' scroll bars instead of spilling out.
            ctrl.CssClass = "mainPanel"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' MainPanel's first slice runs from 12260 to 12605 = 12260 + 345 and comes before the
            ' launcher icon.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12260, 345, True))
            parser.AddParsedSubObject(__BuildControlImage2())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Session Launcher</div></td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlScreenOptionsButton())
            ' This slice lies between ScreenOptionsButton and RadDockLayout1 in the panel.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12605, 298, True))
            ' The dock layout is added before Statistics_Div, so the host zones render above the
            ' chart.
            parser.AddParsedSubObject(__BuildControlRadDockLayout1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "             " & vbCrLf & "                         <br />" & vbCrLf & "                         "))
            parser.AddParsedSubObject(__BuildControlStatistics_Div())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock4() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock4 = ctrl
            ctrl.ID = "RadCodeBlock4"
            ' This block's output is written entirely by __RenderRadCodeBlock4 through the render
            ' delegate.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes session values into inline script twice, each time UserID followed by WebCharts,
        ''' with resource slices in between and after.
        ''' </summary>
        Private Sub __RenderRadCodeBlock4(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & "            " & vbCrLf & "            var UserID = '")
            ' Inside a single-quoted script string, a backslash starts an escape, so a value ab\cd
            ' would reach the script as abcd. Swapping \ for ¿ keeps every character, and ab\cd
            ' arrives as ab¿cd. The session must hold UserID when this renders, because with no
            ' value the late-bound Replace call throws.
            __w.Write(Session("UserID").Replace("\", "¿"))
            ' Closes the UserID string and opens the WebCharts one. The session value written next
            ' is not escaped, so it must not contain a single quote.
            __w.Write("';" & vbCrLf & "            var WebCharts = '")
            ' Writing a missing session value produces nothing, so the script variable becomes an
            ' empty string rather than failing.
            __w.Write(Session("WebCharts"))
            ' This slice starts at 12903 = 12605 + 298 and runs to 13890, where the next slice
            ' begins.
            Me.WriteUTF8ResourceString(__w, 12903, 987, True)
            ' Same user id written again for a second script variable, with the same
            ' backslash-to-¿ swap. Both copies must be changed together or the two scripts will
            ' disagree.
            __w.Write(Session("UserID").Replace("\", "¿"))
            ' Same closing and opening as before, this time for the second WebCharts value.
            __w.Write("';" & vbCrLf & "                var WebCharts = '")
            __w.Write(Session("WebCharts"))
            ' This final slice runs from 13890 to 16938 in the string resource.
            Me.WriteUTF8ResourceString(__w, 13890, 3048, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlgraphType() As TextBox
            ' A TextBox hidden with CSS still renders an input and posts its value with the form.
            ' Setting Visible to False instead would stop it rendering at all.
            Dim ctrl As TextBox = New TextBox()
            graphType = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "graphType"
            ' Hidden fields carry the chart type and style through postbacks. All three AJAX
            ' settings that touch the chart redraw them, so they never lag behind the chart.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlgraphStyle() As TextBox
            Dim ctrl As TextBox = New TextBox()
            graphStyle = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "graphStyle"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRefreshChartButton() As LinkButton
            Dim ctrl As LinkButton = New LinkButton()
            RefreshChartButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RefreshChartButton"
            ctrl.CausesValidation = False
            ' Hidden button, so it cannot be clicked by the user and posts only when script
            ' triggers it. Its AJAX setting redraws all of MainPanel.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlStatusLabel() As Label
            Dim ctrl As Label = New Label()
            StatusLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "StatusLabel"
            ' Visible with empty Text, so the label renders as an empty span carrying a 15px
            ' height in its inline style.
            ctrl.Visible = True
            ctrl.Text = ""
            ctrl.Height = New Unit(15.0R, UnitType.Pixel)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As HtmlForm = New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' Timer1 is the form's first child and RadScriptManager1 its second. The popup manager
            ' and the AJAX manager follow before any page content.
            parser.AddParsedSubObject(__BuildControlTimer1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlPopupWindow())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            ' MainPanel is wrapped in the outerPageContainer div, which the literals on either
            ' side open and close.
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "         "))
            ' RadCodeBlock4 renders after MainPanel, so its inline script runs once the page
            ' content above it is already in the document.
            parser.AddParsedSubObject(__BuildControlRadCodeBlock4())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "         <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlgraphType())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlgraphStyle())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            ' The hidden chart fields and the refresh button sit outside MainPanel, so redrawing
            ' MainPanel leaves them in place. They are refreshed only through their own entries in
            ' the AJAX settings.
            parser.AddParsedSubObject(__BuildControlRefreshChartButton())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlStatusLabel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPopUpMessage() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            PopUpMessage = ctrl
            ' Added after form1 in the body, so it lies outside the form and nothing inside it is
            ' posted back.
            ctrl.ID = "PopUpMessage"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As remotesessionlauncher_default_aspx)
            ' View state is always encrypted, whatever individual controls ask for. It includes
            ' the grids' data keys, among them RemoteConnectionParameters.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any control is built, so CurrentCulture in the data-binding
            ' conversions below reflects it.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The tree starts with the literal doctype and html opening tag. The head, the body
            ' with form1, and PopUpMessage follow in that order.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlPopUpMessage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization runs first. The string resource pointer and the control tree
            ' come after it.
            MyBase.FrameworkInitialize()
            ' The string resource pointer must be set before the control tree is built, because
            ' the resource-based literal controls and WriteUTF8ResourceString read from it.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Edits to either file in the list cause the page to be rebuilt on its next request.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is switched on after the tree is built. Form, query string and
            ' cookie values are checked when they are first read, so markup-like input throws at
            ' that read.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' This fixed value feeds into view state validation, so view state rendered under a
            ' different value will not validate on postback.
            Return 1178391193
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            ' Hands the request to the base page, which runs the full page lifecycle, including
            ' FrameworkInitialize.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
