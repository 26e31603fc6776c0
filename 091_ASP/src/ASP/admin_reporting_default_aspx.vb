' Builds the reporting page's control tree in code. The head gets a stylesheet, scripts and an
' empty title. The form gets script and Ajax managers, a resource-backed script block, a hidden
' role notice, a radio list of eleven report names and a Run Report link button.
' FrameworkInitialize drives everything: it points the page at the shared string resource, then
' BuildControlTree calls each BuildControl function in document order, adding each returned
' control or markup literal to its parent through IParserAccessor. Each named control is also
' assigned to the matching inherited field so the base page class can reach it. The resource and
' file dependencies are loaded once and shared by all later instances.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' Page class served for ~/admin/reporting/Default.aspx; it extends admin_reporting_default and
    ''' fills that type's control fields while it builds the tree.
    ''' </summary>
    Public Class admin_reporting_default_aspx
        Inherits Global.admin_reporting_default

        ''' <summary>
        ''' Becomes True once the first instance has loaded stringResource and fileDependencies;
        ''' being Shared, it then stays True for every later instance in the application domain.
        ''' </summary>
        Private Shared initialized As Boolean
        ''' <summary>
        ''' Holds the long static markup blocks; FrameworkInitialize hands it to
        ''' SetStringResourcePointer so CreateResourceBasedLiteralControl can cut slices from it by
        ''' offset and length.
        ''' </summary>
        Private Shared stringResource As Object
        ''' <summary>
        ''' Wrapped list of the .aspx and .vb paths, registered on each response by
        ''' FrameworkInitialize so a change to either file invalidates cached output for this page.
        ''' </summary>
        Private Shared fileDependencies As Object

        ''' <summary>
        ''' The virtual path is set on every instance, but reading the resource and wrapping the
        ''' dependencies happen only when initialized is still False.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/reporting/Default.aspx"
            If Not initialized Then
                stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives exactly two slots, one for each file path assigned
                ' below.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/reporting/Default.aspx"
                dependencies(1) = "~/admin/reporting/default.aspx.vb"
                fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set only after both shared fields are filled, so later instances skip straight
                ' past this block.
                initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by method name such as Page_Load,
        ''' so base-class handlers run only if attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Href keeps the app-relative ~ form, which HtmlLink resolves against the application path
        ''' when it renders; rel and type go through IAttributeAccessor because HtmlLink has no
        ''' typed properties for them.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        ''' <summary>
        ''' Returns an empty title, so any title text must be set on the control at run time.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        ''' <summary>
        ''' The literal starts empty, so whatever it renders in the head comes from code that sets
        ''' litHead afterwards.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControllitHead() As Literal
            Dim literal As New Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        ''' <summary>
        ''' The order of AddParsedSubObject calls is the render order: stylesheet link, jQuery and
        ''' library script tags, title, litHead, then an inline style for the .style7 class. Because
        ''' the script tags come before litHead, markup written into litHead appears after both
        ''' libraries in the head.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = BuildControlStylesheetLink()
            Dim title As HtmlTitle
            Dim literal As Literal
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            ' These script paths are root-absolute rather than ~ paths, so they are emitted
            ' exactly as written.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = BuildControlTitle()
            parser.AddParsedSubObject(title)
            literal = BuildControllitHead()
            parser.AddParsedSubObject(literal)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <style type=""text/css"">" & vbCrLf & "        .style7" & vbCrLf & "        {" & vbCrLf & "            width: 22px;" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf))
            Return head
        End Function

        ''' <summary>
        ''' AsyncPostBackTimeout is in seconds, so 3600 lets one partial postback run up to an hour
        ''' (3600 / 60 = 60 minutes) before the client request times out.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRadScriptManager1() As RadScriptManager
            Dim manager As New RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            manager.AsyncPostBackTimeout = 3600
            Return manager
        End Function

        ''' <summary>
        ''' Receives the Ajax manager's ClientEvents object and sets none of its handlers, so no
        ''' client-side Ajax events are attached.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildControlClientEvents(ctrl As AjaxClientEvents)
        End Sub

        ''' <summary>
        ''' ApplyStyleSheetSkin runs before ID and the other settings, so those explicit values
        ''' override anything the theme skin supplies. The timeout is set through
        ''' IAttributeAccessor, so it is stored as the string "3600" in the control's attribute
        ''' collection rather than through a typed property.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRadAjaxManager1() As RadAjaxManager
            Dim manager As New RadAjaxManager()
            RadAjaxManager1 = manager
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "RadAjaxManager1"
            DirectCast(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            BuildControlClientEvents(manager.ClientEvents)
            Return manager
        End Function

        ''' <summary>
        ''' The block holds the first 6769 characters of the string resource (offset 0, length
        ''' 6769). Each later resource slice starts where the previous one stops: 6769, then 7221
        ''' (6769 + 452), then 7748 (7221 + 527), ending at 8674 (7748 + 926).
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 6769, True))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Title icon placed at the start of the title div inside the form.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlImage2() As Image
            Dim img As New Image()
            Image2 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image2"
            img.ImageUrl = "~/images/black-reporting-16.png"
            img.ImageAlign = ImageAlign.Baseline
            Return img
        End Function

        ''' <summary>
        ''' Warning icon shown only as part of the RoleRequired notice.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlImage1() As Image
            Dim img As New Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        ''' <summary>
        ''' The notice starts hidden, so neither it nor its icon is rendered unless code sets
        ''' RoleRequired.Visible to True. Its text tells the user that some reports are disabled for
        ''' accounts without the Security Administrator role.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRoleRequired() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            RoleRequired = div
            div.ID = "RoleRequired"
            div.Visible = False
            Dim img As Image
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        "))
            img = BuildControlImage1()
            parser.AddParsedSubObject(img)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        &nbsp;Please note certain reports are disabled on this screen as your account has not been granted the required Security Administrator role." & vbCrLf & "                        <br />" & vbCrLf & "                    "))
            Return div
        End Function

        ''' <summary>
        ''' Text and Value are identical here and in every other report item, so the posted
        ''' selection equals the visible label, and code matching on it must use these exact
        ''' strings. The onclick attribute calls the client function showHideReportDescription
        ''' whenever this choice is clicked.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlItemAuditGeneral() As ListItem
            Dim item As New ListItem()
            item.Text = "Audit Records - General"
            item.Value = "Audit Records - General"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemAuditPasswords() As ListItem
            Dim item As New ListItem()
            item.Text = "Audit Records - Passwords"
            item.Value = "Audit Records - Passwords"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemListPermissions() As ListItem
            Dim item As New ListItem()
            item.Text = "Password List Permissions"
            item.Value = "Password List Permissions"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemLastUpdated() As ListItem
            Dim item As New ListItem()
            item.Text = "Password Last Updated Report"
            item.Value = "Password Last Updated Report"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemReuse() As ListItem
            Dim item As New ListItem()
            item.Text = "Password Reuse Report"
            item.Value = "Password Reuse Report"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemAged() As ListItem
            Dim item As New ListItem()
            item.Text = "Aged Password Report"
            item.Value = "Aged Password Report"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemEnumerated() As ListItem
            Dim item As New ListItem()
            item.Text = "Enumerated Password Permissions"
            item.Value = "Enumerated Password Permissions"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemStrength() As ListItem
            Dim item As New ListItem()
            item.Text = "Password Strength Compliance Report"
            item.Value = "Password Strength Compliance Report"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemSecurityAdmins() As ListItem
            Dim item As New ListItem()
            item.Text = "Security Administrators"
            item.Value = "Security Administrators"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemGroupMembership() As ListItem
            Dim item As New ListItem()
            item.Text = "Security Group Membership"
            item.Value = "Security Group Membership"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function BuildControlItemUserAccounts() As ListItem
            Dim item As New ListItem()
            item.Text = "User Accounts"
            item.Value = "User Accounts"
            DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "showHideReportDescription();")
            Return item
        End Function

        ''' <summary>
        ''' Adds the eleven report items in display order, so their indexes in the list run from 0
        ''' for the general audit report to 10 for user accounts. No item is marked selected, so
        ''' nothing is chosen until the user clicks one.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildControlReportItems(ctrl As ListItemCollection)
            Dim auditGeneral As ListItem = BuildControlItemAuditGeneral()
            ctrl.Add(auditGeneral)
            Dim groupMembership, userAccounts As ListItem
            Dim auditPasswords As ListItem = BuildControlItemAuditPasswords()
            ctrl.Add(auditPasswords)
            Dim listPermissions As ListItem = BuildControlItemListPermissions()
            ctrl.Add(listPermissions)
            Dim lastUpdated As ListItem = BuildControlItemLastUpdated()
            ctrl.Add(lastUpdated)
            Dim reuse As ListItem = BuildControlItemReuse()
            ctrl.Add(reuse)
            Dim aged As ListItem = BuildControlItemAged()
            ctrl.Add(aged)
            Dim enumerated As ListItem = BuildControlItemEnumerated()
            ctrl.Add(enumerated)
            Dim strength As ListItem = BuildControlItemStrength()
            ctrl.Add(strength)
            Dim securityAdmins As ListItem = BuildControlItemSecurityAdmins()
            ctrl.Add(securityAdmins)
            groupMembership = BuildControlItemGroupMembership()
            ctrl.Add(groupMembership)
            userAccounts = BuildControlItemUserAccounts()
            ctrl.Add(userAccounts)
        End Sub

        ''' <summary>
        ''' The skin is applied first, then the ID, then the items; the choices are fixed here
        ''' rather than bound from data.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRadioButtonList1() As RadioButtonList
            Dim list As New RadioButtonList()
            RadioButtonList1 = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "RadioButtonList1"
            BuildControlReportItems(list.Items)
            Return list
        End Function

        ''' <summary>
        ''' CausesValidation False means no page validators run on this postback. OnClientClick
        ''' returns the result of ShowReportLoading, so a False result cancels the postback in the
        ''' browser; any other result lets the click post back.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlRunReportButton() As LinkButton
            Dim button As New LinkButton()
            RunReportButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "RunReportButton"
            button.CssClass = "stLink2"
            button.CausesValidation = False
            button.OnClientClick = "return ShowReportLoading();"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Run Report"))
            Return button
        End Function

        ''' <summary>
        ''' Builds the form in render order: script manager, Ajax manager, code block, container
        ''' divs, title icon, resource markup, role notice, resource markup, report list, resource
        ''' markup, then the Run Report button. The closing literal ends the table cell, row, table
        ''' and the three container divs opened in the markup before it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function BuildControlform1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim codeBlock As RadCodeBlock
            Dim titleImage As Image
            Dim roleDiv As HtmlGenericControl
            Dim reportList As RadioButtonList
            Dim runButton As LinkButton
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     "))
            ' The script manager is added first in the form so it sits ahead of the Ajax manager
            ' and other Ajax controls that depend on it.
            scriptManager = BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      "))
            ajaxManager = BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            codeBlock = BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6769, 452, True))
            roleDiv = BuildControlRoleRequired()
            parser.AddParsedSubObject(roleDiv)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7221, 527, True))
            reportList = BuildControlRadioButtonList1()
            parser.AddParsedSubObject(reportList)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7748, 926, True))
            runButton = BuildControlRunReportButton()
            parser.AddParsedSubObject(runButton)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "             </tr>" & vbCrLf & "        </table>" & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "    "))
            Return form
        End Function

        ''' <summary>
        ''' View-state encryption is forced to Always, so view state is encrypted even if no control
        ''' requests it. InitializeCulture runs before any child control is built, then the doctype
        ''' and opening html tag, head, body with the form and closing tags are added in that order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub BuildControlTree(ctrl As admin_reporting_default_aspx)
            ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf & vbCrLf & vbCrLf))
        End Sub

        ''' <summary>
        ''' SetStringResourcePointer must run before BuildControlTree, because the resource-based
        ''' literals created during the build read their text through that pointer. After the tree
        ''' is built, the file dependencies are attached, and ValidateInput turns on request
        ''' validation so form, query string and cookie values are checked when first read.
        ''' </summary>
        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(stringResource, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(fileDependencies)
            Request.ValidateInput()
        End Sub

        ''' <summary>
        ''' Returns a constant; the page framework uses this type hash code when handling view state
        ''' for this page type.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1831590641
        End Function

        ''' <summary>
        ''' Passes the request straight to the base Page implementation, which runs the full page
        ''' life cycle, starting with FrameworkInitialize above.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
