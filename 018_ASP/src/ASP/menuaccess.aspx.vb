' Builds the control tree for a menu-access settings page. The head gets a stylesheet link, a
' title and a literal slot. The form gets a Telerik script manager, an AJAX manager and an AJAX
' panel. The panel holds a two-choice radio list and a table of rows, each pairing a 16-pixel icon
' and a label with a "Set Permissions" link button, grouped under section headers. Static markup
' between controls comes from inline literals or from spans of a string resource that the
' constructor reads once, and FrameworkInitialize points the page at that resource before the tree
' is built. Each builder stores its control in the page member of the same name before returning
' it, so later page code can reach every image, link button and the radio list by name.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' Adds no request handling of its own. It fixes the page's path, builds its controls, registers
''' two file dependencies and switches on request validation, and takes everything else from
''' admin_systemsettings_menuaccess.
''' </summary>
Public Class admin_systemsettings_menuaccess_aspx
    Inherits Global.admin_systemsettings_menuaccess

    ''' <summary>
    ''' Shared, so it is one flag per type rather than per request. Once it is True, constructors
    ''' skip re-reading the string resource and re-wrapping the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource that every CreateResourceBasedLiteralControl call slices markup
    ''' from. FrameworkInitialize passes it to SetStringResourcePointer before the tree is built,
    ''' because those calls read from whatever the page currently points at.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Wrapped form of the two dependency paths, built once and shared. FrameworkInitialize adds it
    ''' to each page instance after the control tree exists.
    ''' </summary>
    Private Shared __fileDependencies As Object
    ''' <summary>
    ''' Every instance gets its app-relative path. Only while __initialized is still False are the
    ''' shared resource and dependencies filled in. Dim dependencies(1) declares an upper bound of
    ''' 1, so the array has exactly two slots: index 0 holds the markup file and index 1 its code
    ''' file. Adding a dependency means raising that bound, or the new assignment fails with an
    ''' index-out-of-range error.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/systemsettings/menuaccess.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/systemsettings/menuaccess.aspx"
            dependencies(1) = "~/admin/systemsettings/menuaccess.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' Assigned after both shared fields, so the flag only turns True once __stringResource
            ' and __fileDependencies have been filled.
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False disables name-based wiring of page events, so a method called Page_Load or
    ''' Page_Init is not bound just because of its name. Handlers must be attached explicitly, for
    ''' instance with a Handles clause.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Stylesheet link for the head. The Href keeps its tilde, which HtmlLink resolves against the
    ''' application root when it renders. rel and type are plain HTML attributes, so they are
    ''' written through IAttributeAccessor rather than typed properties.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlLink
        Dim ctrl As New HtmlLink()
        ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns an empty title element. Its text is left for page code to set, for example through
    ''' Page.Title, which HtmlHead renders into this element.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim ctrl As New HtmlTitle()
        Return ctrl
    End Function

    ''' <summary>
    ''' Stores the Literal as litHead so page code can write raw markup into the head. It is added
    ''' last in Head1, so whatever its Text holds renders after the stylesheet link, the first
    ''' resource span and the title.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim ctrl As New Literal()
        Me.litHead = ctrl
        ctrl.ID = "litHead"
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the head with the tag name "head" and adds children in render order: stylesheet link,
    ''' resource span at offset 0 with length 966, title, then litHead. That order means the theme
    ''' stylesheet is declared before anything in the resource span or litHead. Those later blocks
    ''' can therefore override its rules by normal CSS precedence.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim ctrl As New HtmlHead("head")
        Me.Head1 = ctrl
        ctrl.ID = "Head1"
        Dim styleLink As HtmlLink = Me.__BuildControl__control2()
        Dim headTitle As HtmlTitle
        Dim headLiteral As Literal
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(styleLink)
        ' The first resource span starts at offset 0. Each later span begins exactly where the one
        ' before it ended: 0+966=966, 966+474=1440, 1440+372=1812, and so on until
        ' 10975+318=11293. The spans therefore tile the resource in call order with no gaps or
        ' overlaps.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 966, True))
        headTitle = Me.__BuildControl__control3()
        parser.AddParsedSubObject(headTitle)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        Return ctrl
    End Function

    ''' <summary>
    ''' Script manager for the partial postbacks that the AJAX manager and panel issue.
    ''' AsyncPostBackTimeout is in seconds, so 3600 allows an asynchronous request to run for one
    ''' hour before the client gives up. Unlike the visible controls, it is not passed through
    ''' ApplyStyleSheetSkin.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim ctrl As New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = ctrl
        ctrl.ID = "RadScriptManager1"
        ctrl.AsyncPostBackTimeout = 3600
        Return ctrl
    End Function

    ''' <summary>
    ''' AJAX manager for the form. The timeout here is set as the string attribute "3600" through
    ''' IAttributeAccessor, not as the typed integer used on the script manager. The one-hour figure
    ''' that governs requests is the one on RadScriptManager1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
        Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
        Me.RadAjaxManager1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadAjaxManager1"
        CType(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        Return ctrl
    End Function

    ''' <summary>
    ''' Title icon, the first control inside the panel's title div. ApplyStyleSheetSkin runs before
    ''' ID and ImageUrl are set, so those explicit values override any skin setting. Every Image and
    ''' LinkButton builder below keeps the same order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim ctrl As New Image()
        Me.Image2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-menu-access-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' First option, value "True", preselected, labelled to disable the menu for users without
    ''' access. Values are strings, so code reading SelectedValue gets "True" or "False", not a
    ''' Boolean.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Disable it for them"
        Return item
    End Function

    ''' <summary>
    ''' Second option, value "False", not preselected, labelled to hide the menu from users without
    ''' access instead of disabling it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Hide it from them"
        Return item
    End Function

    ''' <summary>
    ''' Adds the options in a fixed order, so "True" is index 0 and "False" is index 1. Code that
    ''' selects by index depends on this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(__ctrl As ListItemCollection)
        Dim disableItem As ListItem = Me.__BuildControl__control5()
        __ctrl.Add(disableItem)
        Dim hideItem As ListItem = Me.__BuildControl__control6()
        __ctrl.Add(hideItem)
    End Sub

    ''' <summary>
    ''' Horizontal radio list holding the disable-or-hide choice. With AutoPostBack on, changing the
    ''' selection posts back at once; because the list sits inside MainPanel, that postback goes
    ''' through the AJAX panel. "True" is preselected only as the markup default, and on a postback
    ''' the submitted choice replaces it. The inline style floats the list left and raises it 3
    ''' pixels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableMenusWithNoAccess() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        Me.DisableMenusWithNoAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableMenusWithNoAccess"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left; margin-top: -3px;")
        Me.__BuildControl__control4(ctrl.Items)
        Return ctrl
    End Function

    ''' <summary>
    ''' Red info icon placed after the radio list and two line breaks. It is the only icon aligned
    ''' AbsBottom; all the others use Baseline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage38() As Image
        Dim ctrl As New Image()
        Me.Image38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image38"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = ImageAlign.AbsBottom
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the first table section. In MainPanel it is followed directly by a resource span
    ''' and then the Add Folder row. This section has no section-level link button, unlike the
    ''' Tools, Resets, Reports, Preferences and Help headers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage32() As Image
        Dim ctrl As New Image()
        Me.Image32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image32"
        ctrl.ImageUrl = "~/images/nav-osc.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Add Folder row, which is the left cell of the first table row. Its label text
    ''' follows it as an inline literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Image
        Dim ctrl As New Image()
        Me.Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/black-password-folders-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Permissions" button for Add Folder, in the centred cell next to that label.
    ''' CausesValidation is False, so a click posts back without running any validators on the page.
    ''' No Click handler is attached in this builder. The same holds for every "Set Permissions"
    ''' builder below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton1() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Add Private Password List, the right-hand pair of the first row. It uses the same
    ''' image file as Image7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage6() As Image
        Dim ctrl As New Image()
        Me.Image6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image6"
        ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Add Private Password List. It sits in an alternateRow cell, the shading used for
    ''' the second pair in each two-pair row. After it, an inline literal closes the row and opens
    ''' the next one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton2() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton2"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Add Shared Password List, the left pair of the second row. It shares its image file
    ''' with Image6, so changing the file changes both rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage7() As Image
        Dim ctrl As New Image()
        Me.Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/black-add-password-list-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Add Shared Password List. It is followed by a 265-length resource span. Each
    ''' 265-length span in MainPanel sits between a left pair's button and the right pair's icon.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton3() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton3"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Administer Bulk Permissions, the right pair of the second row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As Image
        Dim ctrl As New Image()
        Me.Image8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image8"
        ctrl.ImageUrl = "~/images/black-bulk-permissions-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Administer Bulk Permissions, placed in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton4() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton4"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Expiring Passwords Calendar, the left pair of the third row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage9() As Image
        Dim ctrl As New Image()
        Me.Image9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image9"
        ctrl.ImageUrl = "~/images/black-calendar-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Expiring Passwords Calendar, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton5() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton5"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Password List Templates, the right pair of the third row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage10() As Image
        Dim ctrl As New Image()
        Me.Image10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image10"
        ctrl.ImageUrl = "~/images/black-password-list-templates-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Password List Templates, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton6() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton6"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Request Access to Password Lists, the left pair of the fourth row. It uses the same
    ''' image file as Image12.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage11() As Image
        Dim ctrl As New Image()
        Me.Image11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image11"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Request Access to Password Lists, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton7() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton7"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Request Access to Passwords, the right pair of the fourth row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage12() As Image
        Dim ctrl As New Image()
        Me.Image12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image12"
        ctrl.ImageUrl = "~/images/black-request-access-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Request Access to Passwords, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton8() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton8"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Toggle All Password Lists Visibility. This row holds a single pair: its button is
    ''' followed by a 387-length span and then the Tools header, not by a second pair.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage13() As Image
        Dim ctrl As New Image()
        Me.Image13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image13"
        ctrl.ImageUrl = "~/images/black-toggle-visibility-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Toggle All Password Lists Visibility, the last button of the first section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton9() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton9"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Tools Menu section header. Its label is closed with a div and table cell in the
    ''' inline literal that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage33() As Image
        Dim ctrl As New Image()
        Me.Image33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image33"
        ctrl.ImageUrl = "~/images/black-tools-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Section-level button for the whole Tools menu. It sits in a 125-pixel-wide cell with 7
    ''' pixels of top padding, the cell layout that each section header button uses.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton26() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton26"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Password Generator, the left pair of the first Tools row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim ctrl As New Image()
        Me.Image1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image1"
        ctrl.ImageUrl = "~/images/black-password-generators-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Password Generator, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton10() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton10"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Remote Session Launcher under Tools. The same label appears again under Help with
    ''' Image40 and LinkButton37, so the two rows can only be told apart by control ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Image
        Dim ctrl As New Image()
        Me.Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/black-launcher-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Remote Session Launcher under Tools, in an alternateRow cell. Its Help
    ''' counterpart is LinkButton37.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton11() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton11 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton11"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Self Destruct Message, a single-pair row that ends the Tools section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage17() As Image
        Dim ctrl As New Image()
        Me.Image17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image17"
        ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Self Destruct Message. It is followed by a 387-length span leading into the
    ''' Resets header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton12() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton12"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Resets Menu section header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage34() As Image
        Dim ctrl As New Image()
        Me.Image34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image34"
        ctrl.ImageUrl = "~/images/black-sync-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Section-level button for the Resets menu, in the 125-pixel header cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton25() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton25 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton25"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Hosts, the left pair of the first Resets row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As Image
        Dim ctrl As New Image()
        Me.Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/black-hosts-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Hosts, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton13() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton13 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton13"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Hosts and Account Discovery, the right pair of the first Resets row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage21() As Image
        Dim ctrl As New Image()
        Me.Image21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image21"
        ctrl.ImageUrl = "~/images/black-discover-hosts-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Hosts and Account Discovery, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton14() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton14"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Queued Password Resets. This is a single-pair row: the row closes with an inline
    ''' literal right after its button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage18() As Image
        Dim ctrl As New Image()
        Me.Image18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image18"
        ctrl.ImageUrl = "~/images/black-pending-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Queued Password Resets. No right-hand pair follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton22() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton22"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Scripts - Account Discovery, another single-pair row. Image41, Image22 and Image16
    ''' all point at the same image file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage41() As Image
        Dim ctrl As New Image()
        Me.Image41 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image41"
        ctrl.ImageUrl = "~/images/black-powershell-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Scripts - Account Discovery. The literal after it carries extra spaces and
    ''' indentation, which only affect whitespace in the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton38() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton38"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Scripts - Password Reset, the left pair of the last Resets row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage22() As Image
        Dim ctrl As New Image()
        Me.Image22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image22"
        ctrl.ImageUrl = "~/images/black-powershell-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Scripts - Password Reset, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton15() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton15"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Scripts - Password Validation, the right pair of the last Resets row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage16() As Image
        Dim ctrl As New Image()
        Me.Image16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image16"
        ctrl.ImageUrl = "~/images/black-powershell-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Scripts - Password Validation, in an alternateRow cell. A 387-length span follows
    ''' it and leads into the Reports header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton21() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton21"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Reports Menu section header. It uses the same image file as Image24.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage35() As Image
        Dim ctrl As New Image()
        Me.Image35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image35"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Section-level button for the Reports menu, in the 125-pixel header cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton27() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton27"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Auditing, the left pair of the first Reports row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage23() As Image
        Dim ctrl As New Image()
        Me.Image23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image23"
        ctrl.ImageUrl = "~/images/black-auditing-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Auditing, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton16() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton16 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton16"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Auditing Graphs, the right pair of the first Reports row. It shares its file with
    ''' the Reports header icon.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage24() As Image
        Dim ctrl As New Image()
        Me.Image24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image24"
        ctrl.ImageUrl = "~/images/black-reporting-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Auditing Graphs, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton17() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton17 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton17"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Scheduled Reports, a single-pair row that ends the Reports section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage25() As Image
        Dim ctrl As New Image()
        Me.Image25 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image25"
        ctrl.ImageUrl = "~/images/black-history-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Scheduled Reports. A 387-length span follows it and leads into the Preferences
    ''' header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton18() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton18 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton18"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Preferences Menu section header. It uses the same image file as Image26.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage36() As Image
        Dim ctrl As New Image()
        Me.Image36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image36"
        ctrl.ImageUrl = "~/images/black-preferences-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Section-level button for the Preferences menu, in the 125-pixel header cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton28() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton28"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Preferences, the left pair of the first Preferences row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage26() As Image
        Dim ctrl As New Image()
        Me.Image26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image26"
        ctrl.ImageUrl = "~/images/black-preferences-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Preferences, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton30() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton30"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Email Notifications, the right pair of the first Preferences row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage19() As Image
        Dim ctrl As New Image()
        Me.Image19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image19"
        ctrl.ImageUrl = "~/images/black-email-templates-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Email Notifications, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton23() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton23"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Remote Session Credentials, a single-pair row that ends the Preferences section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage20() As Image
        Dim ctrl As New Image()
        Me.Image20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image20"
        ctrl.ImageUrl = "~/images/black-credentials-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Remote Session Credentials. A 387-length span follows it and leads into the Help
    ''' header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton24() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton24"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the Help Menu section header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage37() As Image
        Dim ctrl As New Image()
        Me.Image37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image37"
        ctrl.ImageUrl = "~/images/black-help-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Section-level button for the Help menu, in the 125-pixel header cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton29() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton29"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Browser Extension Manual, the left pair of the first Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage39() As Image
        Dim ctrl As New Image()
        Me.Image39 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image39"
        ctrl.ImageUrl = "~/images/black-chrome-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Browser Extension Manual, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton36() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton36"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Guided Tour, the right pair of the first Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage28() As Image
        Dim ctrl As New Image()
        Me.Image28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image28"
        ctrl.ImageUrl = "~/images/black-guided-tour-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Guided Tour, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton32() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton32"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Mobile Client Manual, the left pair of the second Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage29() As Image
        Dim ctrl As New Image()
        Me.Image29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image29"
        ctrl.ImageUrl = "~/images/black-mobile-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Mobile Client Manual, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton33() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton33"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Online Help, the right pair of the second Help row. It uses the same image file as
    ''' Image40.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage30() As Image
        Dim ctrl As New Image()
        Me.Image30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image30"
        ctrl.ImageUrl = "~/images/black-web-servers-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Online Help, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton34() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton34"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for the second Remote Session Launcher row, this one under Help. It shares its file
    ''' with Online Help rather than with Image3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage40() As Image
        Dim ctrl As New Image()
        Me.Image40 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image40"
        ctrl.ImageUrl = "~/images/black-web-servers-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Remote Session Launcher under Help. It is separate from LinkButton11, so the two
    ''' rows keep independent controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton37() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton37"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Security Administrators Manual, the right pair of the third Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage14() As Image
        Dim ctrl As New Image()
        Me.Image14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image14"
        ctrl.ImageUrl = "~/images/black-security-admins-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Security Administrators Manual, in an alternateRow cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton19() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton19 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton19"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for User Manual, the left pair of the fourth Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage27() As Image
        Dim ctrl As New Image()
        Me.Image27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image27"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for User Manual, in a plain centred cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton31() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton31"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Web API Documentation, the right pair of the fourth Help row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage15() As Image
        Dim ctrl As New Image()
        Me.Image15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image15"
        ctrl.ImageUrl = "~/images/black-web-api-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Web API Documentation. It is followed by a 284-length span, the only span of that
    ''' length, before the last row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton20() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton20 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton20"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon for Whats New, the final row of the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage31() As Image
        Dim ctrl As New Image()
        Me.Image31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image31"
        ctrl.ImageUrl = "~/images/black-new-16.png"
        ctrl.ImageAlign = ImageAlign.Baseline
        Return ctrl
    End Function

    ''' <summary>
    ''' Button for Whats New. Its closing markup comes from the last resource span, which ends at
    ''' offset 11293.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButton35() As LinkButton
        Dim ctrl As New LinkButton()
        Me.LinkButton35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton35"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Set Permissions"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that fills the page, at 100% of its container's width and height. The
    ''' "Style" attribute passes through IAttributeAccessor as given, adding overflow: auto so the
    ''' long table scrolls. Children are added strictly in render order, so every control and
    ''' literal must stay between its neighbours. Moving one alone breaks the table markup the
    ''' surrounding spans and literals open and close. The numeric suffixes of the images and
    ''' buttons do not follow their order on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        ctrl.CssClass = "mainPanel"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "overflow: auto;")
        Dim parser As IParserAccessor = ctrl
        ' Opens the innerPageContainer, paddingContainer and title divs. The title icon and the
        ' next resource span go inside the title div.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            "))
        Dim ctlImage2 As Image = Me.__BuildControlImage2()
        parser.AddParsedSubObject(ctlImage2)
        ' Span at offset 966, length 474, between the title icon and the radio list. It starts
        ' where the head's span ended.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(966, 474, True))
        Dim ctlDisableMenus As RadioButtonList = Me.__BuildControlDisableMenusWithNoAccess()
        parser.AddParsedSubObject(ctlDisableMenus)
        ' Two blank lines and two line breaks separate the radio list from the info icon below it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                        "))
        Dim ctlImage38 As Image = Me.__BuildControlImage38()
        parser.AddParsedSubObject(ctlImage38)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1440, 372, True))
        Dim ctlImage32 As Image = Me.__BuildControlImage32()
        parser.AddParsedSubObject(ctlImage32)
        ' Span at offset 1812, length 516, between the first section's icon and the Add Folder
        ' icon. The first section header has no button of its own.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1812, 516, True))
        Dim ctlImage5 As Image = Me.__BuildControlImage5()
        parser.AddParsedSubObject(ctlImage5)
        ' Rows follow one pattern: icon, then a literal with the label and the opening of a
        ' centred cell, then the button. The right-hand pair of a row uses an alternateRow cell
        ' instead.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Folder</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton1 As LinkButton = Me.__BuildControlLinkButton1()
        parser.AddParsedSubObject(ctlLinkButton1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2328, 265, True))
        Dim ctlImage6 As Image = Me.__BuildControlImage6()
        parser.AddParsedSubObject(ctlImage6)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Private Password List</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton2 As LinkButton = Me.__BuildControlLinkButton2()
        parser.AddParsedSubObject(ctlLinkButton2)
        ' Closes a two-pair row and opens the next one. The same literal recurs after each
        ' right-hand button that is not last in its section.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage7 As Image = Me.__BuildControlImage7()
        parser.AddParsedSubObject(ctlImage7)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Add Shared Password List</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton3 As LinkButton = Me.__BuildControlLinkButton3()
        parser.AddParsedSubObject(ctlLinkButton3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2593, 265, True))
        Dim ctlImage8 As Image = Me.__BuildControlImage8()
        parser.AddParsedSubObject(ctlImage8)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Administer Bulk Permissions</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton4 As LinkButton = Me.__BuildControlLinkButton4()
        parser.AddParsedSubObject(ctlLinkButton4)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage9 As Image = Me.__BuildControlImage9()
        parser.AddParsedSubObject(ctlImage9)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Expiring Passwords Calendar</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton5 As LinkButton = Me.__BuildControlLinkButton5()
        parser.AddParsedSubObject(ctlLinkButton5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2858, 265, True))
        Dim ctlImage10 As Image = Me.__BuildControlImage10()
        parser.AddParsedSubObject(ctlImage10)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password List Templates</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton6 As LinkButton = Me.__BuildControlLinkButton6()
        parser.AddParsedSubObject(ctlLinkButton6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage11 As Image = Me.__BuildControlImage11()
        parser.AddParsedSubObject(ctlImage11)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Request Access to Password Lists</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton7 As LinkButton = Me.__BuildControlLinkButton7()
        parser.AddParsedSubObject(ctlLinkButton7)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3123, 265, True))
        Dim ctlImage12 As Image = Me.__BuildControlImage12()
        parser.AddParsedSubObject(ctlImage12)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Request Access to Passwords</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton8 As LinkButton = Me.__BuildControlLinkButton8()
        parser.AddParsedSubObject(ctlLinkButton8)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage13 As Image = Me.__BuildControlImage13()
        parser.AddParsedSubObject(ctlImage13)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Toggle All Password Lists Visibility</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton9 As LinkButton = Me.__BuildControlLinkButton9()
        parser.AddParsedSubObject(ctlLinkButton9)
        ' Span at offset 3388, length 387. Each section header is reached through a 387-length
        ' span right after the previous section's last button.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3388, 387, True))
        Dim ctlImage33 As Image = Me.__BuildControlImage33()
        parser.AddParsedSubObject(ctlImage33)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Tools Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton26 As LinkButton = Me.__BuildControlLinkButton26()
        parser.AddParsedSubObject(ctlLinkButton26)
        ' Span at offset 3775, length 626, between the Tools header button and the first Tools
        ' icon. The other sections use spans of 588, 591 or 589 at this position.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3775, 626, True))
        Dim ctlImage1 As Image = Me.__BuildControlImage1()
        parser.AddParsedSubObject(ctlImage1)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Password Generator</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton10 As LinkButton = Me.__BuildControlLinkButton10()
        parser.AddParsedSubObject(ctlLinkButton10)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4401, 265, True))
        Dim ctlImage3 As Image = Me.__BuildControlImage3()
        parser.AddParsedSubObject(ctlImage3)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Session Launcher</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton11 As LinkButton = Me.__BuildControlLinkButton11()
        parser.AddParsedSubObject(ctlLinkButton11)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage17 As Image = Me.__BuildControlImage17()
        parser.AddParsedSubObject(ctlImage17)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Self Destruct Message</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton12 As LinkButton = Me.__BuildControlLinkButton12()
        parser.AddParsedSubObject(ctlLinkButton12)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4666, 387, True))
        Dim ctlImage34 As Image = Me.__BuildControlImage34()
        parser.AddParsedSubObject(ctlImage34)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Resets Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton25 As LinkButton = Me.__BuildControlLinkButton25()
        parser.AddParsedSubObject(ctlLinkButton25)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5053, 588, True))
        Dim ctlImage4 As Image = Me.__BuildControlImage4()
        parser.AddParsedSubObject(ctlImage4)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Hosts</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton13 As LinkButton = Me.__BuildControlLinkButton13()
        parser.AddParsedSubObject(ctlLinkButton13)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5641, 265, True))
        Dim ctlImage21 As Image = Me.__BuildControlImage21()
        parser.AddParsedSubObject(ctlImage21)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Hosts and Account Discovery</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton14 As LinkButton = Me.__BuildControlLinkButton14()
        parser.AddParsedSubObject(ctlLinkButton14)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage18 As Image = Me.__BuildControlImage18()
        parser.AddParsedSubObject(ctlImage18)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Queued Password Resets</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton22 As LinkButton = Me.__BuildControlLinkButton22()
        parser.AddParsedSubObject(ctlLinkButton22)
        ' Closes the single-pair Queued Password Resets row. No right-hand pair exists for it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage41 As Image = Me.__BuildControlImage41()
        parser.AddParsedSubObject(ctlImage41)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Scripts - Account Discovery</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton38 As LinkButton = Me.__BuildControlLinkButton38()
        parser.AddParsedSubObject(ctlLinkButton38)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>    " & vbCrLf & "                                         <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage22 As Image = Me.__BuildControlImage22()
        parser.AddParsedSubObject(ctlImage22)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Scripts - Password Reset</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton15 As LinkButton = Me.__BuildControlLinkButton15()
        parser.AddParsedSubObject(ctlLinkButton15)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5906, 265, True))
        Dim ctlImage16 As Image = Me.__BuildControlImage16()
        parser.AddParsedSubObject(ctlImage16)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Scripts - Password Validation</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton21 As LinkButton = Me.__BuildControlLinkButton21()
        parser.AddParsedSubObject(ctlLinkButton21)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6171, 387, True))
        Dim ctlImage35 As Image = Me.__BuildControlImage35()
        parser.AddParsedSubObject(ctlImage35)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Reports Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton27 As LinkButton = Me.__BuildControlLinkButton27()
        parser.AddParsedSubObject(ctlLinkButton27)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6558, 591, True))
        Dim ctlImage23 As Image = Me.__BuildControlImage23()
        parser.AddParsedSubObject(ctlImage23)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Auditing</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton16 As LinkButton = Me.__BuildControlLinkButton16()
        parser.AddParsedSubObject(ctlLinkButton16)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7149, 265, True))
        Dim ctlImage24 As Image = Me.__BuildControlImage24()
        parser.AddParsedSubObject(ctlImage24)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Auditing Graphs</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton17 As LinkButton = Me.__BuildControlLinkButton17()
        parser.AddParsedSubObject(ctlLinkButton17)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage25 As Image = Me.__BuildControlImage25()
        parser.AddParsedSubObject(ctlImage25)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Scheduled Reports</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton18 As LinkButton = Me.__BuildControlLinkButton18()
        parser.AddParsedSubObject(ctlLinkButton18)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7414, 387, True))
        Dim ctlImage36 As Image = Me.__BuildControlImage36()
        parser.AddParsedSubObject(ctlImage36)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Preferences Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton28 As LinkButton = Me.__BuildControlLinkButton28()
        parser.AddParsedSubObject(ctlLinkButton28)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7801, 589, True))
        Dim ctlImage26 As Image = Me.__BuildControlImage26()
        parser.AddParsedSubObject(ctlImage26)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Preferences</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton30 As LinkButton = Me.__BuildControlLinkButton30()
        parser.AddParsedSubObject(ctlLinkButton30)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8390, 265, True))
        Dim ctlImage19 As Image = Me.__BuildControlImage19()
        parser.AddParsedSubObject(ctlImage19)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Email Notifications</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton23 As LinkButton = Me.__BuildControlLinkButton23()
        parser.AddParsedSubObject(ctlLinkButton23)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage20 As Image = Me.__BuildControlImage20()
        parser.AddParsedSubObject(ctlImage20)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Session Credentials</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton24 As LinkButton = Me.__BuildControlLinkButton24()
        parser.AddParsedSubObject(ctlLinkButton24)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8655, 387, True))
        Dim ctlImage37 As Image = Me.__BuildControlImage37()
        parser.AddParsedSubObject(ctlImage37)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Help Menu</div></td>" & vbCrLf & "                                            <td style=""width: 125px; padding-top: 7px;"">"))
        Dim ctlLinkButton29 As LinkButton = Me.__BuildControlLinkButton29()
        parser.AddParsedSubObject(ctlLinkButton29)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9042, 589, True))
        Dim ctlImage39 As Image = Me.__BuildControlImage39()
        parser.AddParsedSubObject(ctlImage39)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Browser Extension Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton36 As LinkButton = Me.__BuildControlLinkButton36()
        parser.AddParsedSubObject(ctlLinkButton36)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9631, 265, True))
        Dim ctlImage28 As Image = Me.__BuildControlImage28()
        parser.AddParsedSubObject(ctlImage28)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Guided Tour</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton32 As LinkButton = Me.__BuildControlLinkButton32()
        parser.AddParsedSubObject(ctlLinkButton32)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage29 As Image = Me.__BuildControlImage29()
        parser.AddParsedSubObject(ctlImage29)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Mobile Client Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton33 As LinkButton = Me.__BuildControlLinkButton33()
        parser.AddParsedSubObject(ctlLinkButton33)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9896, 265, True))
        Dim ctlImage30 As Image = Me.__BuildControlImage30()
        parser.AddParsedSubObject(ctlImage30)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Online Help</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton34 As LinkButton = Me.__BuildControlLinkButton34()
        parser.AddParsedSubObject(ctlLinkButton34)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage40 As Image = Me.__BuildControlImage40()
        parser.AddParsedSubObject(ctlImage40)
        ' Second Remote Session Launcher label; the first is in the Tools section with Image3 and
        ' LinkButton11.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Remote Session Launcher</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton37 As LinkButton = Me.__BuildControlLinkButton37()
        parser.AddParsedSubObject(ctlLinkButton37)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10161, 265, True))
        Dim ctlImage14 As Image = Me.__BuildControlImage14()
        parser.AddParsedSubObject(ctlImage14)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Security Administrators Manual</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton19 As LinkButton = Me.__BuildControlLinkButton19()
        parser.AddParsedSubObject(ctlLinkButton19)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        Dim ctlImage27 As Image = Me.__BuildControlImage27()
        parser.AddParsedSubObject(ctlImage27)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;User Manual</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton31 As LinkButton = Me.__BuildControlLinkButton31()
        parser.AddParsedSubObject(ctlLinkButton31)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10426, 265, True))
        Dim ctlImage15 As Image = Me.__BuildControlImage15()
        parser.AddParsedSubObject(ctlImage15)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Web API Documentation</td>" & vbCrLf & "                                            <td class=""alternateRow"" style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton20 As LinkButton = Me.__BuildControlLinkButton20()
        parser.AddParsedSubObject(ctlLinkButton20)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10691, 284, True))
        Dim ctlImage31 As Image = Me.__BuildControlImage31()
        parser.AddParsedSubObject(ctlImage31)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Whats New</td>" & vbCrLf & "                                            <td style=""text-align: center;"">" & vbCrLf & "                                                "))
        Dim ctlLinkButton35 As LinkButton = Me.__BuildControlLinkButton35()
        parser.AddParsedSubObject(ctlLinkButton35)
        ' Last span, at offset 10975 with length 318, ending at 11293. It closes what the table
        ' and containers opened.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10975, 318, True))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the form and adds its children in this order: script manager, AJAX manager, then the
    ''' outerPageContainer div wrapping MainPanel. The script manager has to come before the AJAX
    ''' manager and panel, since both depend on the page's script manager. Reordering these children
    ''' can make the AJAX controls fail to find it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim ctrl As New HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        scriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ajaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            "))
        panel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets view state encryption to Always, so view state is encrypted whether or not any control
    ''' asks for it. It calls InitializeCulture before any control is created. Then it lays out the
    ''' document: doctype and html opening, Head1, body opening, form1, and the closing tags. The
    ''' head has to be built as a child of the page so Page.Header and the theme stylesheet link
    ''' attach to it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(__ctrl As admin_systemsettings_menuaccess_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf))
    End Sub

    ''' <summary>
    ''' Order matters. The base initialization runs first. The string resource pointer is set before
    ''' the tree is built, because every resource-based literal reads from it. Dependencies are
    ''' added once the tree exists. Request validation is switched on last.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation. Form, QueryString and Cookies values read later are checked
        ' for markup-like input when accessed, and an HttpRequestValidationException is raised if
        ' a check fails.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed constant instead of computing one, so every instance of this page type
    ''' reports the same value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 483132114
    End Function

    ''' <summary>
    ''' Passes the context straight to the base handler, which runs the page lifecycle that calls
    ''' FrameworkInitialize above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
