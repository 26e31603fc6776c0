' Builds a form's control tree for this page class: each __BuildControl function creates one
' control, stores it in the page field of the same name, applies the theme skin, sets its
' properties and returns it. Container builders such as __BuildControlAccountTypeDiv call the
' smaller builders and feed literal HTML and child controls into their div through
' IParserAccessor.AddParsedSubObject, so the order of those calls is the order the markup renders.
' The domain-or-host autocomplete gets a per-item template from __BuildControl__control171, whose
' bound text is filled by __DataBind__control173 during data binding. The checkboxes and the
' account-type combo box post back when changed, and client-side behaviour is attached through
' named script handlers.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    ''' <summary>
    ''' Assigns the new checkbox to the page field before configuring it, so page code that reads
    ''' PasswordResetEnabled works with the same instance that ends up in the tree.
    ''' ApplyStyleSheetSkin runs first, so the properties set after it win over any skin values.
    ''' AutoPostBack makes each tick or untick submit the form, and the box starts unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetEnabled() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.PasswordResetEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordResetEnabled"
        ctrl.AutoPostBack = True
        ctrl.Checked = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Follows the same pattern as the reset checkbox: it is stored in HeartbeatEnabled, skinned
    ''' first, posts back on every change and starts unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHeartbeatEnabled() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        Me.HeartbeatEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HeartbeatEnabled"
        ctrl.AutoPostBack = True
        ctrl.Checked = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds a fixed 30px-high row: a 140px floated label cell holding the label from
    ''' __BuildControlLabel5, then the reset and heartbeat checkboxes, each followed by its caption
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.PasswordResetDiv = ctrl
        ctrl.ID = "PasswordResetDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim label As Label
        Dim resetCheckBox As CheckBox
        Dim heartbeatCheckBox As CheckBox
        Dim parser As IParserAccessor = ctrl
        ' The literal opens the label cell and the next literal closes it, so the two must stay
        ' paired around the label to keep the HTML balanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        label = Me.__BuildControlLabel5()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                "))
        ' Children render in the order they are added: reset checkbox, its caption, heartbeat
        ' checkbox, its caption.
        resetCheckBox = Me.__BuildControlPasswordResetEnabled()
        parser.AddParsedSubObject(resetCheckBox)
        parser.AddParsedSubObject(New LiteralControl(" Enabled for Resets&nbsp;&nbsp;"))
        heartbeatCheckBox = Me.__BuildControlHeartbeatEnabled()
        parser.AddParsedSubObject(heartbeatCheckBox)
        parser.AddParsedSubObject(New LiteralControl(" Enabled for Heartbeat&nbsp;" & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the account-type row. Skinning comes first, so the Text set here overrides any
    ''' skin text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As Label
        Dim ctrl As Label = New Label()
        Me.Label14 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label14"
        ctrl.Text = "Account Type"
        Return ctrl
    End Function

    ''' <summary>
    ''' A span with class requiredField holding "*" marks the field as required. It is kept in
    ''' AccountType_Required so page code can reach the marker on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountType_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.AccountType_Required = ctrl
        ctrl.ID = "AccountType_Required"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts hidden and aligned to the middle of the text line. It renders nothing until some
    ''' other code sets Visible to True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNodeImage() As Image
        Dim ctrl As Image = New Image()
        Me.NodeImage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NodeImage"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.Visible = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box 414px wide with a dropdown capped at 220px. The list is filtered by substring
    ''' (Contains), the first match is not auto-highlighted and typing free text is refused, so only
    ''' listed items can be picked. Each change posts back, but CausesValidation False means that
    ''' postback does not run the page validators. The OnClient* strings name script functions the
    ''' page must define.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImageComboBox() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        Me.ImageComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ImageComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.AutoPostBack = True
        ctrl.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        ctrl.CausesValidation = False
        ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ctrl.AllowCustomText = False
        ctrl.MarkFirstMatch = False
        ctrl.OnClientFocus = "OnClientFocus"
        ctrl.OnClientItemsRequested = "onItemsRequested"
        ctrl.OnClientDropDownClosing = "onDropDownClosing"
        Return ctrl
    End Function

    ''' <summary>
    ''' Account-type row: a 140px label cell holding the caption and required marker, then a floated
    ''' cell holding the hidden NodeImage ahead of the combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAccountTypeDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.AccountTypeDiv = ctrl
        ctrl.ID = "AccountTypeDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim image As Image
        Dim comboBox As Telerik.Web.UI.RadComboBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        label = Me.__BuildControlLabel14()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlAccountType_Required()
        parser.AddParsedSubObject(required)
        ' This one literal closes the label cell and opens the input cell, so it must stay between
        ' the marker and the image.
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">" & vbCrLf & "                    "))
        image = Me.__BuildControlNodeImage()
        parser.AddParsedSubObject(image)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        comboBox = Me.__BuildControlImageComboBox()
        parser.AddParsedSubObject(comboBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                 </div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the domain-or-host row. Its Text overrides any skin value because it is set
    ''' after ApplyStyleSheetSkin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainHostLabel() As Label
        Dim ctrl As Label = New Label()
        Me.DomainHostLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainHostLabel"
        ctrl.Text = "Domain or Host"
        Return ctrl
    End Function

    ''' <summary>
    ''' Required-field marker for the domain-or-host row, built the same way as the other "*" spans
    ''' but stored in Span1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSpan1() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.Span1 = ctrl
        ctrl.ID = "Span1"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Icon shown inside every dropdown item, so it is not stored in a page field. TemplateControl
    ''' is set to the page because it lives inside a template. Its fixed ID "DomainHostImage"
    ''' repeats for each item, and the item's naming container keeps the rendered IDs distinct. The
    ''' margin-bottom of -3px lowers the 12x12 icon to line up with the item text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Image
        Dim ctrl As Image = New Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DomainHostImage"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-hosts-12.png"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 12px; height: 12px; margin-bottom: -3px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' A DataBoundLiteralControl(2, 1) holds two static strings and one bound slot, rendered as
    ''' static 0, bound 0, static 1. That places the item's text between a leading non-breaking
    ''' space and the trailing whitespace. The text is only filled when DataBinding fires and runs
    ''' __DataBind__control173.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As DataBoundLiteralControl
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "&nbsp;" & vbCrLf & "                                 ")
        ctrl.SetStaticString(1, vbCrLf & "                             ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control173
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs once per dropdown item during data binding. It treats the literal's BindingContainer as
    ''' the autocomplete item and reads that item's DomainOrHost value. The value is HTML-encoded
    ''' before it goes into bound slot 0, so a value of a&lt;b renders as a&amp;lt;b and not as
    ''' markup. The DirectCast throws if the literal is ever placed outside an autocomplete dropdown
    ''' item.
    ''' </summary>
    Public Sub __DataBind__control173(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As Telerik.Web.UI.AutoCompleteBox.DropDownItem
        Dim target As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        container = DirectCast(target.BindingContainer, Telerik.Web.UI.AutoCompleteBox.DropDownItem)
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost")), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template body invoked for each dropdown item, with __ctrl being that item's container:
    ''' leading whitespace, then the host icon, then the bound text literal. A fresh icon and
    ''' literal are built on every call, so items do not share controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control171(ByVal __ctrl As Control)
        Dim image As Image
        Dim literal As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                 "))
        image = Me.__BuildControl__control172()
        parser.AddParsedSubObject(image)
        literal = Me.__BuildControl__control173()
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Autocomplete input for picking one domain or host. Each suggestion shows the DomainOrHost
    ''' field, renders through the __BuildControl__control171 template, and carries the ID field as
    ''' its value. At most 50 results are listed. AllowCustomEntry False together with
    ''' single-selection token input means the user ends with at most one token drawn from the
    ''' suggestions. Input and dropdown are both 414px so the list lines up under the box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainOrHost() As Telerik.Web.UI.RadAutoCompleteBox
        Dim ctrl As Telerik.Web.UI.RadAutoCompleteBox = New Telerik.Web.UI.RadAutoCompleteBox()
        Me.DomainOrHost = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.DropDownItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control171))
        ctrl.ID = "DomainOrHost"
        ctrl.Width = New Unit(414.0R, UnitType.Pixel)
        ctrl.DropDownWidth = New Unit(414.0R, UnitType.Pixel)
        ctrl.Skin = "Metro"
        ctrl.MaxResultCount = 50
        ctrl.ShowLoadingIcon = False
        ' Set as a raw attribute through IAttributeAccessor rather than as a typed property.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("DropDownSettings-CssClass", "SearchWordWrap")
        ctrl.DataTextField = "DomainOrHost"
        ctrl.DataValueField = "ID"
        ctrl.AllowCustomEntry = False
        ctrl.InputType = Telerik.Web.UI.RadAutoCompleteInputType.Token
        ctrl.TextSettings.SelectionMode = Telerik.Web.UI.RadAutoCompleteSelectionMode.Single
        ctrl.OnClientLoad = "onLoad"
        Return ctrl
    End Function

    ''' <summary>
    ''' Search glyph stored in SearchButtonIcon. The relative offsets move it up 18px and in 7px
    ''' from the right, so it is drawn back over the preceding input instead of on a line of its
    ''' own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchButtonIcon() As Image
        Dim ctrl As Image = New Image()
        Me.SearchButtonIcon = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SearchButtonIcon"
        ctrl.BorderStyle = BorderStyle.None
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/grey-search-16.png"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; position: relative; top: -18px; right: 7px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Domain-or-host row laid out as a one-row table: a 140px label cell aligned to text-top, then
    ''' a 418px cell holding the autocomplete with the search icon after it. The icon must be added
    ''' after the autocomplete for its negative top offset to land on the box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDomainHostDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.DomainHostDiv = ctrl
        ctrl.ID = "DomainHostDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim autoComplete As Telerik.Web.UI.RadAutoCompleteBox
        Dim icon As Image
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px; vertical-align: text-top;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">"))
        label = Me.__BuildControlDomainHostLabel()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlSpan1()
        parser.AddParsedSubObject(required)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        "))
        autoComplete = Me.__BuildControlDomainOrHost()
        parser.AddParsedSubObject(autoComplete)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                        "))
        icon = Me.__BuildControlSearchButtonIcon()
        parser.AddParsedSubObject(icon)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the user-name row, skinned first and then given its text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameLabel() As Label
        Dim ctrl As Label = New Label()
        Me.UserNameLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameLabel"
        ctrl.Text = "UserName"
        Return ctrl
    End Function

    ''' <summary>
    ''' Required "*" marker for the user name, reachable through UserName_Required.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.UserName_Required = ctrl
        ctrl.ID = "UserName_Required"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Single-line user-name input, 410px wide and limited to 255 characters in the browser.
    ''' AutoPostBack False means typing here never submits the form by itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserName() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.UserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserName"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.MaxLength = 255
        ctrl.AutoPostBack = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Copy-to-clipboard button for the user name. clipValue starts empty. The commandargument
    ''' pairs the target ID UserName with a second segment after the ¿ character, so keep that
    ''' separator if the target ID changes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard2() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard2 = ctrl
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 1px; margin-top: 2px;")
        ctrl.ID = "CopyClipboard2"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("title", "Copy UserName to clipboard")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("commandargument", "UserName¿Filler_So_Split_Works_In_Clipboard.min.js")
        Return ctrl
    End Function

    ''' <summary>
    ''' User-name row as a table: 140px label cell, 418px cell holding the floated text box, then a
    ''' third cell for the copy button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUserNameDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.UserNameDiv = ctrl
        ctrl.ID = "UserNameDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim textBox As TextBox
        Dim clipboard As HtmlGenericControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 140px;"">" & vbCrLf & "                        <div style=""float: left; width: 140px;"">"))
        label = Me.__BuildControlUserNameLabel()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlUserName_Required()
        parser.AddParsedSubObject(required)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td style=""width: 418px;"">" & vbCrLf & "                        <div style=""float: left;"">"))
        textBox = Me.__BuildControlUserName()
        parser.AddParsedSubObject(textBox)
        ' The tabs are only whitespace inside the third cell. The literal itself is needed because
        ' it closes the input cell and opens the copy-button cell.
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "    " & vbTab & vbTab & vbTab & vbTab & vbTab))
        clipboard = Me.__BuildControlCopyClipboard2()
        parser.AddParsedSubObject(clipboard)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & "                </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the description row. Its Text is set after skinning, so it takes precedence over
    ''' the skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Label
        Dim ctrl As Label = New Label()
        Me.Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Text = "Description"
        Return ctrl
    End Function

    ''' <summary>
    ''' Required "*" marker for the description, stored in Description_Required.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.Description_Required = ctrl
        ctrl.ID = "Description_Required"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Description input, 410px wide and capped at 255 characters, matching the user-name box. No
    ''' AutoPostBack is set, so it keeps the default of not posting back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.Description = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Description"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.MaxLength = 255
        Return ctrl
    End Function

    ''' <summary>
    ''' Description row built with floated divs rather than a table: a 140px label block with
    ''' marker, then the text box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescriptionDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.DescriptionDiv = ctrl
        ctrl.ID = "DescriptionDiv"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px;")
        Dim label As Label
        Dim required As HtmlGenericControl
        Dim textBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div style=""float: left; width: 140px;"">"))
        label = Me.__BuildControlLabel10()
        parser.AddParsedSubObject(label)
        required = Me.__BuildControlDescription_Required()
        parser.AddParsedSubObject(required)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                <div style=""float: left;"">"))
        textBox = Me.__BuildControlDescription()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the first generic field, set after the skin so it overrides it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Label() As Label
        Dim ctrl As Label = New Label()
        Me.GenericField1Label = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Label"
        ctrl.Text = "Generic Field 1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Required "*" marker for the first generic field, stored in GenericField1_Required.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Required() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("span")
        Me.GenericField1_Required = ctrl
        ctrl.ID = "GenericField1_Required"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("*"))
        Return ctrl
    End Function

    ''' <summary>
    ''' Plain single-line input for the first generic field. Unlike the user name and description,
    ''' it sets no MaxLength, so length is not limited in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the single-line generic input in its own div stored in GenericField1TextDiv. That
    ''' gives this variant of the field a container of its own, separate from the free-text and
    ''' password variants.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1TextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField1TextDiv = ctrl
        ctrl.ID = "GenericField1TextDiv"
        Dim textBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textBox = Me.__BuildControlGenericField1()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Multi-line variant of the first generic field, rendered as a textarea. It is 408px wide
    ''' rather than 410px and 75px high with 5 rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FreeText() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField1FreeText = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FreeText"
        ctrl.Width = New Unit(408.0R, UnitType.Pixel)
        ctrl.Height = New Unit(75.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.MultiLine
        ctrl.Rows = 5
        Return ctrl
    End Function

    ''' <summary>
    ''' Wrapper div for the multi-line variant, stored in GenericField1FreeTextDiv and built like
    ''' GenericField1TextDiv.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FreeTextDiv() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.GenericField1FreeTextDiv = ctrl
        ctrl.ID = "GenericField1FreeTextDiv"
        Dim textBox As TextBox
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textBox = Me.__BuildControlGenericField1FreeText()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Password-mode variant of the first generic field, so the browser masks the characters typed.
    ''' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute both ask the browser
    ''' not to offer saved entries. The floatLeft class lets the copy button sit beside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1Password() As TextBox
        Dim ctrl As TextBox = New TextBox()
        Me.GenericField1Password = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1Password"
        ctrl.Width = New Unit(410.0R, UnitType.Pixel)
        ctrl.TextMode = TextBoxMode.Password
        ctrl.CssClass = "floatLeft"
        ctrl.AutoCompleteType = AutoCompleteType.Disabled
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' Copy button for the password variant. passwordvalue and clipValue both start empty. The
    ''' commandargument names GenericField1Password before the ¿ separator, tying the button to that
    ''' text box. Its left margin is 4px rather than the user-name button's 1px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyClipboard3() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.CopyClipboard3 = ctrl
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "multiple")
        ctrl.ID = "CopyClipboard3"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("passwordvalue", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("title", "Copy to clipboard")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("clipValue", "")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("commandargument", "GenericField1Password¿Filler_So_Split_Works_In_Clipboard.min.js")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 4px; margin-top: 2px;")
        Return ctrl
    End Function
End Class
End Namespace
