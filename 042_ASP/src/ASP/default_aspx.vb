' Builds the control tree for the page's main content area: a "content" div that holds a 36px
' vertical menu column on the left and a bordered div with a full-size iframe to its right. Each
' builder creates one control, stores it in the matching page field, sets its ID and inline
' attributes, and appends children in markup order through IParserAccessor.AddParsedSubObject,
' with whitespace literals between them. The menu entries are Telerik RadMenuItem objects. Each
' top-level item gets upward-expanding group settings and one child item, and that child's
' ItemTemplate fills a container with LinkButtons. The buttons act only in the browser: their
' OnClientClick calls navMenuItemClicked and then returns false, so none of them posts back.
' Control flows top-down: content calls VerticalMenu and iframeDiv, iframeDiv calls shell_frame,
' and each top-level item builder calls its settings builder, its item-collection builder, the
' template item and, when the template is instantiated, the button builders.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class default_aspx
        Inherits Global._default

        ''' <summary>
        ''' Builds the left menu column. The order of the AddParsedSubObject calls sets the rendered
        ''' top-to-bottom order of the pop-out menus: Passwords, Tools, Resets, Reports,
        ''' Preferences, Administration, Help.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlVerticalMenu() As HtmlGenericControl
            Dim menuDiv As New HtmlGenericControl("div")
            ' The div is assigned to the VerticalMenu page field before it is filled, so page code
            ' can reach the column through that member once the tree is built.
            VerticalMenu = menuDiv
            menuDiv.ID = "VerticalMenu"
            ' The 36px width here must match the margin-left:36px on iframeDiv. float:left
            ' together with that margin places the column and the frame side by side, and changing
            ' one value without the other makes them overlap or leaves a gap.
            CType(menuDiv, IAttributeAccessor).SetAttribute("style", "width: 36px; background-color: #f0f1f4; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;")
            Dim parser As IParserAccessor = menuDiv
            ' These literals carry only the line breaks and indentation of the markup into the
            ' response. They hold no content, and their exact text changes only the whitespace of
            ' the output.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                "))
            ' Each pop-out builder returns a finished control, which is appended immediately, so
            ' the child list follows the call order.
            Dim passwordsMenu As HtmlGenericControl = __BuildControlPopOutMenu_Passwords()
            parser.AddParsedSubObject(passwordsMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                           " & vbCrLf & "                                "))
            Dim toolsMenu As HtmlGenericControl = __BuildControlPopOutMenu_Tools()
            parser.AddParsedSubObject(toolsMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                               " & vbCrLf & "                                "))
            Dim resetsMenu As HtmlGenericControl = __BuildControlPopOutMenu_Resets()
            parser.AddParsedSubObject(resetsMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                               " & vbCrLf & "                                "))
            Dim reportsMenu As HtmlGenericControl = __BuildControlPopOutMenu_Reports()
            parser.AddParsedSubObject(reportsMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                "))
            Dim preferencesMenu As HtmlGenericControl = __BuildControlPopOutMenu_Preferences()
            parser.AddParsedSubObject(preferencesMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                "))
            Dim administrationMenu As HtmlGenericControl = __BuildControlPopOutMenu_Administration()
            parser.AddParsedSubObject(administrationMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                "))
            Dim helpMenu As HtmlGenericControl = __BuildControlPopOutMenu_Help()
            parser.AddParsedSubObject(helpMenu)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return menuDiv
        End Function

        ''' <summary>
        ''' Builds the iframe that fills the area right of the menu and stores it in the shell_frame
        ''' field.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlshell_frame() As HtmlIframe
            Dim frame As New HtmlIframe()
            shell_frame = frame
            frame.ID = "shell_frame"
            ' The HTML name attribute is what a link or form targets when it uses
            ' target="shell_frame", so this value must stay in step with any such target in client
            ' markup or script.
            CType(frame, IAttributeAccessor).SetAttribute("name", "shell_frame")
            ' The 100% sizes are relative to iframeDiv, which is itself height 100%, so the frame
            ' fills the whole column right of the menu.
            CType(frame, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%; border: none;")
            Return frame
        End Function

        ''' <summary>
        ''' Wraps the iframe in a div that is offset from the floated menu column. It is stored in
        ''' iframeDiv and holds only the frame between two whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControliframeDiv() As HtmlGenericControl
            Dim frameContainer As New HtmlGenericControl("div")
            iframeDiv = frameContainer
            frameContainer.ID = "iframeDiv"
            ' margin-left:36px reserves the space taken by the floated VerticalMenu, and the left
            ' border draws the divider line between menu and frame.
            CType(frameContainer, IAttributeAccessor).SetAttribute("style", "margin-left:36px; height: 100%; border-left: 1px solid #DBE3E4;")
            Dim parser As IParserAccessor = frameContainer
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                               "))
            Dim frame As HtmlIframe = __BuildControlshell_frame()
            parser.AddParsedSubObject(frame)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return frameContainer
        End Function

        ''' <summary>
        ''' Builds the outer content div, which holds the menu column followed by the frame
        ''' container.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlcontent() As HtmlGenericControl
            Dim contentDiv As New HtmlGenericControl("div")
            content = contentDiv
            contentDiv.ID = "content"
            Dim parser As IParserAccessor = contentDiv
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            ' The floated menu is added before iframeDiv because a float only sits beside the
            ' blocks that follow it. Reversing these two calls would push the menu below the
            ' frame.
            Dim menuDiv As HtmlGenericControl = __BuildControlVerticalMenu()
            parser.AddParsedSubObject(menuDiv)
            ' The HTML comment inside this literal is sent to the browser as part of the page
            ' text.
            parser.AddParsedSubObject(New LiteralControl(" <!-- End Of VerticalMenu -->" & vbCrLf & "                            " & vbCrLf & "                            "))
            Dim frameContainer As HtmlGenericControl = __BuildControliframeDiv()
            parser.AddParsedSubObject(frameContainer)
            parser.AddParsedSubObject(New LiteralControl("     " & vbCrLf & "                        "))
            Return contentDiv
        End Function

        ''' <summary>
        ''' Makes the Passwords pop-out open upward from its icon instead of downward.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control93(settings As RadMenuItemGroupSettings)
            settings.ExpandDirection = ExpandDirection.Up
        End Sub

        ''' <summary>
        ''' Builds the "Passwords Home" entry of the Passwords pop-out.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control97() As LinkButton
            Dim button As New LinkButton()
            ' Setting TemplateControl to the page lets the button resolve paths and resources
            ' against this page. ApplyStyleSheetSkin applies the page theme's stylesheet skin
            ' before the other properties are set, so the explicit values below take precedence.
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordHomeButton"
            button.CssClass = "RadMenu_Link"
            ' With CausesValidation off, clicking the entry does not run any validators on the
            ' page.
            button.CausesValidation = False
            ' The first argument is the label passed to navMenuItemClicked and the second names
            ' the menu, 'H_RadMenu'. The trailing return false cancels the LinkButton's own
            ' postback script, so the server never receives a Click event from this button.
            button.OnClientClick = "navMenuItemClicked('Passwords Home', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            ' The button's visible content is an inline 16px icon followed by the label text, both
            ' taken from this literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <img src=""/images/nav-osc.png"" alt="""" class=""RadMenu_Navigation_Image"" />Passwords Home" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Same pattern as the home entry, with the label 'Add Folder' and a folder icon.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control98() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "AddFolderButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Add Folder', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-password-folders-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Folder" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Unlike the entries around it, this entry's inner markup is not an inline string.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control99() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NewPrivatePasswordListButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Add Private Password List', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            ' CreateResourceBasedLiteralControl reads the button's inner markup from the page's
            ' string resource. The two numbers locate the block within that resource, and True
            ' marks it as ASCII-only text.
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(84049, 256, True))
            Return button
        End Function

        ''' <summary>
        ''' Shared-list entry. Its label and icon are inline, while the private-list entry before it
        ''' reads its markup from the resource.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control100() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NewPasswordListButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-add-password-list-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Shared Password List" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Bulk permissions entry. Like the private-list entry, its markup comes from the resource
        ''' block.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control101() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "BulkPermissionsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(84305, 257, True))
            Return button
        End Function

        ''' <summary>
        ''' Expiring passwords calendar entry with an inline calendar icon.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control102() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ExpiringCalendarButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-calendar-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Expiring Passwords Calendar" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Password list templates entry, with resource-based inner markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control103() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "TemplatesButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Password List Templates', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(84562, 260, True))
            Return button
        End Function

        ''' <summary>
        ''' Entry for requesting access to password lists. It is a separate item from the one for
        ''' requesting access to individual passwords.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control104() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "RequestAccessPasswordListsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Request Access to Password Lists', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(84822, 260, True))
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control105() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "RequestAccessPasswordsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                <img src=""/images/black-request-access-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Request Access to Passwords" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Entry that passes 'Toggle All Password List Visibility' to navMenuItemClicked. Any
        ''' toggling happens in that client function, not on the server.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control106() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ToggleButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(85082, 266, True))
            Return button
        End Function

        ''' <summary>
        ''' Template build method for the Passwords pop-out. ASP.NET calls it with the container
        ''' when the item template is instantiated. It appends a resource literal, the ten buttons
        ''' with separator between each pair, and a closing resource literal.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control96(container As Control)
            ' The separator closes one div and opens a new div of class psMenu, so between two
            ' consecutive buttons the markup always switches to a fresh psMenu div.
            Dim separator As String = vbCrLf & "                                                                    </div>" & vbCrLf & "                                                                    <div class=""psMenu"">" & vbCrLf & "                                                                        "
            Dim parser As IParserAccessor = container
            ' The leading block comes from the page resource. It renders before the first button
            ' and supplies the markup that opens the pop-out content.
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(85348, 1049, True))
            Dim passwordHomeButton As LinkButton = __BuildControl__control97()
            parser.AddParsedSubObject(passwordHomeButton)
            ' The separator is created as a new LiteralControl each time because a control
            ' instance can have only one parent at a position. The same string is reused, but the
            ' controls are not.
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim addFolderButton As LinkButton = __BuildControl__control98()
            parser.AddParsedSubObject(addFolderButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim privateListButton As LinkButton = __BuildControl__control99()
            parser.AddParsedSubObject(privateListButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim sharedListButton As LinkButton = __BuildControl__control100()
            parser.AddParsedSubObject(sharedListButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim bulkPermissionsButton As LinkButton = __BuildControl__control101()
            parser.AddParsedSubObject(bulkPermissionsButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim calendarButton As LinkButton = __BuildControl__control102()
            parser.AddParsedSubObject(calendarButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim templatesButton As LinkButton = __BuildControl__control103()
            parser.AddParsedSubObject(templatesButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim requestListsButton As LinkButton = __BuildControl__control104()
            parser.AddParsedSubObject(requestListsButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim requestPasswordsButton As LinkButton = __BuildControl__control105()
            parser.AddParsedSubObject(requestPasswordsButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim toggleVisibilityButton As LinkButton = __BuildControl__control106()
            parser.AddParsedSubObject(toggleVisibilityButton)
            ' The trailing resource block follows the last button with no separator before it, so
            ' the final button is not followed by a new psMenu div.
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(86397, 635, True))
        End Sub

        ''' <summary>
        ''' Creates the single child item whose content comes entirely from a template rather than
        ''' from Text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control95() As RadMenuItem
            Dim item As New RadMenuItem()
            CType(item, Control).ApplyStyleSheetSkin(Me)
            ' CompiledTemplateBuilder wraps the build method as an ITemplate. RadMenu invokes it
            ' to render this item's content, which is how the LinkButtons end up inside the
            ' pop-out.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control96))
            ' The Value distinguishes this template item from the top-level Passwords item, whose
            ' Value is "Passwords".
            item.Value = "PasswordsTemplate"
            Return item
        End Function

        ''' <summary>
        ''' Fills the Passwords item's child collection with exactly one item, so the pop-out group
        ''' shows the template content as a single entry.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control94(items As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control95()
            items.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the top-level Passwords icon of the vertical menu.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control92() As RadMenuItem
            Dim item As New RadMenuItem()
            CType(item, Control).ApplyStyleSheetSkin(Me)
            item.Value = "Passwords"
            ' Group offsets move the pop-out 8px up and 20px to the right of where RadMenu would
            ' place it by default, which lines it up beside the narrow 36px column.
            item.GroupSettings.OffsetY = -8
            item.GroupSettings.OffsetX = 20
            ' Passwords starts selected, while Tools is set to False, so the page opens with this
            ' icon highlighted through SelectedImageUrl.
            item.Selected = True
            ' The red icon is shown when selected, clicked or hovered, and the black one
            ' otherwise. Changing only some of these URLs makes the states look inconsistent.
            item.SelectedImageUrl = "/images/nav-passwords-red.png"
            item.ClickedImageUrl = "/images/nav-passwords-red.png"
            item.HoveredImageUrl = "/images/nav-passwords-red.png"
            item.ImageUrl = "/images/nav-passwords-black.png"
            ' Clicking the icon itself sends 'Passwords Home' to navMenuClicked. The Tools item
            ' sets no onclick, so clicking its icon only opens its pop-out.
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Passwords Home');")
            ' The group settings are applied first and the children second, both through helpers
            ' that take the item's own GroupSettings and Items objects.
            __BuildControl__control93(item.GroupSettings)
            __BuildControl__control94(item.Items)
            Return item
        End Function

        ''' <summary>
        ''' Same upward expansion for the Tools pop-out.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control108(settings As RadMenuItemGroupSettings)
            settings.ExpandDirection = ExpandDirection.Up
        End Sub

        ''' <summary>
        ''' Password generator entry of the Tools pop-out, with resource-based inner markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control112() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordGeneratorButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Password Generator', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(87032, 272, True))
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control113() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            ' The ID is kept exactly as written. Any client script or CSS that looks up this
            ' button by ID must use the same doubled suffix.
            button.ID = "RemoteSessionButtonButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Remote Session Launcher', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(87304, 265, True))
            Return button
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control114() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            ' Self-destruct message entry. Like the other entries it only calls navMenuItemClicked
            ' in the browser.
            button.ID = "SelfDestructButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Self Destruct Message', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(87569, 268, True))
            Return button
        End Function

        ''' <summary>
        ''' Template build method for the Tools pop-out. It appends a resource literal, three
        ''' buttons with separator between each pair, and a closing resource literal.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control111(container As Control)
            ' This separator matches the Passwords one except for deeper indentation, so both
            ' pop-outs produce the same psMenu div structure.
            Dim separator As String = vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                        <div class=""psMenu"">" & vbCrLf & "                                                                            "
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(87837, 1044, True))
            Dim generatorButton As LinkButton = __BuildControl__control112()
            parser.AddParsedSubObject(generatorButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim remoteSessionButton As LinkButton = __BuildControl__control113()
            parser.AddParsedSubObject(remoteSessionButton)
            parser.AddParsedSubObject(New LiteralControl(separator))
            Dim selfDestructButton As LinkButton = __BuildControl__control114()
            parser.AddParsedSubObject(selfDestructButton)
            ' The closing block follows the last Tools button directly, just as in the Passwords
            ' template.
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(88881, 719, True))
        End Sub

        ''' <summary>
        ''' Template child item for Tools, built the same way as "PasswordsTemplate" but wired to
        ''' the Tools template method.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control110() As RadMenuItem
            Dim item As New RadMenuItem()
            CType(item, Control).ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control111))
            item.Value = "ToolsTemplate"
            Return item
        End Function

        ''' <summary>
        ''' Gives the Tools item its single template child.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control109(items As RadMenuItemCollection)
            Dim item As RadMenuItem = __BuildControl__control110()
            items.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the top-level Tools icon, using the same offsets and red-on-hover and
        ''' red-on-select icon scheme as Passwords.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control107() As RadMenuItem
            Dim item As New RadMenuItem()
            CType(item, Control).ApplyStyleSheetSkin(Me)
            item.Value = "Tools"
            item.GroupSettings.OffsetY = -8
            item.GroupSettings.OffsetX = 20
            ' Tools is not selected initially, so only one top-level item starts highlighted.
            item.Selected = False
            item.SelectedImageUrl = "/images/nav-tools-red.png"
            item.ClickedImageUrl = "/images/nav-tools-red.png"
            item.HoveredImageUrl = "/images/nav-tools-red.png"
            item.ImageUrl = "/images/nav-tools-black.png"
            __BuildControl__control108(item.GroupSettings)
            __BuildControl__control109(item.Items)
            Return item
        End Function

        ''' <summary>
        ''' Upward expansion group setting, identical to the Passwords and Tools ones.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control116(settings As RadMenuItemGroupSettings)
            settings.ExpandDirection = ExpandDirection.Up
        End Sub

        ''' <summary>
        ''' Hosts entry. Its label and icon are inline, and its indentation is deeper than the
        ''' Passwords entries.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control120() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "HostsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Hosts', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-hosts-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Hosts" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' Host and account discovery entry, with resource-based inner markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control121() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "DiscoveryButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Host and Account Discovery', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(89600, 262, True))
            Return button
        End Function

        ''' <summary>
        ''' Queued password resets entry with an inline pending icon.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control122() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "QueuedPasswordResetsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Queued Password Resets', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        <img src=""/images/black-pending-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Queued Password Resets" & vbCrLf & "                                                                        "))
            Return button
        End Function

        ''' <summary>
        ''' The client label is 'Scripts - Account Discovery' while the ID says
        ''' DependencyDiscoveryScripts. Client code receives only the label string.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control123() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "DependencyDiscoveryScriptsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Scripts - Account Discovery', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(89862, 259, True))
            Return button
        End Function

        ''' <summary>
        ''' Password reset scripts entry. It passes its label to navMenuItemClicked and cancels
        ''' postback like every other entry.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control124() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordResetScriptsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Scripts - Password Reset', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(90121, 256, True))
            Return button
        End Function

        ''' <summary>
        ''' Password validation scripts entry, with resource-based inner markup like the two script
        ''' entries before it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control125() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "PasswordValidationScriptsButton"
            button.CssClass = "RadMenu_Link"
            button.CausesValidation = False
            button.OnClientClick = "navMenuItemClicked('Scripts - Password Validation', 'H_RadMenu');return false;"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(CreateResourceBasedLiteralControl(90377, 261, True))
            Return button
        End Function

    End Class
End Namespace
