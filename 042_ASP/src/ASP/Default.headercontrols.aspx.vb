' Builds the server controls for the page's header strip: status notices (maintenance mode, queued
' emails, annual maintenance, pending access requests, trial days, password reset due), an
' active-users counter, the menu show/hide and pin links, a password search box with generator
' controls, and the user name label. Most builders create one control and store it in the page
' field of the same name so code-behind can reach it. Each then sets its ID and attributes, calls
' the builders of its children and appends them with literal markup through
' IParserAccessor.AddParsedSubObject. The order of those AddParsedSubObject calls is the order in
' which the children render. Notices hidden with CSS display:none still reach the browser and can
' be revealed by script, while those with Visible=false are not rendered at all unless server code
' sets Visible to true.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Linq

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Wraps the anchor returned by __BuildControlA5 in literal parentheses inside a div. The div
    ''' renders but starts with display:none, so browser script can show it without a round trip.
    ''' Switching it to Visible=false would keep its markup from reaching the page at all.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMaintenanceModeDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MaintenanceModeDiv = __ctrl
        __ctrl.ID = "MaintenanceModeDiv"
        ' The style string is split across two source lines but joins into one attribute value.
        ' The fixed 150px width is specific to this notice; the other notice divs size to their
        ' content.
        __ctrl.Attributes.Add("style", "float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; " & _
            "padding-top: 9px; display:none;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("("))
        __ctrl2 = Me.__BuildControlA5()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(")"))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text starts empty, so the label renders no visible text until code sets it.
    ''' ApplyStyleSheetSkin runs before the property assignments, so values set here override any
    ''' stylesheet-theme skin for Label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNoEmails() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.NoEmails = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NoEmails"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Child order is a resource-based literal, then the NoEmails label, then a literal that opens
    ''' with a closing anchor tag. The only markup ahead of that closing tag is the resource block,
    ''' so any anchor it closes must open there; keep the two sides balanced when editing either.
    ''' The div starts with display:none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlQueuedEmailsDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.QueuedEmailsDiv = __ctrl
        __ctrl.ID = "QueuedEmailsDiv"
        __ctrl.Attributes.Add("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        ' CreateResourceBasedLiteralControl takes an offset and a size into the page's string
        ' resource, plus a flag that the text is ASCII-only. The literal's text therefore comes
        ' from that resource block rather than from a string in this method.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78625, 289, True))
        __ctrl2 = Me.__BuildControlNoEmails()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</a>&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Empty by default, so the renewal link that contains it shows no text until code fills the
    ''' label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAnnualMaintenanceLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.AnnualMaintenanceLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AnnualMaintenanceLabel"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Target _blank opens the renewal page in a new browser window or tab. The label is the
    ''' anchor's only child, so an empty label leaves a link with nothing visible to click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlmaintenancehref() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.maintenancehref = __ctrl
        __ctrl.HRef = "https://www.vendor.example/renewmaintenance.aspx"
        __ctrl.ID = "maintenancehref"
        __ctrl.Target = "_blank"
        __ctrl.Title = "Click to renew your Annual Maintenance"
        __ctrl.Attributes.Add("style", "color: White; text-decoration: underline;")
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlAnnualMaintenanceLabel()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible=false keeps this div out of the rendered output entirely. Unlike its display:none
    ''' siblings, client script cannot reveal it; server code must set Visible to true during the
    ''' request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAnnualMaintenanceDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.AnnualMaintenanceDiv = __ctrl
        __ctrl.ID = "AnnualMaintenanceDiv"
        __ctrl.Visible = false
        __ctrl.Attributes.Add("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        ' The first literal is split mid-entity across the line continuation. Joined, it reads a
        ' newline, indentation, then "&nbsp;&nbsp;&nbsp;", three non-breaking spaces ahead of the
        ' link. Keep the pieces together when editing.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            &nbsp" & _
                ";&nbsp;&nbsp;"))
        __ctrl2 = Me.__BuildControlmaintenancehref()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Empty by default; it becomes the visible text of the A1 link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPendingAccessRequestsLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.PendingAccessRequestsLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PendingAccessRequestsLabel"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' The href is "#" and the onclick ends with "return false", so the browser runs
    ''' viewPendingAccessRequests without jumping to the page top. The empty Title gives the link no
    ''' tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlA1() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.A1 = __ctrl
        __ctrl.ID = "A1"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "viewPendingAccessRequests(); return false;")
        __ctrl.Title = ""
        __ctrl.Attributes.Add("style", "color: White; text-decoration: underline;")
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlPendingAccessRequestsLabel()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts with display:none, so client script can show it. Renders static "Pending Access
    ''' Requests" text, then the A1 link, then two non-breaking spaces that separate it from the
    ''' next floated notice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPendingAccessRequestsDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PendingAccessRequestsDiv = __ctrl
        __ctrl.ID = "PendingAccessRequestsDiv"
        __ctrl.Attributes.Add("style", "float: left; font-size: 13px; color: White; padding-top: 9px; display: none;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Pending " & _
                "Access Requests" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __ctrl2 = Me.__BuildControlA1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Empty by default; it is the only content of the A3 link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTrialDaysLeft() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.TrialDaysLeft = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TrialDaysLeft"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' The onclick opens the trial information help page through openMyRadWindow with the two
    ''' numeric arguments given. The Title supplies the hover tooltip.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlA3() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.A3 = __ctrl
        __ctrl.ID = "A3"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "openMyRadWindow('/help/trialinformation.aspx',640, 440);")
        __ctrl.Title = "Click to find out information about the Enterprise License trial"
        __ctrl.Attributes.Add("style", "color: White; text-decoration: underline;")
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlTrialDaysLeft()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible is set to true explicitly and no display:none is given. That makes this the only
    ''' notice div in this file that is both rendered and shown from the start.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlTrialDaysLeftDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.TrialDaysLeftDiv = __ctrl
        __ctrl.ID = "TrialDaysLeftDiv"
        __ctrl.Visible = true
        __ctrl.Attributes.Add("style", "float: left; font-size: 13px; color: White; padding-top: 9px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __ctrl2 = Me.__BuildControlA3()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' The label text is the part shown inside the parentheses of the reset reminder. It is empty
    ''' until code sets it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlFormsPasswordRestIn() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.FormsPasswordRestIn = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FormsPasswordRestIn"
        __ctrl.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same "#" href plus "return false" pattern as A1, here calling
    ''' viewPasswordResetPage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlA4() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.A4 = __ctrl
        __ctrl.ID = "A4"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "viewPasswordResetPage(); return false;")
        __ctrl.Title = "Click to reset your Passwordstate Password"
        __ctrl.Attributes.Add("style", "color: White; text-decoration: underline;")
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlFormsPasswordRestIn()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible=false, so it reaches the page only when server code enables it. The literals put the
    ''' link's label between parentheses. For example, a label text of "5 days" renders as "Password
    ''' Reset Required in (5 days)". Its extra left padding of 5px sets it apart from the other
    ''' notices.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFormsPasswordResetReminder() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.FormsPasswordResetReminder = __ctrl
        __ctrl.ID = "FormsPasswordResetReminder"
        __ctrl.Visible = false
        __ctrl.Attributes.Add("style", "float: left; font-size: 13px; color: White; padding-top: 9px; padding-left: 5px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Password Reset R" & _
                "equired in ("))
        __ctrl2 = Me.__BuildControlA4()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(")&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' A LinkButton posts back on click unless its client script returns false. Here OnClientClick
    ''' returns whatever clearNonIEClipboard returns, so a postback happens only when that function
    ''' lets it. CausesValidation is false, so page validators cannot block that postback. The
    ''' button starts hidden with display:none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlClearClipboardButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        Me.ClearClipboardButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearClipboardButton"
        __ctrl.Attributes.Add("class", "ClearClipboardButton")
        ' The data-clipboard-text attribute holds a single space rather than an empty value.
        ' Client code reading the attribute therefore gets a non-empty string.
        __ctrl.Attributes.Add("data-clipboard-text", " ")
        __ctrl.CausesValidation = false
        __ctrl.Text = "Clear Data from Clipboard"
        __ctrl.OnClientClick = "return clearNonIEClipboard();"
        __ctrl.Attributes.Add("style", "display: none; width: 150px; float: right;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Defaults to "(1)", which is what the counter shows unless code replaces the text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlActiveUsersLabel() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.ActiveUsersLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ActiveUsersLabel"
        __ctrl.Text = "(1)"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The label is wrapped in whitespace literals inside the anchor. Clicking runs
    ''' viewActiveUsers, and "return false" keeps the browser from following "#".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlA2() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.A2 = __ctrl
        __ctrl.ID = "A2"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "viewActiveUsers(); return false;")
        __ctrl.Title = ""
        __ctrl.Attributes.Add("style", "color: White; text-decoration: underline;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __ctrl2 = Me.__BuildControlActiveUsersLabel()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Visible=false, so neither the "Active Users" text nor the counter link renders until server
    ''' code enables the div. The div floats right with a 12px right margin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActiveUsersDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ActiveUsersDiv = __ctrl
        __ctrl.ID = "ActiveUsersDiv"
        __ctrl.Visible = false
        __ctrl.Attributes.Add("style", " float: right; margin-right: 12px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Active Users" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __ctrl2 = Me.__BuildControlA2()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' The string passed to the HtmlTableCell constructor is the tag name, giving a plain td.
    ''' ActiveUsersDiv is its only control child, so while that div stays hidden the cell renders
    ''' with only whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActiveUsersTD() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.ActiveUsersTD = __ctrl
        __ctrl.ID = "ActiveUsersTD"
        __ctrl.Attributes.Add("style", "font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; padding-bottom:" & _
            " 2px; vertical-align: bottom;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __ctrl2 = Me.__BuildControlActiveUsersDiv()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' The src is set through Attributes rather than ImageUrl, so the root-relative path is written
    ''' out exactly as given. It is not resolved like the "~/" paths on the ImageButtons below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowHideMenuImage() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        Me.ShowHideMenuImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowHideMenuImage"
        __ctrl.Attributes.Add("src", "/images/black-menushowhide-16.png")
        __ctrl.Attributes.Add("style", "width: 13px; height: 13px; border: none;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Passes '250' to ShowHideVerticalMenu as a quoted string, not a number. "return false" stops
    ''' the "#" navigation. The padding places the icon inside the 36px ExpandCollapseDiv.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowHideMenuLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.ShowHideMenuLink = __ctrl
        __ctrl.ID = "ShowHideMenuLink"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "ShowHideVerticalMenu('250'); return false;")
        __ctrl.Title = "Click to expand or collapse the Navigation Menu"
        __ctrl.Attributes.Add("style", "float: left; padding-top: 12px; padding-left: 10px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        __ctrl2 = Me.__BuildControlShowHideMenuImage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts with the unpinned icon, with an empty alt attribute. HtmlImage.Src is written as
    ''' given, matching the root-relative form of the menu image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPinnedImage() As System.Web.UI.HtmlControls.HtmlImage
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage
        __ctrl = New System.Web.UI.HtmlControls.HtmlImage
        Me.PinnedImage = __ctrl
        __ctrl.ID = "PinnedImage"
        __ctrl.Src = "/images/black-unpinned-16.png"
        __ctrl.Alt = ""
        __ctrl.Attributes.Add("style", "float: right; border-style: none; width: 14px; height: 14px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs PinUnpinMenu and returns false. It floats right, opposite the show/hide link, inside
    ''' the same narrow container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPinMenuLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlAnchor
        __ctrl = New System.Web.UI.HtmlControls.HtmlAnchor
        Me.PinMenuLink = __ctrl
        __ctrl.ID = "PinMenuLink"
        __ctrl.HRef = "#"
        __ctrl.Attributes.Add("onclick", "PinUnpinMenu(); return false;")
        __ctrl.Title = "Pin or Unpin Menu"
        __ctrl.Attributes.Add("style", "float: right; padding-top: 14px; padding-right: 10px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlImage
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        __ctrl2 = Me.__BuildControlPinnedImage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fixed 36px by 37px box holding the show/hide link (floated left) and the pin link (floated
    ''' right). The extra blank lines in the middle literal add whitespace only; they do not change
    ''' the layout between floats.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExpandCollapseDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ExpandCollapseDiv = __ctrl
        __ctrl.ID = "ExpandCollapseDiv"
        __ctrl.Attributes.Add("style", "width: 36px; background-color: #f0f1f4; height: 37px; float: left; border-bottom: 1px solid" & _
            " #DBE3E4;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlAnchor
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        __ctrl2 = Me.__BuildControlShowHideMenuLink()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                "))
        __ctrl3 = Me.__BuildControlPinMenuLink()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' An ImageButton normally submits the form. Because OnClientClick returns false,
    ''' searchPassword runs in the browser and no postback occurs. BorderStyle None and a zero-pixel
    ''' BorderWidth together suppress any border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-search-16.png"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "searchPassword(); return false;"
        ' The button is shifted 233px right of its normal spot. That is 3px past the 230px width
        ' given to RandomPassword, so keep the two values in step if either changes.
        __ctrl.Attributes.Add("style", "position: relative; top: 3px; left: 233px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' AutoPostBack is false, so typing never posts back. Searching happens only through client
    ''' script, triggered either by this box or by SearchButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRandomPassword() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.RandomPassword = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RandomPassword"
        __ctrl.Visible = true
        __ctrl.Width = New System.Web.UI.WebControls.Unit(230, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CausesValidation = false
        __ctrl.AutoPostBack = false
        ' Key code 13 is Enter. Pressing it calls the same searchPassword as SearchButton and
        ' returns false, so Enter does not submit the form.
        __ctrl.Attributes.Add("onkeydown", "if (event.keyCode == 13) { searchPassword(); return false; }")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Clicking runs GeneratePassword in the browser; "return false" cancels the ImageButton's
    ''' postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGeneratePasswordButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.GeneratePasswordButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GeneratePasswordButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.CausesValidation = false
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        __ctrl.OnClientClick = "GeneratePassword(); return false;"
        ' The negative bottom margin lowers the image 4px, aligning it with the neighbouring text
        ' and controls.
        __ctrl.Attributes.Add("style", "border-style: none;margin-bottom: -4px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts hidden with display:none and is positioned absolutely. The -40px left margin, marked
    ''' !important so other rules cannot override it, pulls it back over the preceding content.
    ''' Clicking runs EraseButtonClicked and never posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEraseButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.EraseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EraseButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-clean-16.png"
        __ctrl.OnClientClick = "EraseButtonClicked(); return false;"
        __ctrl.Attributes.Add("style", "margin-top: 3px; position: absolute; margin-left: -40px !important; display: none;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSpellButton() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.SpellButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SpellButton"
        __ctrl.ImageUrl = "~/images/spell.png"
        __ctrl.ToolTip = "Click to spell out the password"
        ' TabIndex is a Short property, hence the CType. The value 101 places this button after
        ' any control with a lower positive tab index.
        __ctrl.TabIndex = CType(101, Short)
        __ctrl.CausesValidation = false
        ' "return false" keeps the click in the browser. TextTop alignment lines the image up with
        ' the top of the surrounding text.
        __ctrl.OnClientClick = "SpellButtonClicked(); return false;"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        __ctrl.Attributes.Add("style", "margin-left: 4px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' A Telerik RadComboBox with the Metro skin. The 165px box opens downward into a 300px-wide
    ''' list, capped at 220px tall.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordGeneratorComboBox() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.PasswordGeneratorComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordGeneratorComboBox"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(165, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ExpandDirection = Telerik.Web.UI.RadComboBoxExpandDirection.Down
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ' With AutoPostBack false, choosing an item only calls the client function named in
        ' OnClientSelectedIndexChanged. The server sees the selection only when some other action
        ' posts the form.
        __ctrl.AutoPostBack = false
        __ctrl.OnClientSelectedIndexChanged = "SetPasswordGenerator"
        __ctrl.CausesValidation = false
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(220, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes.Add("style", "padding-right: 10px; margin-top: -4px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' This image gets neither an ID nor a page field, so code can reach it only through its
    ''' parent's Controls collection. It is the icon shown before the impersonation text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop
        Return __ctrl
    End Function

    ''' <summary>
    ''' Despite its name, this control renders a span, not a div. Visible=false keeps the icon and
    ''' "Currently Impersonating" text out of the page until server code enables it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImpersonatingUserDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.ImpersonatingUserDIV = __ctrl
        __ctrl.ID = "ImpersonatingUserDIV"
        __ctrl.Visible = false
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        __ctrl2 = Me.__BuildControl__control13()
        __parser.AddParsedSubObject(__ctrl2)
        ' The literal ends the visible text with a dash, followed by a newline and indentation.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Currently Impersonating -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shows "Sample User" unless code assigns Text. ApplyStyleSheetSkin runs first, so this
    ''' default overrides any skin value for the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserName() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        Me.UserName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UserName"
        __ctrl.Text = "Sample User"
        Return __ctrl
    End Function


End Class
End Namespace
