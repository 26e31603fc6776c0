' Builds three hover pop-out menus (Preferences, Administration and Help) as server control trees
' on the default page. Each __BuildControlPopOutMenu_ function creates a styled div, stores it in
' a page field and nests a RadMenu built by __BuildControlRadMenu6, 7 or 8. Each menu gets one
' icon root item through a collection-filling sub, and that root item gets one 260-pixel child
' item. The child's ItemTemplate points at a sub that adds LinkButtons. Every clickable element
' calls the client function navMenuItemClicked with a key and 'V_RadMenu' and returns false, so
' the browser handles the choice and no postback runs. The template subs run only when the menu
' instantiates a child item's template, not while these builders run.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Template body for the Preferences child item: a block of markup from the page resource,
        ''' then the LinkButtons from __BuildControl__control66, 67 and 68, with
        ''' line-break-and-indent literals between them. Output order follows the order of the
        ''' AddParsedSubObject calls, so moving a call moves that element in the rendered panel.
        ''' </summary>
        Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.Control)

            ' Casting to IParserAccessor lets the container take children the way the page parser
            ' adds them. Each AddParsedSubObject call appends to the end of the container's
            ' children.
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            ' CreateResourceBasedLiteralControl takes a position and a length into the page's
            ' embedded string resource instead of inline text. Both arguments must stay in step
            ' with that resource. True marks the text as ASCII-only.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(82508, 515, True))

            ' The button is built first and then added, so any ID or property the builder sets is
            ' in place before the button joins the container.
            Dim LinkButton3 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control66

            __parser.AddParsedSubObject(LinkButton3)

            ' Carriage return, line feed and indentation keep the rendered HTML laid out like the
            ' markup. The literal holds no logic, but removing it changes the whitespace between
            ' the inline output on either side.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton4 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control67

            __parser.AddParsedSubObject(LinkButton4)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton5 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control68

            __parser.AddParsedSubObject(LinkButton5)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        End Sub

        ''' <summary>
        ''' Builds the only child of the Preferences root item. The 260-pixel width makes the opened
        ''' panel much wider than the 36-pixel root icon. The CompiledTemplateBuilder stores a
        ''' delegate to __BuildControl__control65, so that sub runs later, once for each time the
        ''' menu instantiates the template, and not here.
        ''' </summary>
        Private Function __BuildControl__control64() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            ' ApplyStyleSheetSkin runs before any property is assigned, so the explicit values
            ' that follow override whatever a stylesheet theme supplies. Called after them, the
            ' theme's values would replace these.
            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control65)

            __ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)

            ' Value is the item's lookup key. The suffix "Template" keeps it distinct from the
            ' root item's Value "Preferences" in the same menu.
            __ctrl.Value = "PreferencesTemplate"

            Return __ctrl

        End Function

        ''' <summary>
        ''' Fills the Preferences root item's Items collection with one entry, the template item
        ''' from __BuildControl__control64. That single child is the whole pop-out panel.
        ''' </summary>
        Private Sub __BuildControl__control63(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem2 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control64

            __ctrl.Add(RadMenuItem2)

        End Sub

        ''' <summary>
        ''' Builds the icon-only top-level item of the Preferences menu: a 36-by-30-pixel cell that
        ''' shows a 16-pixel image and no text. Hovering opens its group of children. Clicking runs
        ''' the client handler instead.
        ''' </summary>
        Private Function __BuildControl__control61() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.Value = "Preferences"

            ' OffsetY of -11 moves the opened group 11 pixels up from its default position, and
            ' OffsetX 0 keeps it horizontally aligned with the item. The Administration and Help
            ' root items use the same two values.
            __ctrl.GroupSettings.OffsetY = -11

            __ctrl.GroupSettings.OffsetX = 0

            __ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.ImageUrl = "/images/black-preferences-16.png"

            ' The -3px left margin nudges the icon cell left inside the menu. The font settings
            ' apply to any text the item renders.
            __ctrl.SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")

            ' Passes 'Preferences' and 'V_RadMenu' to navMenuItemClicked. The trailing return
            ' false stops the browser's default handling of the click.
            __ctrl.SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")

            ' __BuildControl__control62 gets the same GroupSettings object that already holds the
            ' offsets set above. Items are filled only after that.
            Me.__BuildControl__control62(__ctrl.GroupSettings)

            Me.__BuildControl__control63(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Adds the Preferences root item as the only top-level item of RadMenu6.
        ''' </summary>
        Private Sub __BuildControl__control60(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem1 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control61

            __ctrl.Add(RadMenuItem1)

        End Sub

        ''' <summary>
        ''' Builds RadMenu6: vertical flow, no expand or collapse animation, and 150 ms delays
        ''' before opening and closing. ClickToOpen false means the group opens on hover.
        ''' EnableEmbeddedSkins false with Skin "MetroTouch" means the library registers no
        ''' stylesheet of its own, so the site's CSS must supply that skin. __BuildControlRadMenu7
        ''' and 8 repeat these settings, so a change here reaches only this menu.
        ''' </summary>
        Private Function __BuildControlRadMenu6() As Telerik.Web.UI.RadMenu

            Dim __ctrl As Telerik.Web.UI.RadMenu

            __ctrl = New Telerik.Web.UI.RadMenu

            ' The page field RadMenu6 is set before configuration, so page code refers to this
            ' same instance.
            Me.RadMenu6 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "RadMenu6"

            __ctrl.EnableEmbeddedSkins = false

            __ctrl.Skin = "MetroTouch"

            __ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.ExpandDelay = 150

            __ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.CollapseDelay = 150

            __ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical

            __ctrl.EnableImagePreloading = true

            __ctrl.ClickToOpen = false

            ' Names a client-side function that must exist in the page's script. All three menus
            ' point at the same handler.
            __ctrl.OnClientMouseOver = "OnClientMouseOverHandler"

            ' Absolute positioning with z-index 10 lifts the menu out of normal flow, so an opened
            ' group overlays nearby content instead of growing the 30-pixel container div.
            __ctrl.SetAttribute("Style", "z-index: 10; position: absolute;")

            ' Top-level items are added last, after the menu-wide settings, through
            ' __BuildControl__control60.
            Me.__BuildControl__control60(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds the Preferences container div. The div is stored in the page field
        ''' PopOutMenu_Preferences and given the fixed ID "PopOutMenu_Preferences", so client and
        ''' server code can find it. Its inline style fixes a 30-pixel height with 10 pixels of top
        ''' padding and a bottom border line, and the class vMenuBackground supplies the background.
        ''' </summary>
        Private Function __BuildControlPopOutMenu_Preferences() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.PopOutMenu_Preferences = __ctrl

            __ctrl.ID = "PopOutMenu_Preferences"

            __ctrl.SetAttribute("class", "vMenuBackground")

            __ctrl.SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            ' The leading literal holds two line breaks. The Administration and Help divs start
            ' with one, which is the only difference in their child literals.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))

            ' RadMenu6 is fully built, items included, before it is added to the div.
            Dim RadMenu6 As Global.Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu6

            __parser.AddParsedSubObject(RadMenu6)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Makes the Administration group open to the right of its icon. __BuildControl__control78
        ''' does the same for Help.
        ''' </summary>
        Private Sub __BuildControl__control71(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)

            __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right

        End Sub

        ''' <summary>
        ''' Builds the Administration link inside the Administration template. TemplateControl = Me
        ''' ties a button made inside a template to this page for naming and URL resolution.
        ''' </summary>
        Private Function __BuildControl__control75() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "AdministrationButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            ' CausesValidation false keeps validators from running for this button. Because
            ' OnClientClick returns false, the LinkButton's own postback script never runs, so no
            ' server Click event is raised.
            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Administration', 'V_RadMenu'); return false;"

            ' display: block !important gives each link its own full-width row and wins over a
            ' display value from the skin's CSS. Every link in the three panels uses the same
            ' style.
            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            ' The visible label is "Administration". Browsers collapse the surrounding line breaks
            ' and spaces, so they do not show.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Administration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Template body for the Administration child item: its own resource block, then the single
        ''' Administration button, then trailing whitespace.
        ''' </summary>
        Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.Control)

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            ' Reads a different position and length of the same resource than the Preferences and
            ' Help templates do, so each panel shows its own block.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83023, 518, True))

            Dim LinkButton7 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control75

            __parser.AddParsedSubObject(LinkButton7)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        End Sub

        ''' <summary>
        ''' Builds the only child of the Administration root item. It is 260 pixels wide, and its
        ''' ItemTemplate delegate runs __BuildControl__control74 when instantiated. Value
        ''' "AdministrationTemplate" keeps it distinct from the root's "Administration".
        ''' </summary>
        Private Function __BuildControl__control73() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control74)

            __ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.Value = "AdministrationTemplate"

            Return __ctrl

        End Function

        Private Sub __BuildControl__control72(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem4 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control73

            __ctrl.Add(RadMenuItem4)

        End Sub

        ''' <summary>
        ''' Builds the Administration icon root item with the same size, offsets and inline style as
        ''' the Preferences one. Its click key 'Administration' matches the key of the link inside
        ''' its panel, so the icon and the link send the same request to navMenuItemClicked.
        ''' </summary>
        Private Function __BuildControl__control70() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.Value = "Administration"

            __ctrl.GroupSettings.OffsetY = -11

            __ctrl.GroupSettings.OffsetX = 0

            __ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.ImageUrl = "/images/black-system-settings-16.png"

            __ctrl.SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")

            __ctrl.SetAttribute("onclick", "navMenuItemClicked('Administration', 'V_RadMenu'); return false;")

            ' GroupSettings are configured before Items are filled. This matches the order used
            ' for the other two root items.
            Me.__BuildControl__control71(__ctrl.GroupSettings)

            Me.__BuildControl__control72(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Adds the Administration root item as the only top-level item of RadMenu7.
        ''' </summary>
        Private Sub __BuildControl__control69(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem3 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control70

            __ctrl.Add(RadMenuItem3)

        End Sub

        ''' <summary>
        ''' Builds RadMenu7 with the same settings as RadMenu6 and stores it in the page field
        ''' RadMenu7. Only its ID and its items differ.
        ''' </summary>
        Private Function __BuildControlRadMenu7() As Telerik.Web.UI.RadMenu

            Dim __ctrl As Telerik.Web.UI.RadMenu

            __ctrl = New Telerik.Web.UI.RadMenu

            Me.RadMenu7 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "RadMenu7"

            __ctrl.EnableEmbeddedSkins = false

            __ctrl.Skin = "MetroTouch"

            __ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.ExpandDelay = 150

            __ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.CollapseDelay = 150

            __ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical

            __ctrl.EnableImagePreloading = true

            __ctrl.ClickToOpen = false

            __ctrl.OnClientMouseOver = "OnClientMouseOverHandler"

            __ctrl.SetAttribute("Style", "z-index: 10; position: absolute;")

            Me.__BuildControl__control69(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds the Administration container div, stored in PopOutMenu_Administration, with the
        ''' same class and inline style as the Preferences div, and RadMenu7 nested between
        ''' whitespace literals.
        ''' </summary>
        Private Function __BuildControlPopOutMenu_Administration() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.PopOutMenu_Administration = __ctrl

            __ctrl.ID = "PopOutMenu_Administration"

            __ctrl.SetAttribute("class", "vMenuBackground")

            __ctrl.SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))

            Dim RadMenu7 As Global.Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu7

            __parser.AddParsedSubObject(RadMenu7)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Makes the Help group open to the right of its icon, the same as Administration.
        ''' </summary>
        Private Sub __BuildControl__control78(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)

            __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right

        End Sub

        ''' <summary>
        ''' Builds the first Help link. Each of the nine Help link builders follows one pattern:
        ''' page as TemplateControl, class vPopOutMenuItem, no validation, a client-only click that
        ''' returns false, block display, and a text label.
        ''' </summary>
        Private Function __BuildControl__control82() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "BrowserExtensionManualButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            ' The key 'Browser Extension Manual' is the same as the visible label.
            ' navMenuItemClicked receives the key, not the label.
            __ctrl.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Browser Extension Manual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Guided Tour link: key and label are both 'Guided Tour'.
        ''' </summary>
        Private Function __BuildControl__control83() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "GuidedTourButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Guided Tour', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Guided Tour" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Mobile Client Manual link: key and label are the same.
        ''' </summary>
        Private Function __BuildControl__control84() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "MobileClientManualButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Mobile Client Manual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Online Help link: key and label are the same.
        ''' </summary>
        Private Function __BuildControl__control85() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "OnlineHelpButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Online Help', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Online Help" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Remote Session Launcher link. Its ID, key and label differ from each other in the way
        ''' shown below.
        ''' </summary>
        Private Function __BuildControl__control86() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "RemoteSessionLauncherHelpButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            ' The key passed is 'Remote Session Launcher Help', while the label says only 'Remote
            ' Session Launcher'. Code that matches on the key must use the longer string.
            __ctrl.OnClientClick = "navMenuItemClicked('Remote Session Launcher Help', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Remote Session Launcher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Security Administrators Manual link. Its ID uses a shorter form, but the key and label
        ''' both read 'Security Administrators Manual'.
        ''' </summary>
        Private Function __BuildControl__control87() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "SecurityAdminManualButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Security Administrators Manual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' User Manual link. The Help root icon sends this same key when clicked.
        ''' </summary>
        Private Function __BuildControl__control88() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "UserManualButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('User Manual', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    User Manual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Web API Documentation link: key and label are the same.
        ''' </summary>
        Private Function __BuildControl__control89() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "WebAPIDocumentationButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Web API Documentation', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Web API Documentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Whats New link. Key and label are spelled 'Whats New' with no apostrophe, and a handler
        ''' comparing keys must use that spelling.
        ''' </summary>
        Private Function __BuildControl__control90() As System.Web.UI.WebControls.LinkButton

            Dim __ctrl As System.Web.UI.WebControls.LinkButton

            __ctrl = New System.Web.UI.WebControls.LinkButton

            __ctrl.TemplateControl = Me

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "WhatsNewButton2"

            __ctrl.CssClass = "vPopOutMenuItem"

            __ctrl.CausesValidation = false

            __ctrl.OnClientClick = "navMenuItemClicked('Whats New', 'V_RadMenu');return false;"

            __ctrl.SetAttribute("style", "display: block !important;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Whats New" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Return __ctrl

        End Function

        ''' <summary>
        ''' Template body for the Help child item: a resource block, then nine LinkButtons from
        ''' __BuildControl__control82 through 90, in alphabetical order by label. A new link added
        ''' at its alphabetical place must also get a whitespace literal next to it to keep the
        ''' pattern.
        ''' </summary>
        Private Sub __BuildControl__control81(ByVal __ctrl As System.Web.UI.Control)

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            ' A third position and length in the same resource, distinct from the blocks used by
            ' the other two templates.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83541, 508, True))

            Dim LinkButton8 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control82

            __parser.AddParsedSubObject(LinkButton8)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton9 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control83

            __parser.AddParsedSubObject(LinkButton9)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton10 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control84

            __parser.AddParsedSubObject(LinkButton10)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton11 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control85

            __parser.AddParsedSubObject(LinkButton11)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton12 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control86

            __parser.AddParsedSubObject(LinkButton12)

            ' This separator has two line breaks and no indentation between them, unlike its
            ' neighbours. Like every separator here, it holds whitespace only.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton13 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control87

            __parser.AddParsedSubObject(LinkButton13)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton14 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control88

            __parser.AddParsedSubObject(LinkButton14)

            ' A longer run of spaces than the other separators. It is still whitespace only, and
            ' browsers collapse it.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton15 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control89

            __parser.AddParsedSubObject(LinkButton15)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))

            Dim LinkButton16 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control90

            __parser.AddParsedSubObject(LinkButton16)

            ' The last literal starts with spaces instead of a line break and closes the
            ' template's content.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))

        End Sub

        ''' <summary>
        ''' Builds the only child of the Help root item. It is 260 pixels wide, its ItemTemplate
        ''' delegate runs __BuildControl__control81 when instantiated, and its Value is
        ''' "HelpTemplate".
        ''' </summary>
        Private Function __BuildControl__control80() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control81)

            __ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.Value = "HelpTemplate"

            Return __ctrl

        End Function

        Private Sub __BuildControl__control79(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem6 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control80

            __ctrl.Add(RadMenuItem6)

        End Sub

        ''' <summary>
        ''' Builds the Help icon root item with the same size, offsets and inline style as the other
        ''' two root items.
        ''' </summary>
        Private Function __BuildControl__control77() As Telerik.Web.UI.RadMenuItem

            Dim __ctrl As Telerik.Web.UI.RadMenuItem

            __ctrl = New Telerik.Web.UI.RadMenuItem

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.Value = "Help"

            __ctrl.GroupSettings.OffsetY = -11

            __ctrl.GroupSettings.OffsetX = 0

            __ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)

            __ctrl.ImageUrl = "/images/black-help-16.png"

            __ctrl.SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")

            ' Clicking the Help icon itself sends 'User Manual', so it does the same as the User
            ' Manual link in the panel rather than a separate Help action.
            __ctrl.SetAttribute("onclick", "navMenuItemClicked('User Manual', 'V_RadMenu');return false;")

            ' ExpandDirection Right is applied before the single template item is added.
            Me.__BuildControl__control78(__ctrl.GroupSettings)

            Me.__BuildControl__control79(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Adds the Help root item as the only top-level item of RadMenu8.
        ''' </summary>
        Private Sub __BuildControl__control76(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

            Dim RadMenuItem5 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control77

            __ctrl.Add(RadMenuItem5)

        End Sub

        ''' <summary>
        ''' Builds RadMenu8 with the same settings as RadMenu6 and 7 and stores it in the page field
        ''' RadMenu8 before configuring it.
        ''' </summary>
        Private Function __BuildControlRadMenu8() As Telerik.Web.UI.RadMenu

            Dim __ctrl As Telerik.Web.UI.RadMenu

            __ctrl = New Telerik.Web.UI.RadMenu

            Me.RadMenu8 = __ctrl

            __ctrl.ApplyStyleSheetSkin(Me)

            __ctrl.ID = "RadMenu8"

            __ctrl.EnableEmbeddedSkins = false

            __ctrl.Skin = "MetroTouch"

            __ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.ExpandDelay = 150

            __ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None

            __ctrl.CollapseDelay = 150

            __ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical

            __ctrl.EnableImagePreloading = true

            __ctrl.ClickToOpen = false

            __ctrl.OnClientMouseOver = "OnClientMouseOverHandler"

            __ctrl.SetAttribute("Style", "z-index: 10; position: absolute;")

            Me.__BuildControl__control76(__ctrl.Items)

            Return __ctrl

        End Function

        ''' <summary>
        ''' Builds the Help container div, stored in PopOutMenu_Help with ID "PopOutMenu_Help". It
        ''' has the same class and inline style as the other two divs and holds RadMenu8 between
        ''' whitespace literals.
        ''' </summary>
        Private Function __BuildControlPopOutMenu_Help() As System.Web.UI.HtmlControls.HtmlGenericControl

            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

            Me.PopOutMenu_Help = __ctrl

            __ctrl.ID = "PopOutMenu_Help"

            __ctrl.SetAttribute("class", "vMenuBackground")

            __ctrl.SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))

            Dim RadMenu8 As Global.Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu8

            __parser.AddParsedSubObject(RadMenu8)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))

            Return __ctrl

        End Function

    End Class
End Namespace
