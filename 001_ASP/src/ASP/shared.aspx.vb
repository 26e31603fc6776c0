' Builds, in code, the per-row contents of a Telerik grid listing passwords. It makes an "Actions"
' template column that holds a click-to-open menu, plus the images, link button and document
' button that show each row's icon, title, notes flag, favorite flag and documents. The builders
' nest: __BuildControl__control93 makes the column and uses __BuildControl__control94 as its item
' template, which adds the RadMenu from __BuildControl__control95; that menu's single root item
' (control97) gets its submenu from control98. Row controls register DataBinding handlers, so
' their URLs, visibility and command arguments are filled from the bound GridItem's DataItem only
' when the grid binds each row.
Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Builds the "Delete" submenu entry. Theme skin settings are applied first, so the focus
    ''' class, label, 16-pixel icon and pointer cursor set afterward take precedence over anything
    ''' the skin supplied. The sibling item builders follow the same pattern.
    ''' </summary>
    Private Function __BuildControl__control102() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' "Expire Password Now" entry, built the same way as Delete with only the label and icon
    ''' changed.
    ''' </summary>
    Private Function __BuildControl__control103() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Expire Password Now"
        ctrl.ImageUrl = "~/images/black-calendar-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' Entry for launching a remote session with the row's credentials; same pattern as the others.
    ''' </summary>
    Private Function __BuildControl__control104() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Remote Session Launcher with these Credentials"
        ctrl.ImageUrl = "~/images/black-launcher-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' "Send Self Destruct Message" entry; same pattern.
    ''' </summary>
    Private Function __BuildControl__control105() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Send Self Destruct Message"
        ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' "Toggle Favorite Status" entry. Its effect is reflected by the Favorite image, which
    ''' __DataBinding__control121 shows from FavoritePasswordID.
    ''' </summary>
    Private Function __BuildControl__control106() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Toggle Favorite Status"
        ctrl.ImageUrl = "~/images/black-favorite-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' History entry; the "&amp;" in its label is literal text, not an escape.
    ''' </summary>
    Private Function __BuildControl__control107() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View & Compare History of Changes"
        ctrl.ImageUrl = "~/images/black-history-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' "View Documents" entry. It offers the same action as the per-row DocumentButton, which posts
    ''' the ViewDocuments command.
    ''' </summary>
    Private Function __BuildControl__control108() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Documents"
        ctrl.ImageUrl = "~/images/black-view-document-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' Entry for viewing permissions on the individual password.
    ''' </summary>
    Private Function __BuildControl__control109() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Individual Password Permissions"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' "View Linked Passwords" starts hidden (Visible = False), so it stays out of the dropdown
    ''' unless code elsewhere turns it on.
    ''' </summary>
    Private Function __BuildControl__control110() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Linked Passwords"
        ctrl.ImageUrl = "~/images/black-link-16.png"
        ctrl.Visible = False
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    Private Function __BuildControl__control111() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Password Reset Dependencies"
        ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden by default like the other unlink entry; both unlink entries use the same icon and
    ''' differ only in label.
    ''' </summary>
    Private Function __BuildControl__control112() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Unlink & Delete Password"
        ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ctrl.Visible = False
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' Second hidden unlink entry; it is also off until some other code sets Visible to True.
    ''' </summary>
    Private Function __BuildControl__control113() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Unlink Password"
        ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ctrl.Visible = False
        ctrl.Attributes("style") = "cursor: pointer;"

        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the root item's submenu with fifteen entries, from __BuildControl__control99 through
    ''' __BuildControl__control113. The order of the Add calls is the order shown in the dropdown,
    ''' so reordering these calls reorders the menu.
    ''' </summary>
    Private Sub __BuildControl__control98(ByVal __ctrl As RadMenuItemCollection)
        Dim ctrl1 As RadMenuItem = Me.__BuildControl__control99()
        __ctrl.Add(ctrl1)

        Dim ctrl2 As RadMenuItem = Me.__BuildControl__control100()
        __ctrl.Add(ctrl2)

        Dim ctrl3 As RadMenuItem = Me.__BuildControl__control101()
        __ctrl.Add(ctrl3)

        Dim ctrl4 As RadMenuItem = Me.__BuildControl__control102()
        __ctrl.Add(ctrl4)

        Dim ctrl5 As RadMenuItem = Me.__BuildControl__control103()
        __ctrl.Add(ctrl5)

        Dim ctrl6 As RadMenuItem = Me.__BuildControl__control104()
        __ctrl.Add(ctrl6)

        Dim ctrl7 As RadMenuItem = Me.__BuildControl__control105()
        __ctrl.Add(ctrl7)

        Dim ctrl8 As RadMenuItem = Me.__BuildControl__control106()
        __ctrl.Add(ctrl8)

        Dim ctrl9 As RadMenuItem = Me.__BuildControl__control107()
        __ctrl.Add(ctrl9)

        Dim ctrl10 As RadMenuItem = Me.__BuildControl__control108()
        __ctrl.Add(ctrl10)

        Dim ctrl11 As RadMenuItem = Me.__BuildControl__control109()
        __ctrl.Add(ctrl11)

        Dim ctrl12 As RadMenuItem = Me.__BuildControl__control110()
        __ctrl.Add(ctrl12)

        Dim ctrl13 As RadMenuItem = Me.__BuildControl__control111()
        __ctrl.Add(ctrl13)

        Dim ctrl14 As RadMenuItem = Me.__BuildControl__control112()
        __ctrl.Add(ctrl14)

        Dim ctrl15 As RadMenuItem = Me.__BuildControl__control113()
        __ctrl.Add(ctrl15)
    End Sub

    ''' <summary>
    ''' Builds the one top-level item, an action icon with hover and expanded variants. Its submenu
    ''' opens 1 px right and 2 px down. PostBack is off, so clicking the icon only opens the submenu
    ''' and does not post back. Value "RootMenu" distinguishes it from the submenu entries, none of
    ''' which set a Value.
    ''' </summary>
    Private Function __BuildControl__control97() As RadMenuItem
        Dim ctrl As RadMenuItem

        ctrl = New RadMenuItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        ctrl.Attributes("Style") = "height: 18px; margin-top: -2px; cursor: pointer;"
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ctrl.Value = "RootMenu"

        ' The entries go into this root item's Items, not the menu's, which is what makes them a
        ' dropdown under the icon.
        Me.__BuildControl__control98(ctrl.Items)

        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the root item as the menu's only top-level item.
    ''' </summary>
    Private Sub __BuildControl__control96(ByVal __ctrl As RadMenuItemCollection)
        Dim ctrl1 As RadMenuItem = Me.__BuildControl__control97()
        __ctrl.Add(ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the RadMenu for one Actions cell. ClickToOpen combined with 1-unit expand and
    ''' collapse animations makes the dropdown appear on click with almost no animation. Transparent
    ''' colors let the row background show through. With screen boundary detection off, the dropdown
    ''' always expands downward, as set in DefaultGroupSettings.
    ''' </summary>
    Private Function __BuildControl__control95() As RadMenu
        Dim ctrl As RadMenu

        ctrl = New RadMenu
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchPasswordsRadMenu"
        ctrl.Skin = "Metro"
        ctrl.DefaultGroupSettings.ExpandDirection = ExpandDirection.Down
        ctrl.EnableScreenBoundaryDetection = False
        ctrl.Attributes("Style") = "padding-left: 15px; z-index: 10;"
        ' onGridMenuClicked runs in the browser before an item click proceeds; the server-side
        ' ItemClick handler below runs for items that post back.
        ctrl.OnClientItemClicking = "onGridMenuClicked"
        ctrl.BorderColor = System.Drawing.Color.Transparent
        ctrl.BackColor = System.Drawing.Color.Transparent
        ctrl.ForeColor = System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1

        Me.__BuildControl__control96(ctrl.Items)

        ' The fixed ID "SearchPasswordsRadMenu" repeats in every row. Each copy sits inside its
        ' own grid item, whose naming container keeps the client IDs distinct.
        AddHandler ctrl.ItemClick, AddressOf Me.SearchPasswordsRadMenu_ItemClick

        Return ctrl
    End Function

    ''' <summary>
    ''' Fills one row's Actions cell. The whitespace literals reproduce the markup's line break and
    ''' indentation around the menu. This runs once per grid item that instantiates the template, so
    ''' each row gets its own menu.
    ''' </summary>
    Private Sub __BuildControl__control94(ByVal __ctrl As System.Web.UI.Control)
        Dim parsedTemplateControl As RadMenu
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                        "))

        parsedTemplateControl = Me.__BuildControl__control95()
        __parser.AddParsedSubObject(parsedTemplateControl)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                                    "))
    End Sub

    ''' <summary>
    ''' Defines the Actions column. CompiledBindableTemplateBuilder calls __BuildControl__control94
    ''' to fill each cell. Passing Nothing as the extract method means no bound values are read back
    ''' from the cell. Filtering is off because the cell holds only the menu, and both header and
    ''' items are fixed at 60 px.
    ''' </summary>
    Private Function __BuildControl__control93() As GridTemplateColumn
        Dim ctrl As GridTemplateColumn

        ctrl = New GridTemplateColumn

        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder( _
                            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control94), _
                            Nothing)

        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Unit(60, UnitType.Pixel)
        ctrl.ItemStyle.Width = New Unit(60, UnitType.Pixel)

        Return ctrl
    End Function

    ''' <summary>
    ''' Icon shown before the row's title; __DataBinding__control116 sets its URL and tooltip for
    ''' each row.
    ''' </summary>
    Private Function __BuildControl__control116() As Image
        Dim ctrl As Image

        ctrl = New Image
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListImage"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)

        ctrl.Attributes("Style") = "vertical-align: middle; padding-right: 8px; padding-left: 3px;"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control116

        Return ctrl
    End Function

    Public Sub __DataBinding__control116(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim targetCtrl As Image
        targetCtrl = CType(sender, Image)

        Container = CType(targetCtrl.BindingContainer, GridItem)
        ' Uses the list's own image when PL_ImageFileName is non-empty, otherwise the default key
        ' bullet. For example, "server.png" gives "~/images/lookupimages/server.png". A database
        ' null converts to "" and so falls back to "~/images/bullet_key.png".
        targetCtrl.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString()) <> "", "~/images/lookupimages/" & HttpUtility.HtmlEncode(Eval("PL_ImageFileName").ToString()), "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)

        ' The tooltip is "Tree Path = " followed by whatever ReturnFullTreePath returns for the
        ' HTML-encoded TreePath and PasswordList of the row being bound.
        targetCtrl.ToolTip = Convert.ToString("Tree Path = " & ReturnFullTreePath(HttpUtility.HtmlEncode(Eval("TreePath")), HttpUtility.HtmlEncode(Eval("PasswordList"))), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Literal that becomes the link text. The arguments (1, 1) reserve one static string slot and
    ''' one data-bound slot, and slot 0 is filled in __DataBind__control118.
    ''' </summary>
    Private Function __BuildControl__control118() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl

        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control118

        Return ctrl
    End Function

    Public Sub __DataBind__control118(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(ctrl.BindingContainer, GridItem)
        ' The title is HTML-encoded here because the literal's text is written to the page as-is.
        ctrl.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("Title")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Link showing the row's title. A click raises the command "EditPassword", which bubbles up to
    ''' the grid with the argument set in __DataBinding__control117.
    ''' </summary>
    Private Function __BuildControl__control117() As LinkButton
        Dim ctrl As LinkButton

        ctrl = New LinkButton
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "GridHyperlink"
        ctrl.CommandName = "EditPassword"

        Dim ctrl1 As System.Web.UI.DataBoundLiteralControl

        ctrl1 = Me.__BuildControl__control118()

        ' Adding the literal as a parsed child is what makes the bound title appear as the
        ' button's visible text.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(ctrl1)

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control117

        Return ctrl
    End Function

    Public Sub __DataBinding__control117(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim targetCtrl As LinkButton
        targetCtrl = CType(sender, LinkButton)

        Container = CType(targetCtrl.BindingContainer, GridItem)
        ' Joins four fields with "¿" in a fixed order. For example, PasswordID 12, PasswordListID
        ' 3, list "Servers" and permissions "RW" give "12¿3¿Servers¿RW". Any code that splits this
        ' string reads the password ID at index 0 and Permissions at index 3.
        targetCtrl.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' 14x14 notes indicator. RadToolTip1 targets it by its server ID "NotesImage", so renaming one
    ''' requires renaming the other.
    ''' </summary>
    Private Function __BuildControl__control119() As Image
        Dim ctrl As Image

        ctrl = New Image
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NotesImage"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.Width = New Unit(14, UnitType.Pixel)
        ctrl.Height = New Unit(14, UnitType.Pixel)

        ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control119

        Return ctrl
    End Function

    Public Sub __DataBinding__control119(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim targetCtrl As Image
        targetCtrl = CType(sender, Image)

        Container = CType(targetCtrl.BindingContainer, GridItem)
        ' Shows the alert icon when Notes has text and the spacer otherwise. A null Notes converts
        ' to "" and so gets the spacer.
        targetCtrl.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        ' The image is hidden when Notes is empty or when the session value Notes_Visible equals
        ' "False", so that session setting can suppress the indicator on every row. The resulting
        ' "true" or "false" string is turned into a Boolean by CBool.
        targetCtrl.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))

    End Sub

    ''' <summary>
    ''' Sticky tooltip anchored below the center of NotesImage, so it stays open while the pointer
    ''' moves onto it. No text is set for it here.
    ''' </summary>
    Private Function __BuildControl__control120() As RadToolTip
        Dim ctrl As RadToolTip

        ctrl = New RadToolTip
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadToolTip1"
        ctrl.TargetControlID = "NotesImage"
        ctrl.CssClass = "NotesRadToolTip"
        ctrl.RelativeTo = ToolTipRelativeDisplay.Element
        ctrl.Position = ToolTipPosition.BottomCenter
        ctrl.Skin = "Silk"
        ctrl.Sticky = True

        Return ctrl
    End Function

    ''' <summary>
    ''' 14x14 favorite marker with a fixed hover title; only its image and visibility change per
    ''' row.
    ''' </summary>
    Private Function __BuildControl__control121() As Image
        Dim ctrl As Image

        ctrl = New Image
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Favorite"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.Width = New Unit(14, UnitType.Pixel)
        ctrl.Height = New Unit(14, UnitType.Pixel)

        ctrl.Attributes("Style") = "vertical-align: middle;"
        ctrl.Attributes("title") = "Favorite Password"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control121

        Return ctrl
    End Function

    Public Sub __DataBinding__control121(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim targetCtrl As Image
        targetCtrl = CType(sender, Image)

        Container = CType(targetCtrl.BindingContainer, GridItem)
        ' A row counts as a favorite when FavoritePasswordID converts to a non-empty string, so a
        ' null ID hides the marker.
        targetCtrl.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        targetCtrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"))

    End Sub

    ''' <summary>
    ''' Documents button. Clicking it posts the command "ViewDocuments" with the six-field argument
    ''' set in __DataBinding__control122.
    ''' </summary>
    Private Function __BuildControl__control122() As ImageButton
        Dim ctrl As ImageButton

        ctrl = New ImageButton
        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentButton"
        ctrl.BorderWidth = New Unit(0, UnitType.Pixel)
        ctrl.CommandName = "ViewDocuments"
        ctrl.Width = New Unit(14, UnitType.Pixel)
        ctrl.Height = New Unit(14, UnitType.Pixel)

        ctrl.Attributes("Style") = "vertical-align: middle;"
        ctrl.Attributes("title") = "Click to view documents"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control122

        Return ctrl
    End Function

    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As GridItem
        Dim targetCtrl As ImageButton
        targetCtrl = CType(sender, ImageButton)

        Container = CType(targetCtrl.BindingContainer, GridItem)
        ' Six "¿"-separated fields, so Permissions sits at index 5 here but at index 3 in the
        ' EditPassword argument. Title and PasswordList go in as they are, without HTML encoding.
        ' For example: "12¿3¿Router¿Servers¿7¿RW".
        targetCtrl.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

        ' Rows with an empty or null DocumentID get the spacer image, and the next statement hides
        ' the button entirely, so only rows with a document show a clickable icon.
        targetCtrl.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(Container.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        targetCtrl.Visible = CBool(IIf(DataBinder.Eval(Container.DataItem, "DocumentID").ToString() = "", "false", "true"))

    End Sub


End Class

End Namespace
