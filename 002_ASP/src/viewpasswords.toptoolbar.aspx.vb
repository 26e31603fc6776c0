' Builds the page's action toolbar: an AJAX panel wraps a div holding the modify actions, a
' documents link button, a permalink link button, and two inline divs, each holding one drop-down.
' The first drop-down lists grid actions and the second lists password list administrator actions
' and export reports. Each builder creates its control, stores it in the page's matching field,
' sets its properties, and then adds its children through IParserAccessor.AddParsedSubObject, so
' children render in the order they are added. Drop-down entries come from small per-item factory
' functions, which a Sub appends to the combo's Items in a fixed order. The functions at the end
' build RadMenuItem entries that share one focused CSS class and a pointer cursor.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Appends eight entries to the given collection in the order listed; an entry's position here
    ''' is its index in the combo, so reordering these calls changes which index each selection
    ''' reports.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control115()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control116()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control117()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control118()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control119()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control120()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control121()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control122()
        __ctrl.Add(item8)
    End Sub

    ''' <summary>
    ''' Builds the 160-pixel grid actions drop-down; the page field is assigned before any property
    ''' is set, so code that reads GridActionsComboBox2 later sees this same instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox2() As RadComboBox
        Dim ctrl As New RadComboBox()
        Me.GridActionsComboBox2 = ctrl
        ' The page's stylesheet theme is applied before the explicit settings below, so Skin,
        ' Width and the rest override any themed values rather than being overwritten by them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GridActionsComboBox2"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(160.0R, UnitType.Pixel)
        ' Names a browser-side function that runs before the selection changes; it is called ahead
        ' of the postback that AutoPostBack triggers.
        ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ' A selection change posts the page back, so server code can act on the chosen entry
        ' without a separate button.
        ctrl.AutoPostBack = True
        ' Items are filled last, after all of the combo's own properties are in place.
        __BuildControl__control114(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the grid actions combo in a div styled display:inline, so it stays on the same line as
    ''' the link buttons and the admin drop-down instead of starting a new block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.GridActions2 = ctrl
        ctrl.ID = "GridActions2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim comboBox As RadComboBox
        Dim parser As IParserAccessor = ctrl
        ' The literal whitespace before and after the combo keeps the spacing the markup had;
        ' removing it changes the visible gap between inline neighbours.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        comboBox = __BuildControlGridActionsComboBox2()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' First entry of the admin drop-down, at index 0: an italic prompt that, unlike the action
    ''' entries below, sets no Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "List Administrator Actions..."
        item.Font.Italic = True
        Return item
    End Function

    ''' <summary>
    ''' Heading at index 1: IsSeparator makes it a non-selectable label, and the inline height with
    ''' !important wins over the skin's own item height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "PASSWORD LIST ACTIONS"
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 14px !important;")
        Return item
    End Function

    ''' <summary>
    ''' Each action entry pairs display Text with a short Value key such as BulkPermissions; the
    ''' Value is the identifier code reads, while the text is only what the user sees. Its image
    ''' path starts with ~, which is resolved from the application root, while the later entries use
    ''' paths rooted at the site root.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Permissions for Individual Passwords"
        item.Value = "BulkPermissions"
        item.ImageUrl = "~/images/black-bulk-permissions-16.png"
        Return item
    End Function

    ''' <summary>
    ''' This entry and the next share one icon and differ only in Text and Value, so anything that
    ''' tells them apart must look at the Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Passwords"
        item.Value = "BulkUpdate"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bulk Update Password Reset Options"
        item.Value = "BulkUpdateReset"
        item.ImageUrl = "/images/black-bulk-update-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Entry at index 5 of the admin drop-down, with Value ConvertShared.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Convert to Shared Password List"
        item.Value = "ConvertShared"
        item.ImageUrl = "/images/black-change-access-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Entry at index 6; for example, choosing it reports the Value Delete.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Delete Password List"
        item.Value = "Delete"
        item.ImageUrl = "/images/black-delete-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Entries at indexes 7 to 12 follow the same pattern, each with its own Value and its own
    ''' icon.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Edit Password List Details"
        item.Value = "Edit"
        item.ImageUrl = "/images/black-password-lists-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Import Passwords"
        item.Value = "Import"
        item.ImageUrl = "/images/black-import-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Password List as Template"
        item.Value = "Template"
        item.ImageUrl = "/images/black-password-list-templates-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Toggle Visibility of Web API IDs"
        item.Value = "WebAPI"
        item.ImageUrl = "/images/black-web-api-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Password List Permissions"
        item.Value = "Permissions"
        item.ImageUrl = "/images/black-user-accounts-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "View Recycle Bin"
        item.Value = "RecycleBin"
        item.ImageUrl = "/images/black-recycle-bin-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Second heading, at index 13, built the same way as the first; it separates the list actions
    ''' above from the report entries below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "EXPORT"
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        CType(item, IAttributeAccessor).SetAttribute("style", "height: 14px !important;")
        Return item
    End Function

    ''' <summary>
    ''' The five report entries at indexes 14 to 18 share one icon, so only their Values tell them
    ''' apart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Password History Report"
        item.Value = "ExportHistory"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    ''' <summary>
    ''' The Value Export is also the start of ExportHistory, ExportPasswordStrength and
    ''' ExportPermissions, so only a whole-string comparison separates these entries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Passwords Report"
        item.Value = "Export"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Enumerated Permissions Report"
        item.Value = "EnumeratedPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Report"
        item.Value = "ExportPasswordStrength"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Standard Permissions Report"
        item.Value = "ExportPermissions"
        item.ImageUrl = "/images/black-report-16.png"
        Return item
    End Function

    ''' <summary>
    ''' Fills the admin drop-down with 19 entries in this order: the prompt at index 0, a heading at
    ''' 1, eleven list actions at 2 to 12, a heading at 13 and five reports at 14 to 18. Inserting
    ''' an entry shifts the index of every entry after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control123(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control124()
        __ctrl.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control125()
        __ctrl.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control126()
        __ctrl.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control127()
        __ctrl.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control128()
        __ctrl.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control129()
        __ctrl.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control130()
        __ctrl.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control131()
        __ctrl.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control132()
        __ctrl.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control133()
        __ctrl.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control134()
        __ctrl.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control135()
        __ctrl.Add(item12)
        Dim item13 As RadComboBoxItem = __BuildControl__control136()
        __ctrl.Add(item13)
        Dim item14 As RadComboBoxItem = __BuildControl__control137()
        __ctrl.Add(item14)
        Dim item15 As RadComboBoxItem = __BuildControl__control138()
        __ctrl.Add(item15)
        Dim item16 As RadComboBoxItem = __BuildControl__control139()
        __ctrl.Add(item16)
        Dim item17 As RadComboBoxItem = __BuildControl__control140()
        __ctrl.Add(item17)
        Dim item18 As RadComboBoxItem = __BuildControl__control141()
        __ctrl.Add(item18)
        Dim item19 As RadComboBoxItem = __BuildControl__control142()
        __ctrl.Add(item19)
    End Sub

    ''' <summary>
    ''' Builds the 290-pixel admin drop-down, wider than the 160-pixel grid combo, so its longest
    ''' entry texts fit; its field is assigned before setup, as with the grid combo.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlListAdminActionsComboBox2() As RadComboBox
        Dim ctrl As New RadComboBox()
        Me.ListAdminActionsComboBox2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ListAdminActionsComboBox2"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(290.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ' Lets the drop-down reposition itself when there is too little room below it within the
        ' browser window; with 19 entries, the open list is tall.
        ctrl.EnableScreenBoundaryDetection = True
        ' Browser-side function that runs before this combo's selection changes, ahead of the
        ' postback that AutoPostBack causes.
        ctrl.OnClientSelectedIndexChanging = "ListAdminActionsComboBoxIndexChanging"
        ' Entries are added only after the combo's own properties are set, matching the order used
        ' for the grid combo.
        __BuildControl__control123(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Same inline div wrapper as the grid actions, here around the admin drop-down, so both combos
    ''' sit side by side on one line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlListAdminActions2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.ListAdminActions2 = ctrl
        ctrl.ID = "ListAdminActions2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim comboBox As RadComboBox
        Dim parser As IParserAccessor = ctrl
        ' The leading and trailing literals carry only spaces and line breaks, keeping the
        ' markup's layout around the combo.
        parser.AddParsedSubObject(New LiteralControl("                                " & vbCrLf & "                                "))
        comboBox = __BuildControlListAdminActionsComboBox2()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New LiteralControl("                                " & vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the toolbar row; min-width 780px stops the div from shrinking below that width, and
    ''' the 4px bottom margin spaces it from what follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlActionsToolbar2() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Me.ActionsToolbar2 = ctrl
        ctrl.ID = "ActionsToolbar2"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 4px; min-width: 780px;")
        ' Each child is fully built by its own builder before being added, so nested controls are
        ' complete by the time they join this div.
        Dim modifyActions As HtmlGenericControl
        Dim documentsButton, permalinkButton As LinkButton
        Dim gridActions, listAdminActions As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        modifyActions = __BuildControlModifyActions2()
        parser.AddParsedSubObject(modifyActions)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        documentsButton = __BuildControlDocumentsButton2()
        parser.AddParsedSubObject(documentsButton)
        ' The literal adds a pipe with a non-breaking space on each side between the documents and
        ' permalink buttons; the next literal does the same before the grid actions.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        permalinkButton = __BuildControlPermalinkButton2()
        parser.AddParsedSubObject(permalinkButton)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                            "))
        gridActions = __BuildControlGridActions2()
        parser.AddParsedSubObject(gridActions)
        ' Only a non-breaking space separates the two drop-down wrappers, with no pipe, unlike the
        ' separators between the link buttons.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            &nbsp;" & vbCrLf & "                            "))
        listAdminActions = __BuildControlListAdminActions2()
        parser.AddParsedSubObject(listAdminActions)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the toolbar in a RadAjaxPanel, so postbacks raised inside it, such as those from the
    ''' AutoPostBack combos, can refresh this panel through an AJAX request instead of reloading the
    ''' full page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlActionsToolbarPanel2() As RadAjaxPanel
        Dim ctrl As New RadAjaxPanel()
        Me.ActionsToolbarPanel2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ActionsToolbarPanel2"
        ' Inline render mode emits the panel as a span rather than a div, so the wrapper adds no
        ' block break around the toolbar.
        ctrl.RenderMode = UpdatePanelRenderMode.Inline
        Dim toolbar As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        ' The toolbar is the panel's only control child; the literals around it hold only
        ' whitespace.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        toolbar = __BuildControlActionsToolbar2()
        parser.AddParsedSubObject(toolbar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The menu entries from here on share one pattern: display Text, an icon resolved from the
    ''' application root, the BaseColor class while the entry has focus, and a pointer cursor. None
    ''' of them sets a Value, so only their Text and ImageUrl differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Check-In Password"
        item.ImageUrl = "~/images/black-checkin-16.png"
        ' The style attribute is written directly onto the item, outside its typed properties, to
        ' give the pointer cursor.
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Email Password Permalink"
        item.ImageUrl = "~/images/black-permalink-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Copy or Move to Different Password List"
        item.ImageUrl = "~/images/black-copy-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        ' Shares the delete icon with the Delete Password List entry in the admin drop-down.
        item.Text = "Delete"
        item.ImageUrl = "~/images/black-delete-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Expire Password Now"
        item.ImageUrl = "~/images/black-calendar-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Filter Recent Activity on this Record"
        item.ImageUrl = "~/images/black-filter-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Remote Session Launcher with these Credentials"
        item.ImageUrl = "~/images/black-launcher-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Send Account Heartbeat Request"
        item.ImageUrl = "~/images/black-heartbeat-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Send Self Destruct Message"
        item.ImageUrl = "~/images/black-self-destruct-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Toggle Favorite Status"
        item.ImageUrl = "~/images/black-favorite-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        ' The ampersand is part of the display text itself.
        item.Text = "View & Compare History of Changes"
        item.ImageUrl = "~/images/black-history-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Documents"
        item.ImageUrl = "~/images/black-view-document-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        ' Shares the user accounts icon with the View Password List Permissions entry in the admin
        ' drop-down.
        item.Text = "View Individual Password Permissions"
        item.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

    ''' <summary>
    ''' Built like the others, but Visible is False, so this entry does not render unless code sets
    ''' Visible to True before the page renders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "View Linked Passwords"
        item.ImageUrl = "~/images/black-link-16.png"
        item.Visible = False
        CType(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Return item
    End Function

End Class
End Namespace
