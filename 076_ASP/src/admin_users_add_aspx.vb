' Builds the full server-side control tree for an admin page that adds a user. The tree holds a
' head with a stylesheet and scripts, then a form containing Telerik script and AJAX managers and
' one main AJAX panel. Inside that panel a two-tab strip drives a multipage: the first view
' collects user details, and the second holds a group filter, a search-result list, grant and
' revoke arrows and an assigned-group list. Each control comes from its own builder function,
' which also stores it in the matching base-class field, and every parent calls its builders in
' render order. Shared fields hold the string resource and file dependencies, loaded once by the
' constructor. FrameworkInitialize must point the page at that resource before the tree is built,
' because several static HTML chunks are cut from it by offset and length.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' Fills the fields of the code-behind base class admin_users_add as it builds each control.
    ''' This class only creates controls and sets their properties; it attaches no event handlers of
    ''' its own.
    ''' </summary>
    Public Class admin_users_add_aspx
        Inherits Global.admin_users_add

        ''' <summary>
        ''' Guards the one-time setup of the two shared fields below. Once it is True, later page
        ''' instances skip the resource read and the dependency wrapping in the constructor.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the page's string resource, read once and shared by every instance.
        ''' FrameworkInitialize hands it to SetStringResourcePointer so that
        ''' CreateResourceBasedLiteralControl can cut HTML slices out of it.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped form of the markup and code-behind file paths. It is registered on every request
        ''' in FrameworkInitialize, so the page is tied to both files as dependencies.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, outside the one-time block, because the virtual path is
            ' per-instance state while the resource and dependency list are shared.
            Me.AppRelativeVirtualPath = "~/admin/users/add.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' VB arrays are declared by upper bound, so dependencies(1) has two slots: index 0
                ' for the markup file and index 1 for its code-behind.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/users/add.aspx"
                dependencies(1) = "~/admin/users/add.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                ' Set only after both shared fields are filled, so within this run the flag never
                ' reads True while either field is still Nothing.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of Page_Load-style methods by name. Any page
        ''' event handling must therefore be attached explicitly, for example with Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' The ~ prefix is resolved against the application root when the link renders, so the
            ' stylesheet is found whichever folder the page sits in.
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type are not typed HtmlLink properties, so they are written as raw
            ' attributes through IAttributeAccessor and render exactly as given.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            ' The title element starts empty; no text or child is added to it here.
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            Dim ctrl As New Literal()
            ' The base-class field is assigned before any property is set, so the field and the
            ' tree share one instance. Whatever Text this literal is given renders verbatim inside
            ' the head.
            litHead = ctrl
            ctrl.ID = "litHead"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The constructor argument is the tag name, so this renders as a head element that
            ' code reaches through Head1.
            Dim ctrl As New HtmlHead("head")
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As HtmlLink = __BuildControl__control2()
            Dim title As HtmlTitle
            Dim headLiteral As Literal
            Dim parser As IParserAccessor = ctrl
            ' AddParsedSubObject appends children in call order, and that order is the render
            ' order: stylesheet link, then the two script tags, then title, then the litHead
            ' literal.
            parser.AddParsedSubObject(link)
            ' These script paths start with / and are not resolved like ~ paths, so they are sent
            ' exactly as written; jQuery is emitted before the second library script.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf & "    "))
            title = __BuildControl__control3()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As RadScriptManager
            Dim ctrl As New RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so 3600 allows a partial postback up to one hour
            ' before the client stops waiting.
            ctrl.AsyncPostBackTimeout = 3600
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            RadAjaxManager1 = ctrl
            ' The theme skin is applied before ID and other properties, so values set explicitly
            ' afterwards override anything the stylesheet theme supplies. Every skinned control
            ' below follows the same order.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Unlike the script manager's typed property, this timeout is set through
            ' IAttributeAccessor, so the control receives it only as the attribute text "3600" and
            ' not as a typed value.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As Image
            Dim ctrl As New Image()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ctrl.ImageAlign = ImageAlign.TextTop
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLocalAccountsAlert() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            LocalAccountsAlert = ctrl
            ctrl.ID = "LocalAccountsAlert"
            ' Starts hidden. While Visible is False, neither the span nor its icon and resource
            ' text render, so LocalAccountsAlert.Visible must be set to True elsewhere for the
            ' note to appear.
            ctrl.Visible = False
            Dim infoImage As Image
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            infoImage = __BuildControl__control4()
            parser.AddParsedSubObject(infoImage)
            ' Takes 288 characters starting at offset 0 of the shared string resource, and the
            ' last argument marks the slice as ASCII-only. The next slice, in DetailsPage, begins
            ' at 288, so the slices follow each other end to end.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 288, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As RadTab
            Dim ctrl As New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "User Details"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As RadTab
            Dim ctrl As New RadTab()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Local Security Groups"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(__ctrl As RadTabCollection)
            Dim detailsTab As RadTab = __BuildControl__control6()
            __ctrl.Add(detailsTab)
            Dim groupsTab As RadTab = __BuildControl__control7()
            __ctrl.Add(groupsTab)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As RadTabStrip
            Dim ctrl As New RadTabStrip()
            RadTabStrip1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadTabStrip1"
            ctrl.Orientation = TabStripOrientation.HorizontalTop
            ctrl.Width = New Unit(697.0R, UnitType.Pixel)
            ' Both the strip and RadMultiPage1 start at index 0, so the details tab and the
            ' details view open together.
            ctrl.SelectedIndex = 0
            ' Links the strip to the multipage by ID, and tabs pair with page views by index, so
            ' selecting tab 1 shows RadPageView1. Reordering the tabs without reordering the page
            ' views would show the wrong pane.
            ctrl.MultiPageID = "RadMultiPage1"
            ctrl.Skin = "Metro"
            ' Switching tabs does not run the required-field validators, so an admin can move to
            ' the groups tab before filling in UserID, First Name or Password.
            ctrl.CausesValidation = False
            __BuildControl__control5(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel2() As Label
            Dim ctrl As New Label()
            Label2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.Text = "AD Domain"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlADDomainComboBox() As RadComboBox
            Dim ctrl As New RadComboBox()
            ADDomainComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ADDomainComboBox"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(420.0R, UnitType.Pixel)
            ' Choosing a domain posts back at once. Because CausesValidation is False on the next
            ' line, that postback skips the required-field checks, and an empty form does not
            ' block it.
            ctrl.AutoPostBack = True
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAD_UI1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            ' The domain label and combo sit inside this server-side span with its own field, so
            ' the whole table can be shown or hidden by changing one control.
            AD_UI1 = ctrl
            ctrl.ID = "AD_UI1"
            Dim domainLabel As Label
            Dim domainCombo As RadComboBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 125px;"">"))
            domainLabel = __BuildControlLabel2()
            parser.AddParsedSubObject(domainLabel)
            ' The asterisk is static markup styled by the requiredField class and enforces
            ' nothing. Only the RequiredFieldValidators built for MainPanel check input, and only
            ' for the fields they name.
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px;"">"))
            domainCombo = __BuildControlADDomainComboBox()
            parser.AddParsedSubObject(domainCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel5() As Label
            Dim ctrl As New Label()
            Label5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.Text = "UserID"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserID() As TextBox
            Dim ctrl As New TextBox()
            UserID = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UserID"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ' MaxLength renders as the browser maxlength attribute. The limits are 100 for UserID,
            ' Email and Password, 50 for the name fields and the filter box, and 300 for
            ' Department and Office.
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel1() As Label
            Dim ctrl As New Label()
            Label1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label1"
            ctrl.Text = "First Name"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlFirstName() As TextBox
            Dim ctrl As New TextBox()
            FirstName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "FirstName"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel3() As Label
            Dim ctrl As New Label()
            Label3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ctrl.Text = "Surname"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSurname() As TextBox
            Dim ctrl As New TextBox()
            Surname = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Surname"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim ctrl As New Label()
            Label4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label4"
            ctrl.Text = "Email Address"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlEmailAddress() As TextBox
            Dim ctrl As New TextBox()
            EmailAddress = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EmailAddress"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel8() As Label
            Dim ctrl As New Label()
            Label8 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label8"
            ctrl.Text = "Department"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDepartment() As TextBox
            Dim ctrl As New TextBox()
            Department = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Department"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 300
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel9() As Label
            Dim ctrl As New Label()
            Label9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label9"
            ctrl.Text = "Office"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlOffice() As TextBox
            Dim ctrl As New TextBox()
            Office = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Office"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 300
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel7() As Label
            Dim ctrl As New Label()
            Label7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label7"
            ctrl.Text = "Locale (Date Format)"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLocaleComboBox() As RadComboBox
            Dim ctrl As New RadComboBox()
            LocaleComboBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "LocaleComboBox"
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(420.0R, UnitType.Pixel)
            ' MaxHeight 300 caps the drop-down height so a long locale list scrolls inside it.
            ' Sort Ascending orders entries by their text, whatever order they are added in.
            ctrl.MaxHeight = New Unit(300.0R, UnitType.Pixel)
            ctrl.Sort = RadComboBoxSort.Ascending
            ' The style attribute is written raw, so the padding renders exactly as given
            ' alongside any inline style the combo emits itself.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel6() As Label
            Dim ctrl As New Label()
            Label6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label6"
            ctrl.Text = "Password"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As TextBox
            Dim ctrl As New TextBox()
            Password = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password"
            ctrl.Width = New Unit(415.0R, UnitType.Pixel)
            ctrl.MaxLength = 100
            ' In Password mode the text box does not write its value back into the page. Any
            ' postback, such as a domain change, therefore leaves this box empty, and the password
            ' must be typed again.
            ctrl.TextMode = TextBoxMode.Password
            ' The typed AutoCompleteType and the raw autocomplete=off attribute on the next line
            ' are both set, asking the browser not to fill in or remember this field.
            ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAD_UI2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            ' Like AD_UI1, this span groups the password row so it can be toggled as one unit.
            ' Password_RequiredFieldValidator targets the text box inside it.
            AD_UI2 = ctrl
            ctrl.ID = "AD_UI2"
            Dim passwordLabel As Label
            Dim passwordBox As TextBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""height: 25px; width: 125px; vertical-align: top;"">"))
            passwordLabel = __BuildControlLabel6()
            parser.AddParsedSubObject(passwordLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span></td>" & vbCrLf & "                                <td style=""height: 25px; vertical-align: top;"">"))
            passwordBox = __BuildControlPassword()
            parser.AddParsedSubObject(passwordBox)
            parser.AddParsedSubObject(New LiteralControl("<br />" & vbCrLf & "                                    User will be asked to reset their Password once logged in." & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDetailsPage() As RadPageView
            Dim ctrl As New RadPageView()
            DetailsPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DetailsPage"
            Dim domainSpan As HtmlGenericControl
            Dim departmentLabel As Label
            Dim departmentBox As TextBox
            Dim officeLabel As Label
            Dim officeBox As TextBox
            Dim localeLabel As Label
            Dim localeCombo As RadComboBox
            Dim passwordSpan As HtmlGenericControl
            Dim userIdLabel As Label
            Dim userIdBox As TextBox
            Dim firstNameLabel As Label
            Dim firstNameBox As TextBox
            Dim surnameLabel As Label
            Dim surnameBox As TextBox
            Dim emailLabel As Label
            Dim emailBox As TextBox
            Dim parser As IParserAccessor = ctrl
            ' Slice at offset 288 with length 272. It starts where the LocalAccountsAlert slice
            ' ended (0 + 288) and stops at 560, where the groups view's first slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(288, 272, True))
            ' The domain span is added before the main field table, so the domain picker renders
            ' above UserID.
            domainSpan = __BuildControlAD_UI1()
            parser.AddParsedSubObject(domainSpan)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                    <table>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            userIdLabel = __BuildControlLabel5()
            parser.AddParsedSubObject(userIdLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            userIdBox = __BuildControlUserID()
            parser.AddParsedSubObject(userIdBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            firstNameLabel = __BuildControlLabel1()
            parser.AddParsedSubObject(firstNameLabel)
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            firstNameBox = __BuildControlFirstName()
            parser.AddParsedSubObject(firstNameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            surnameLabel = __BuildControlLabel3()
            parser.AddParsedSubObject(surnameLabel)
            ' From Surname onward the rows carry no asterisk and have no validator; only UserID,
            ' First Name and Password are checked.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            surnameBox = __BuildControlSurname()
            parser.AddParsedSubObject(surnameBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            emailLabel = __BuildControlLabel4()
            parser.AddParsedSubObject(emailLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            emailBox = __BuildControlEmailAddress()
            parser.AddParsedSubObject(emailBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            departmentLabel = __BuildControlLabel8()
            parser.AddParsedSubObject(departmentLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            departmentBox = __BuildControlDepartment()
            parser.AddParsedSubObject(departmentBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            officeLabel = __BuildControlLabel9()
            parser.AddParsedSubObject(officeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">"))
            officeBox = __BuildControlOffice()
            parser.AddParsedSubObject(officeBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""height: 25px; width: 125px;"">"))
            localeLabel = __BuildControlLabel7()
            parser.AddParsedSubObject(localeLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px;"">" & vbCrLf & "                                "))
            localeCombo = __BuildControlLocaleComboBox()
            parser.AddParsedSubObject(localeCombo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    "))
            passwordSpan = __BuildControlAD_UI2()
            parser.AddParsedSubObject(passwordSpan)
            ' Closes td, tr, table and div tags that no literal in this method opens. Their
            ' openings come earlier in the page output, so any edit to the opening markup must be
            ' matched here to keep the HTML balanced.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                </tr>" & vbCrLf & "                </table>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & vbCrLf & "        </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabel10() As Label
            Dim ctrl As New Label()
            Label10 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label10"
            ctrl.Text = "Filter Groups :"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchTextBox() As TextBox
            Dim ctrl As New TextBox()
            SearchTextBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchTextBox"
            ctrl.Width = New Unit(250.0R, UnitType.Pixel)
            ctrl.MaxLength = 50
            ' Pressing Enter (keyCode 13) clicks the element whose client id is SearchButton, then
            ' returns false so the browser's default submit does not also fire. This only works
            ' while SearchButton renders with exactly that id.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeydown", "if (event.keyCode == 13) { document.getElementById('SearchButton').click(); return false; }")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton() As ImageButton
            Dim ctrl As New ImageButton()
            SearchButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchButton"
            ' Search posts back without validation. Its image path on the next line starts with /
            ' and is used as written, unlike the ~ paths on the other images.
            ctrl.CausesValidation = False
            ctrl.ImageUrl = "/images/search.gif"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchResultsListBox() As RadListBox
            Dim ctrl As New RadListBox()
            SearchResultsListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SearchResultsListBox"
            ctrl.Height = New Unit(415.0R, UnitType.Pixel)
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ' Multiple selection lets several groups be picked at once, and items are sorted by
            ' text in ascending order. AddSecurityGroupListBox uses the same size, selection mode
            ' and sort, so the two lists line up side by side.
            ctrl.SelectionMode = ListBoxSelectionMode.Multiple
            ctrl.Sort = RadListBoxSort.Ascending
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel1() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            ' Wrapping the list in its own AJAX panel lets it be refreshed by a partial postback
            ' without reloading the rest of the page.
            RadAjaxPanel1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel1"
            Dim resultsList As RadListBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                            "))
            resultsList = __BuildControlSearchResultsListBox()
            parser.AddParsedSubObject(resultsList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGrantButton() As RadButton
            Dim ctrl As New RadButton()
            GrantButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "GrantButton"
            ctrl.Width = New Unit(30.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ' The arrow text shows direction between the two lists: >> here and << on RevokeButton
            ' below it. Both post back without validation.
            ctrl.Text = ">>"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRevokeButton() As RadButton
            Dim ctrl As New RadButton()
            RevokeButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RevokeButton"
            ctrl.Width = New Unit(30.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.Text = "<<"
            ctrl.CausesValidation = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAddSecurityGroupListBox() As RadListBox
            Dim ctrl As New RadListBox()
            AddSecurityGroupListBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AddSecurityGroupListBox"
            ctrl.Height = New Unit(415.0R, UnitType.Pixel)
            ctrl.Width = New Unit(300.0R, UnitType.Pixel)
            ctrl.Skin = "Metro"
            ctrl.SelectionMode = ListBoxSelectionMode.Multiple
            ctrl.Sort = RadListBoxSort.Ascending
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxPanel2() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            RadAjaxPanel2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxPanel2"
            Dim groupList As RadListBox
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                        "))
            groupList = __BuildControlAddSecurityGroupListBox()
            parser.AddParsedSubObject(groupList)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadPageView1() As RadPageView
            Dim ctrl As New RadPageView()
            RadPageView1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadPageView1"
            Dim filterLabel As Label
            Dim searchBox As TextBox
            Dim searchImageButton As ImageButton
            Dim resultsPanel As RadAjaxPanel
            Dim grant As RadButton, revoke As RadButton
            Dim groupsPanel As RadAjaxPanel
            Dim parser As IParserAccessor = ctrl
            ' The groups view is pieced together from five resource slices: 560+1040=1600,
            ' 1600+810=2410, 2410+1357=3767, 3767+477=4244, and the last ends at 4244+818=5062.
            ' Each offset must equal the previous offset plus its length, or HTML would be
            ' repeated or lost.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(560, 1040, True))
            filterLabel = __BuildControlLabel10()
            parser.AddParsedSubObject(filterLabel)
            ' These td closers and the &nbsp; continue a table row whose opening comes from the
            ' slice added just before, so this literal and that slice must change together.
            parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                                    <td>" & vbCrLf & "                                                                        "))
            searchBox = __BuildControlSearchTextBox()
            parser.AddParsedSubObject(searchBox)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                    <td>&nbsp;"))
            searchImageButton = __BuildControlSearchButton()
            parser.AddParsedSubObject(searchImageButton)
            ' Slice from 1600 for 810 characters, placed between the search button and the results
            ' panel.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1600, 810, True))
            resultsPanel = __BuildControlRadAjaxPanel1()
            parser.AddParsedSubObject(resultsPanel)
            ' Slice from 2410 for 1357 characters, placed between the results panel and the grant
            ' button.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2410, 1357, True))
            grant = __BuildControlGrantButton()
            parser.AddParsedSubObject(grant)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                                        <br />" & vbCrLf & "                                                                                        "))
            revoke = __BuildControlRevokeButton()
            parser.AddParsedSubObject(revoke)
            ' Slice from 3767 for 477 characters, placed between the revoke button and the
            ' assigned-group panel.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3767, 477, True))
            groupsPanel = __BuildControlRadAjaxPanel2()
            parser.AddParsedSubObject(groupsPanel)
            ' Final slice from 4244 for 818 characters, ending at 5062, after the assigned-group
            ' panel.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4244, 818, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPage1() As RadMultiPage
            Dim ctrl As New RadMultiPage()
            RadMultiPage1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadMultiPage1"
            ' Index 0 shows DetailsPage first, matching the tab strip's SelectedIndex.
            ctrl.SelectedIndex = 0
            Dim detailsView As RadPageView, groupsView As RadPageView
            Dim parser As IParserAccessor
            ctrl.Width = New Unit(695.0R, UnitType.Pixel)
            ctrl.CssClass = "multiPage"
            parser = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        <!-- Beginning of Details Tab -->" & vbCrLf & "        "))
            detailsView = __BuildControlDetailsPage()
            parser.AddParsedSubObject(detailsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Details Tab -->" & vbCrLf & vbCrLf & "          <!-- Beginning of Security Groups Tab -->" & vbCrLf & "        "))
            ' Added second, so it becomes page view index 1 and pairs with the Local Security
            ' Groups tab.
            groupsView = __BuildControlRadPageView1()
            parser.AddParsedSubObject(groupsView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <!-- End of Security Groups Tab -->" & vbCrLf & "      "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveButton() As LinkButton
            Dim ctrl As New LinkButton()
            ' Save does not set CausesValidation, so it keeps the default of True. It runs the
            ' three required-field validators before posting back, and SaveAddButton behaves the
            ' same way.
            SaveButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveButton"
            ctrl.CssClass = "stLink2"
            Dim parser As IParserAccessor = ctrl
            ' The link text is a literal child rather than the Text property, and it renders
            ' inside the anchor.
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSaveAddButton() As LinkButton
            Dim ctrl As New LinkButton()
            SaveAddButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SaveAddButton"
            ctrl.CssClass = "stLink2"
            Dim parser As IParserAccessor = ctrl
            ' Shown as the link text; the & is kept in the literal exactly as written.
            parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCancelButton() As LinkButton
            Dim ctrl As New LinkButton()
            CancelButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "CancelButton"
            ctrl.CssClass = "stLink2"
            ' Cancel sets CausesValidation to False, so it posts back even when required fields
            ' are empty.
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator5"
            ' ControlToValidate is matched by ID string. Renaming the UserID text box means
            ' changing this value too, and the same holds for the FirstName and Password
            ' validators.
            ctrl.ControlToValidate = "UserID"
            ' Display None keeps the message out of the page body, so it reaches the user only
            ' through ValidationSummary1.
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "UserID is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator1"
            ctrl.ControlToValidate = "FirstName"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "First Name is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Password_RequiredFieldValidator = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Password_RequiredFieldValidator"
            ctrl.ControlToValidate = "Password"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Password is a required field"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlValidationSummary1() As ValidationSummary
            Dim ctrl As New ValidationSummary()
            ValidationSummary1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ValidationSummary1"
            ctrl.Height = New Unit(67.0R, UnitType.Pixel)
            ' ShowMessageBox True with ShowSummary False means failed validation shows a
            ' client-side alert listing each ErrorMessage, and nothing is written into the page.
            ' With Display None on the validators, this alert is the only feedback.
            ctrl.ShowMessageBox = True
            ctrl.ShowSummary = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim ctrl As New RadAjaxPanel()
            MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim titleImage As Image
            Dim passwordValidator As RequiredFieldValidator
            Dim summary As ValidationSummary
            Dim alertSpan As HtmlGenericControl
            Dim tabStrip As RadTabStrip
            Dim multiPage As RadMultiPage
            Dim save As LinkButton, saveAdd As LinkButton, cancel As LinkButton
            Dim userIdValidator As RequiredFieldValidator, firstNameValidator As RequiredFieldValidator
            Dim parser As IParserAccessor
            ' Full width and height together with overflow auto make this panel fill its container
            ' and scroll its own content.
            ctrl.Width = New Unit(100.0R, UnitType.Percentage)
            ctrl.Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            parser = ctrl
            ' Opens the inner and padding containers and the title div; the closing literal at the
            ' end of this method closes the inner and padding containers.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
            titleImage = __BuildControlImage2()
            parser.AddParsedSubObject(titleImage)
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Add New User</div> " & vbCrLf & "    <div class=""line"" style=""width: 150px;""></div>  " & vbCrLf & vbCrLf & "    To grant a new user access to Passwordstate, please fill in the details below.<br /><br />" & vbCrLf & "    "))
            alertSpan = __BuildControlLocalAccountsAlert()
            parser.AddParsedSubObject(alertSpan)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStrip1()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "    "))
            multiPage = __BuildControlRadMultiPage1()
            parser.AddParsedSubObject(multiPage)
            ' The action links sit in a right-aligned row below the multipage and render in the
            ' order Save, Save & Add Another, Cancel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "         <table style=""width: 700px; padding-top: 8px;"">" & vbCrLf & "              <tr>" & vbCrLf & "                  <td align=""right"">" & vbCrLf & "                    "))
            save = __BuildControlSaveButton()
            parser.AddParsedSubObject(save)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            saveAdd = __BuildControlSaveAddButton()
            parser.AddParsedSubObject(saveAdd)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            cancel = __BuildControlCancelButton()
            parser.AddParsedSubObject(cancel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </td></tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
            ' The validators render no visible text because their Display is None, so their place
            ' after the buttons does not change the layout.
            userIdValidator = __BuildControlRequiredFieldValidator5()
            parser.AddParsedSubObject(userIdValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            firstNameValidator = __BuildControlRequiredFieldValidator1()
            parser.AddParsedSubObject(firstNameValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            passwordValidator = __BuildControlPassword_RequiredFieldValidator()
            parser.AddParsedSubObject(passwordValidator)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            summary = __BuildControlValidationSummary1()
            parser.AddParsedSubObject(summary)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            form1 = ctrl
            ctrl.ID = "form1"
            Dim scriptManager As RadScriptManager
            Dim ajaxManager As RadAjaxManager
            Dim mainAjaxPanel As RadAjaxPanel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The script manager is added to the form before any Telerik AJAX control, since those
            ' controls need it earlier in the tree; it must stay first inside the form.
            scriptManager = __BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "         "))
            ajaxManager = __BuildControlRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
            ' MainPanel holds every visible part of the page, and the outerPageContainer div
            ' opened just before wraps it.
            mainAjaxPanel = __BuildControlMainPanel()
            parser.AddParsedSubObject(mainAjaxPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(__ctrl As admin_users_add_aspx)
            ' Always forces the view state to be encrypted, whatever individual controls request.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Runs before any control is built, so culture settings are in place for the whole
            ' tree construction.
            InitializeCulture()
            Dim head As HtmlHead
            Dim form As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            ' Page output starts as literal text with a doctype and the html element. The head and
            ' the form are the only server controls at the top level.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = __BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = __BuildControlform1()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must run before __BuildControlTree, because the resource-based literal controls
            ' inside the tree read through this pointer. Offset 0 means slice offsets count from
            ' the start of the resource.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            ' Registers the shared dependency list for this request, after the tree exists.
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed value ASP.NET uses in view state handling for this page type. Changing it
            ' stops view state from earlier renders of the page from being accepted.
            Return -287177138
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            ' Only forwards to the base class, so the request runs through the standard Page
            ' pipeline unchanged.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
