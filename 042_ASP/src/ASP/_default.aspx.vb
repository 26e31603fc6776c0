' Builds the server-side control tree for the default page's header and for a vertical hover menu
' whose Passwords entry opens a pop-out of links. Each builder creates one control, stores it in
' the matching page field where one is assigned, sets its properties and then appends children
' through IParserAccessor.AddParsedSubObject, so the order of those calls is the order in which
' the markup renders. Parent builders call child builders: the header builder calls
' GreyHeaderBar's builder, which calls AD_UI1's, which calls ResetPasswordButton's, mirroring how
' the markup nests. The menu chain runs from RadMenu2 through its single top-level item down to a
' template item, but the pop-out links are built only when that item instantiates its template.
' Every button configured here turns off validation and routes its click to client script first.
Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default
    
    '''<summary>
    '''Build method for ResetPasswordButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlResetPasswordButton() As System.Web.UI.WebControls.ImageButton
        ' Creates the image button placed inside the AD_UI1 span; among these methods, only the
        ' AD_UI1 builder calls this one.
        Dim ctrl As New System.Web.UI.WebControls.ImageButton
        ' Storing the control in the page field before configuring it lets code in the page class
        ' refer to this same instance by name once the tree is built.
        Me.ResetPasswordButton = ctrl
        ' The theme skin is applied before the explicit settings below, so any property assigned
        ' in the following lines replaces the skin's value for that property.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The server ID feeds into the rendered id and name and into FindControl lookups, so
        ' renaming it changes how both server and client code can find the button.
        ctrl.ID = "ResetPasswordButton"
        ctrl.ToolTip = "Change Password"
        ctrl.ImageUrl = "~/images/black-change-password-16.png"
        ' With validation off, a click never runs the page's validators, so invalid input
        ' elsewhere on the page cannot block this button.
        ctrl.CausesValidation = false
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        ' The script's result is returned from the click handler: false cancels the image button's
        ' form submission, true lets it post back to the server.
        ctrl.OnClientClick = "return ResetPassword_Clicked();"
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for AD_UI1.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAD_UI1() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The span and its button move as one unit: hiding the span through the AD_UI1 field also
        ' hides the reset-password button it contains.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.AD_UI1 = ctrl
        ctrl.ID = "AD_UI1"
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        ' Two non-breaking spaces give a fixed gap before the button; the line break and
        ' indentation after them collapse to at most one ordinary space in the browser.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        ' Calling the builder here also assigns the page's ResetPasswordButton field, so that
        ' field is set only once AD_UI1 has been built.
        __ctrl = Me.__BuildControlResetPasswordButton
        __parser.AddParsedSubObject(__ctrl)
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for LogoutButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLogoutButton() As System.Web.UI.WebControls.ImageButton
        ' Built the same way as the reset-password button, with its own icon, tooltip, client
        ' handler and inline margins.
        Dim ctrl As New System.Web.UI.WebControls.ImageButton
        Me.LogoutButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LogoutButton"
        ctrl.ToolTip = "Log out of Passwordstate"
        ctrl.ImageUrl = "~/images/black-logout-16.png"
        ctrl.CausesValidation = false
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        ' As with the reset button, a false return from the logout script stops the image button
        ' from submitting the form.
        ctrl.OnClientClick = "return Logout_Clicked();"
        ' The inline margins move the icon 5 pixels away from the content before it and 2 pixels
        ' down; inline style takes precedence over non-important stylesheet rules for these
        ' properties.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 5px; margin-top: 2px;")
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for GreyHeaderBar.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGreyHeaderBar() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the grey toolbar; each child comes from its own builder and is appended in markup
        ' order, separated by whitespace literals.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GreyHeaderBar = ctrl
        ctrl.ID = "GreyHeaderBar"
        ' Class and style are set as raw attributes, so they render exactly as written on the div
        ' rather than through a CssClass property.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "greyFill")
        ' The bar is 37 pixels high with a 36-pixel left margin, the same width as the Passwords
        ' menu item built in __BuildControl__control15; its border colour matches the bottom
        ' border of PopOutMenu_Passwords.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 37px; margin-left: 36px; border-left: 1px solid #DBE3E4; border-bottom: 1p"& _ 
                "x solid #DBE3E4;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        ' The first child is static markup read from the page's resource data rather than from a
        ' string here; the arguments locate the block and mark it as ASCII-only text.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78914, 829, true))
        ' The search button is the first control in the bar and comes directly after that static
        ' block.
        __ctrl = Me.__BuildControlSearchButton
        __parser.AddParsedSubObject(__ctrl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        ' The RandomPassword text box sits between the search button and the generate, erase and
        ' spell buttons, so those three render after it in this order.
        __ctrl2 = Me.__BuildControlRandomPassword
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl3 As System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControlGeneratePasswordButton
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl4 As System.Web.UI.WebControls.ImageButton
        __ctrl4 = Me.__BuildControlEraseButton
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl5 As System.Web.UI.WebControls.ImageButton
        __ctrl5 = Me.__BuildControlSpellButton
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl6 As Telerik.Web.UI.RadComboBox
        ' The Telerik combo box is placed after the spell button; this method only positions it,
        ' all its settings live in its own builder.
        __ctrl6 = Me.__BuildControlPasswordGeneratorComboBox
        __parser.AddParsedSubObject(__ctrl6)
        ' This separator has two line breaks, but whitespace between inline elements collapses, so
        ' it renders like the single-break separators around it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The impersonation notice, the user name label, the AD_UI1 span and the logout button
        ' follow one another, so they render in exactly that order at the end of the bar.
        __ctrl7 = Me.__BuildControlImpersonatingUserDIV
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl8 As System.Web.UI.WebControls.Label
        __ctrl8 = Me.__BuildControlUserName
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Building AD_UI1 also builds ResetPasswordButton inside it, so the reset button exists
        ' before the logout button is created.
        __ctrl9 = Me.__BuildControlAD_UI1
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl10 As System.Web.UI.WebControls.ImageButton
        ' The logout button is the last control child of the bar; only the closing text below
        ' comes after it.
        __ctrl10 = Me.__BuildControlLogoutButton
        __parser.AddParsedSubObject(__ctrl10)
        ' The trailing text emits closing tags for a div, a table cell, a row and a table inside
        ' this bar's div, so the bar's earlier static markup and these closers must be kept in
        ' step if either changes.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tab"& _ 
                "le>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for header.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlheader() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the page header; the toolbar built by __BuildControlGreyHeaderBar is its last
        ' control child, so the whole header subtree is created in one call to this method.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Assigned before any child is added, so the header field refers to the div while its
        ' children are still being built.
        Me.header = ctrl
        ctrl.ID = "header"
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlImage
        ' Two blocks of static markup from the resource data frame the logo, one appended before
        ' it and one after it.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79743, 404, true))
        __ctrl11 = Me.__BuildControlPasswordstateLogo
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80147, 266, true))
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' BuildDiv and the eight notice divs after it (passive node, new build, maintenance mode,
        ' queued e-mails, annual maintenance, pending access requests, trial days left and
        ' password-reset reminder) share one table cell, because no cell boundary appears in the
        ' separators until after the reminder.
        __ctrl12 = Me.__BuildControlBuildDiv
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Each notice is an HtmlGenericControl built by its own method, so the position here fixes
        ' only where it renders, not what it shows.
        __ctrl13 = Me.__BuildControlPassiveNodeMessage
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl14 = Me.__BuildControlNewBuildDiv
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15 = Me.__BuildControlMaintenanceModeDiv
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl16 = Me.__BuildControlQueuedEmailsDiv
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl17 = Me.__BuildControlAnnualMaintenanceDiv
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl18 = Me.__BuildControlPendingAccessRequestsDiv
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl19 = Me.__BuildControlTrialDaysLeftDiv
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl20 = Me.__BuildControlFormsPasswordResetReminder
        __parser.AddParsedSubObject(__ctrl20)
        ' This is the first cell boundary in the method: it closes the cell holding the notices
        ' and opens the one holding the clear-clipboard link.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Dim __ctrl21 As System.Web.UI.WebControls.LinkButton
        ' The clear-clipboard link is alone in its cell, between the two literals that open and
        ' close it.
        __ctrl21 = Me.__BuildControlClearClipboardButton
        __parser.AddParsedSubObject(__ctrl21)
        ' After the clipboard cell closes, the next cell is added as an HtmlTableCell control
        ' rather than as literal td text, so that cell itself is part of the control tree.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl22 = Me.__BuildControlActiveUsersTD
        __parser.AddParsedSubObject(__ctrl22)
        ' Closes the row and the table; the expand/collapse div and the grey toolbar are appended
        ' after the table, outside it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </tab"& _ 
                "le>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl23 = Me.__BuildControlExpandCollapseDiv
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The toolbar is built last, so its subtree, including the reset-password and logout
        ' buttons, is created during this single call.
        __ctrl24 = Me.__BuildControlGreyHeaderBar
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control16.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Makes the pop-out group open to the right of its parent item; it is called with the
        ' Passwords item's GroupSettings object and changes only that object.
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub
    
    '''<summary>
    '''Build method for PasswordHomeButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control20() As System.Web.UI.WebControls.LinkButton
        ' Builds the first link of the Passwords pop-out. No page field is assigned, so code can
        ' reach it only through the control tree, for example with FindControl on the template's
        ' container.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ' Tying the link to this page as its TemplateControl lets paths and template-relative
        ' lookups resolve against the page although the link lives inside a template.
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordHomeButton2"
        ' All the pop-out links built here share the vPopOutMenuItem class, so restyling that
        ' class changes every one of them together.
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ' The script receives the link's own visible text, 'Passwords Home', plus 'V_RadMenu'; the
        ' trailing return false stops the link's postback, so the server never sees this click.
        ctrl.OnClientClick = "navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;"
        ' display: block puts each link on its own line in the pop-out, and an inline !important
        ' declaration overrides any display rule from the stylesheets, including the menu skin's.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        ' Only the words 'Passwords Home' show; the line breaks and indentation around them
        ' collapse when rendered.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Passwords Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for AddFolderButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21() As System.Web.UI.WebControls.LinkButton
        ' Second pop-out link, configured like PasswordHomeButton2; only the ID, visible label and
        ' script argument differ.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddFolderButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ' The script argument 'Add Folder' again repeats the visible label exactly.
        ctrl.OnClientClick = "navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Add Folder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for NewPrivatePasswordListButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22() As System.Web.UI.WebControls.LinkButton
        ' Third link, for a private password list; the next builder produces the shared-list
        ' counterpart with the same settings.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPrivatePasswordListButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Add Private Password List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for NewPasswordListButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23() As System.Web.UI.WebControls.LinkButton
        ' Fourth link; its label and script argument both read 'Add Shared Password List'.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPasswordListButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Add Shared Password List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for BulkPermissionsButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control24() As System.Web.UI.WebControls.LinkButton
        ' Fifth link, for bulk permissions, with the same class, validation setting and inline
        ' display rule as the others.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BulkPermissionsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Administer Bulk Permissions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for ExpiringCalendarButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25() As System.Web.UI.WebControls.LinkButton
        ' Sixth link, opening the expiring passwords calendar through the same script call
        ' pattern.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpiringCalendarButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Expiring Passwords Calendar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for TemplatesButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control26() As System.Web.UI.WebControls.LinkButton
        ' Seventh link, for password list templates.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TemplatesButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Password List Templates" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for RequestAccessPasswordListsButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27() As System.Web.UI.WebControls.LinkButton
        ' Eighth link, the first of two access-request links; the next builder handles requests
        ' for individual passwords.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestAccessPasswordListsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Request Access to Password Lists', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Request Access to Password Lists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for RequestAccessPasswordsButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control28() As System.Web.UI.WebControls.LinkButton
        ' Ninth link, for requesting access to passwords.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequestAccessPasswordsButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Request Access to Passwords" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for ToggleButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29() As System.Web.UI.WebControls.LinkButton
        ' Tenth and last link of the Passwords pop-out.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ' Like every link here, the first script argument is the label text itself, so changing
        ' one without the other makes the text sent to the script differ from what the user sees.
        ctrl.OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                Toggle All Password List Visibility" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control19.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control19(ByVal __ctrl As System.Web.UI.Control)
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(__ctrl,System.Web.UI.IParserAccessor)
        ' Fills the Passwords pop-out template: it receives the container supplied when the menu
        ' item instantiates its ItemTemplate and appends static text and ten links to it.
        Dim __ctrl30 As System.Web.UI.WebControls.LinkButton
        ' A block of static markup from the resource data comes before the links, so the links
        ' always follow that text.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80413, 567, true))
        ' The links are built and appended one at a time, so with the block display each link
        ' sets, the order of these calls is the top-to-bottom order of the pop-out.
        __ctrl30 = Me.__BuildControl__control20
        __parser.AddParsedSubObject(__ctrl30)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl31 As System.Web.UI.WebControls.LinkButton
        __ctrl31 = Me.__BuildControl__control21
        __parser.AddParsedSubObject(__ctrl31)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl32 As System.Web.UI.WebControls.LinkButton
        __ctrl32 = Me.__BuildControl__control22
        __parser.AddParsedSubObject(__ctrl32)
        ' This separator holds a long run of spaces; between block-displayed links it has no
        ' visible effect.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl33 As System.Web.UI.WebControls.LinkButton
        __ctrl33 = Me.__BuildControl__control23
        __parser.AddParsedSubObject(__ctrl33)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl34 As System.Web.UI.WebControls.LinkButton
        __ctrl34 = Me.__BuildControl__control24
        __parser.AddParsedSubObject(__ctrl34)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl35 As System.Web.UI.WebControls.LinkButton
        __ctrl35 = Me.__BuildControl__control25
        __parser.AddParsedSubObject(__ctrl35)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl36 As System.Web.UI.WebControls.LinkButton
        __ctrl36 = Me.__BuildControl__control26
        __parser.AddParsedSubObject(__ctrl36)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl37 As System.Web.UI.WebControls.LinkButton
        __ctrl37 = Me.__BuildControl__control27
        __parser.AddParsedSubObject(__ctrl37)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl38 As System.Web.UI.WebControls.LinkButton
        __ctrl38 = Me.__BuildControl__control28
        __parser.AddParsedSubObject(__ctrl38)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "))
        Dim __ctrl39 As System.Web.UI.WebControls.LinkButton
        __ctrl39 = Me.__BuildControl__control29
        __parser.AddParsedSubObject(__ctrl39)
        ' The final separator ends the template's content after the tenth link.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        'END DATA BINDING CONTROL TREE
    End Sub
    
    '''<summary>
    '''Build method for __control18.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18() As Telerik.Web.UI.RadMenuItem
        ' Builds the single child item of the Passwords entry; its content comes entirely from the
        ' template rather than from a text label.
        Dim ctrl As New Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The template points at __BuildControl__control19, so no links are built here; they are
        ' created each time the item instantiates its template, inside the container it supplies.
        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control19))
        ' Fixes the pop-out item at 260 pixels, a little over seven times the 36-pixel top-level
        ' item it hangs from.
        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ' The value 'PasswordsTemplate' differs from the parent's 'Passwords', so a lookup by
        ' value can tell the two items apart.
        ctrl.Value = "PasswordsTemplate"
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control17.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds the template item to the Passwords item's child collection; with this one Add, the
        ' pop-out group holds exactly one item.
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control18
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''Build method for __control15.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control15() As Telerik.Web.UI.RadMenuItem
        ' Builds the visible top-level menu entry, a 36 by 30 pixel icon item whose child group
        ' forms the pop-out.
        Dim ctrl As New Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Value = "Passwords"
        ' A negative OffsetY moves the pop-out up: at -11 its top sits 11 pixels above the default
        ' position, while OffsetX 0 leaves the horizontal position unchanged.
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 0
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        ' This path starts at the site root, whereas the header's image buttons use '~/' paths
        ' that resolve against the application root; the two point to the same folder only when
        ' the application runs at the site root.
        ctrl.ImageUrl = "/images/nav-osc.png"
        ' Passed as a raw attribute, the style renders as written on the item's element instead of
        ' going through the item's style properties.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -4px; font-size: 15px; font-weight: 400;")
        ' Clicking the icon runs the same script call as the Passwords Home link in the pop-out,
        ' so both send identical arguments, and return false stops any default action.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;")
        ' Both helpers work on members of this item rather than building new objects: the first
        ' sets the group's expand direction, the second fills the group's items.
        Me.__BuildControl__control16(ctrl.GroupSettings)
        Me.__BuildControl__control17(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control14.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds the one top-level item to the menu's root collection, so the menu shows a single
        ' entry.
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ctrl = Me.__BuildControl__control15
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''Build method for RadMenu2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMenu2() As Telerik.Web.UI.RadMenu
        ' Builds the vertical menu that hosts the Passwords entry; its root items are filled at
        ' the end, after all menu-wide settings are in place.
        Dim ctrl As New Telerik.Web.UI.RadMenu
        Me.RadMenu2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu2"
        ' With embedded skins off, the MetroTouch skin's stylesheet is not served from the Telerik
        ' assembly, so that CSS has to reach the page some other way for the skin name to take
        ' effect.
        ctrl.EnableEmbeddedSkins = false
        ctrl.Skin = "MetroTouch"
        ' With no animation and 150-millisecond delays, the pop-out appears or disappears at once,
        ' 150 ms after the pointer enters or leaves.
        ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseDelay = 150
        ' Vertical flow stacks root items top to bottom; with a single root item it mainly decides
        ' the menu's orientation.
        ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = true
        ' With ClickToOpen off, the group opens on hover after the ExpandDelay; OnClientMouseOver
        ' names a page script function called when the pointer moves over an item.
        ctrl.ClickToOpen = false
        ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        ' Absolute positioning with z-index 10 takes the menu out of normal flow, so its pop-out
        ' can overlap neighbouring content instead of pushing it aside.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        Me.__BuildControl__control14(ctrl.Items)
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for PopOutMenu_Passwords.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopOutMenu_Passwords() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the strip holding the Passwords menu; the menu is its only control child, between
        ' two whitespace literals.
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Passwords = ctrl
        ctrl.ID = "PopOutMenu_Passwords"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        ' Under default content-box sizing, the 30-pixel height plus 10 pixels of top padding and
        ' the 1-pixel bottom border make the strip 41 pixels tall, unless the class changes the
        ' box model.
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl40 As Telerik.Web.UI.RadMenu
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        ' Building the menu here also assigns the page's RadMenu2 field and runs the chain down to
        ' the template item, but not the template's links.
        __ctrl40 = Me.__BuildControlRadMenu2
        __parser.AddParsedSubObject(__ctrl40)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control32.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Makes a menu group open to the right, as __BuildControl__control16 does for the
        ' Passwords item; it changes only the group settings object it is given.
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub
    
    '''<summary>
    '''Build method for PasswordGeneratorButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control36() As System.Web.UI.WebControls.LinkButton
        ' First link of a second pop-out template, for the password generator, following the same
        ' pattern as the Passwords links: shared class, no validation, script-only click.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordGeneratorButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ' Unlike most of the links, there is no space before return false here; JavaScript treats
        ' both forms the same.
        ctrl.OnClientClick = "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Password Generator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for RemoteSessionLauncherButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37() As System.Web.UI.WebControls.LinkButton
        ' Second link of this template, for the remote session launcher.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoteSessionLauncherButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ctrl.OnClientClick = "navMenuItemClicked('Remote Session Launcher', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Remote Session Launcher" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for SelfDestructButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control38() As System.Web.UI.WebControls.LinkButton
        ' Third and last link of this template.
        Dim ctrl As New System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = CType(Me,System.Web.UI.TemplateControl)
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructButton2"
        ctrl.CssClass = "vPopOutMenuItem"
        ctrl.CausesValidation = false
        ' 'Self Destruct Message' is passed to the script exactly as it appears in the link text
        ' below.
        ctrl.OnClientClick = "navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;"
        DirectCast(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    Self Destruct Message" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))
        'END DATA BINDING CONTROL TREE
        Return ctrl
    End Function
    
    '''<summary>
    '''Build method for __control35.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As System.Web.UI.Control)
        'BEGIN DATA BINDING CONTROL TREE
        Dim __parser As System.Web.UI.IParserAccessor = DirectCast(__ctrl,System.Web.UI.IParserAccessor)
        ' Fills the second pop-out template with static text and three links (generator, remote
        ' session launcher, self-destruct message) in that order; no page field refers to any of
        ' them.
        Dim __ctrl41 As System.Web.UI.WebControls.LinkButton
        ' As in the Passwords template, a resource block comes first, so the links always follow
        ' that static text.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80980, 506, true))
        __ctrl41 = Me.__BuildControl__control36
        __parser.AddParsedSubObject(__ctrl41)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))
        Dim __ctrl42 As System.Web.UI.WebControls.LinkButton
        __ctrl42 = Me.__BuildControl__control37
        __parser.AddParsedSubObject(__ctrl42)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                "))
        Dim __ctrl43 As System.Web.UI.WebControls.LinkButton
        __ctrl43 = Me.__BuildControl__control38
        __parser.AddParsedSubObject(__ctrl43)
        ' Closing whitespace; nothing else is appended after the third link.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        "))
        'END DATA BINDING CONTROL TREE
    End Sub
    
End Class
End Namespace
