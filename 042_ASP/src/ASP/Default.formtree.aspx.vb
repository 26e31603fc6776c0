' Builds the control tree of the default page for each request. The framework-initialization hook
' registers the page's string resource and then runs the root builder. That builder adds the
' doctype and html literals, the head, the form and a trailing code block to the page in render
' order. Each builder creates one control, stores it in the page's matching field and nests the
' results of its child builders. In this way the form holds the script, window and AJAX managers,
' a header, content and footer layout with a menu, a run of hidden flag fields and a popup message
' div.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMenu1() As RadMenu
        Dim menu As RadMenu = New RadMenu()
        ' The field is set before any configuration, so code-behind that uses RadMenu1 works on
        ' this same instance.
        RadMenu1 = menu
        ' The page's stylesheet skin is applied first, so each explicit property set below
        ' overrides whatever the skin supplied.
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        ' Embedded skins are off, so the MetroTouch look must come from stylesheets the
        ' application itself serves, not from the control library's assembly.
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = AnimationType.OutExpo
        menu.ExpandDelay = 500
        menu.EnableImagePreloading = True
        ' With ClickToOpen on, submenus open on click rather than on hover, and each one expands
        ' after a 500 millisecond delay with the OutExpo animation.
        menu.ClickToOpen = True
        ' This is only the name of a browser-side function. If the page script defines no function
        ' by that name, hovering the menu raises a client error.
        menu.OnClientMouseOver = "OnClientMouseOverHandler"
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10;")
        ' Items are added to the menu's own collection after its settings are in place.
        __BuildControl__control91(menu.Items)
        Return menu
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHorizontalMenu() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        HorizontalMenu = ctrl
        ctrl.ID = "HorizontalMenu"
        Dim parser As IParserAccessor = ctrl
        ' The grey line literal is added before the menu, so it renders directly above it inside
        ' the container div.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <div class=""greyLine"" style=""width: 100%""></div>" & vbCrLf & "                                "))
        Dim menu As RadMenu = __BuildControlRadMenu1()
        parser.AddParsedSubObject(menu)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlfooter() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        footer = ctrl
        ctrl.ID = "footer"
        ' The class is written as a raw attribute, so it is rendered exactly as given.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "greyFill")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        ' The footer's only server child is the menu container, padded by whitespace literals on
        ' both sides.
        Dim menuContainer As HtmlGenericControl = __BuildControlHorizontalMenu()
        parser.AddParsedSubObject(menuContainer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim block As RadCodeBlock = New RadCodeBlock()
        RadCodeBlock2 = block
        block.ID = "RadCodeBlock2"
        Dim parser As IParserAccessor = block
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""height: 100%;"">" & vbCrLf & "                    <div id=""wrapper"">" & vbCrLf & "                        <!-- Header -->" & vbCrLf & "                        "))
        ' Header, content and footer are added in this order between literal markup, which fixes
        ' their order inside the wrapper div.
        Dim headerControl As HtmlGenericControl = __BuildControlheader()
        parser.AddParsedSubObject(headerControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <!-- Content -->" & vbCrLf & "                        "))
        Dim contentControl As HtmlGenericControl = __BuildControlcontent()
        parser.AddParsedSubObject(contentControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                       " & vbCrLf & "                        <!-- Footer -->" & vbCrLf & "                        "))
        Dim footerControl As HtmlGenericControl = __BuildControlfooter()
        parser.AddParsedSubObject(footerControl)
        ' This literal takes its text from the page's string resource by offset and length. It
        ' therefore depends on SetStringResourcePointer having run before the tree is built.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100910, 535, True))
        Return block
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorEnabled() As TextBox
        Dim box As TextBox = New TextBox()
        PasswordGeneratorEnabled = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordGeneratorEnabled"
        ' A display: none style hides the box only visually. It still renders as an input, so its
        ' value posts back and browser script can read or set it. The other flag boxes below
        ' follow the same pattern.
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuditingEnabled() As TextBox
        Dim box As TextBox = New TextBox()
        AuditingEnabled = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AuditingEnabled"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHostsEnabled() As TextBox
        Dim box As TextBox = New TextBox()
        HostsEnabled = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HostsEnabled"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAdministrationEnabled() As TextBox
        Dim box As TextBox = New TextBox()
        AdministrationEnabled = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "AdministrationEnabled"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateBrowserExtensionURL() As TextBox
        Dim box As TextBox = New TextBox()
        PasswordstateBrowserExtensionURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "PasswordstateBrowserExtensionURL"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlReturnRSLScreen() As TextBox
        Dim box As TextBox = New TextBox()
        ReturnRSLScreen = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ReturnRSLScreen"
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAdminScreenVisible() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        AdminScreenVisible = hidden
        hidden.ID = "AdminScreenVisible"
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        ' The div starts empty and carries only its class. Any message text must be added to it
        ' later.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As HtmlForm = New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ' The script manager is added first, so it comes before the window manager, the AJAX
        ' manager and the other Telerik controls that need a script manager on the page.
        Dim scriptManager As RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & vbCrLf & "    "))
        Dim windowManager As RadWindowManager = __BuildControlPopupWindow()
        parser.AddParsedSubObject(windowManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Dim ajaxManager As RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ' The whole visible layout sits inside the form, so postbacks from the menu and content
        ' controls go through this form.
        Dim codeBlock As RadCodeBlock = __BuildControlRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        ' The flag fields follow the layout, so they render after the footer but still inside the
        ' form and post with it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "             <!-- Beginning of Hidden Fields -->" & vbCrLf & "            "))
        Dim passwordGeneratorBox As TextBox = __BuildControlPasswordGeneratorEnabled()
        parser.AddParsedSubObject(passwordGeneratorBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim auditingBox As TextBox = __BuildControlAuditingEnabled()
        parser.AddParsedSubObject(auditingBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim hostsBox As TextBox = __BuildControlHostsEnabled()
        parser.AddParsedSubObject(hostsBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim administrationBox As TextBox = __BuildControlAdministrationEnabled()
        parser.AddParsedSubObject(administrationBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim extensionUrlBox As TextBox = __BuildControlPasswordstateBrowserExtensionURL()
        parser.AddParsedSubObject(extensionUrlBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim returnScreenBox As TextBox = __BuildControlReturnRSLScreen()
        parser.AddParsedSubObject(returnScreenBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        " & vbCrLf & "            "))
        Dim adminScreenField As HtmlInputHidden = __BuildControlAdminScreenVisible()
        parser.AddParsedSubObject(adminScreenField)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <!-- End Of Hidden Password Fields -->" & vbCrLf & vbCrLf & "            "))
        ' The popup message div is the last server control in the form.
        Dim messageControl As HtmlGenericControl = __BuildControlPopUpMessage()
        parser.AddParsedSubObject(messageControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrackCodeUsage3() As RadCodeBlock
        Dim block As RadCodeBlock = New RadCodeBlock()
        ' The block is registered under its field and ID but gets no children here.
        TrackCodeUsage3 = block
        block.ID = "TrackCodeUsage3"
        Return block
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
        ' View state is encrypted on every request, whether or not any control asks for
        ' encryption.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        ' Culture is initialized before any control is created, so culture-dependent setup during
        ' the build sees the request's culture.
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & "    "))
        Dim head As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        ' Literals and controls interleave, so the body tag opens between the head and the form.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <body class=""BaseColor"">" & vbCrLf & "    "))
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ' The tracking block is added after the form, so it renders outside the form element but
        ' inside the body.
        Dim trackingBlock As RadCodeBlock = __BuildControlTrackCodeUsage3()
        parser.AddParsedSubObject(trackingBlock)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, before this page adds any controls of its own.
        MyBase.FrameworkInitialize()
        ' The resource pointer has to be set before the tree is built, because the resource-based
        ' literal in the layout reads from it.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        ' The file dependencies are registered so that a change to a listed file invalidates the
        ' compiled page.
        AddWrappedFileDependencies(__fileDependencies)
        ' Request validation is switched on for the request collections, so suspicious form, query
        ' or cookie input raises an error when first read.
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' This fixed value is the page type's hash, which the framework mixes into view state
        ' validation. View state posted from a page type with a different value fails to validate.
        Return 1478171641
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' The request is handled entirely by the base page pipeline, which calls
        ' FrameworkInitialize and then the page lifecycle.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
