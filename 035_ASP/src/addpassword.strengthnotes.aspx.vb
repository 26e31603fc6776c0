' Builds part of the server control tree for a password entry page, one private function per
' control: each creates the control, stores it in the matching page field, sets its properties
' and, for containers, appends children in the order they will render. Builders call each other
' from the outside in, so __BuildControlPasswordDetailsPage pulls in the details layout, an ajax
' panel with the password inputs and strength indicators, and an icon row, while
' __BuildControlNotesPage wraps a rich text editor for notes. The password strength extender finds
' its input and help label only through string IDs, so those IDs must match controls placed in the
' same tree. Literal controls between children carry raw HTML, and several open a div that a later
' literal closes, so the literals must stay paired when children are added or moved.
Namespace ASP
Partial Class passwords_shared_addpassword_aspx

    Inherits Global.passwords_shared_addpassword
#Region " Controls "
#Region "BuildControls"
    ''' <summary>
    ''' Builds the password strength extender for the password input. DebuggerNonUserCodeAttribute,
    ''' here and on every builder below, lets a debugger step over the method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordStrength() As AjaxControlToolkit.PasswordStrength

        ' ctrl and __ctrl hold the same instance: __ctrl is configured and ctrl is returned. Every
        ' builder in this class uses the same pair.
        Dim ctrl As AjaxControlToolkit.PasswordStrength
        Dim __ctrl As AjaxControlToolkit.PasswordStrength
        __ctrl=New AjaxControlToolkit.PasswordStrength()
        ' Storing the instance in the page field lets code-behind and other builders reach it.
        ' Calling the builder again would put a new, unattached control in the field and leave the
        ' first one in the tree.
        Me.PasswordStrength=__ctrl
        ctrl = __ctrl
        ' The page's stylesheet skin is applied before any property is set, so every explicit
        ' value below overrides what the skin supplies instead of being overwritten by it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="PasswordStrength"
        ' BehaviorID gives the client-side behavior a fixed lookup name, so client script can find
        ' it by this string whatever client ID the extender ends up with.
        __ctrl.BehaviorID = "myPSBID"
        ' The position is set by casting a raw integer to the DisplayPosition enumeration. Any
        ' replacement value has to be a defined member of that enumeration.
        __ctrl.DisplayPosition = CType(5,AjaxControlToolkit.DisplayPosition)
        ' In text mode the extender uses the description and style lists set below, not a bar
        ' indicator.
        __ctrl.StrengthIndicatorType = AjaxControlToolkit.StrengthIndicatorTypes.Text
        ' Names the label, by server ID, that receives the extender's help text. That label is
        ' StrengthHelpLabel, built by __BuildControlStrengthHelpLabel inside StrengthStatusDiv.
        ' Renaming either side breaks the link without a compile error.
        __ctrl.HelpStatusLabelID = "StrengthHelpLabel"
        ' The prefix is 23 copies of ChrW(160), the non-breaking space. Browsers do not collapse
        ' these the way they collapse ordinary spaces, so they hold a fixed indent in front of the
        ' strength text.
        __ctrl.PrefixText = New String(Global.Microsoft.VisualBasic.ChrW(160), 23)
        ' The input being rated is found by the string ID "Password", so a control with that ID
        ' must exist where the extender can resolve it. Changing that control's ID breaks the
        ' extender only at run time.
        __ctrl.TargetControlID = "Password"
        ' Five CSS class names separated by semicolons, one for each strength level, in order.
        __ctrl.TextStrengthDescriptionStyles = "passwordStrength1;passwordStrength2;passwordStrength3;passwordStrength4;passwordStrength5"
        ' The four semicolons split into five entries, the same count as the style list above.
        ' Entry i of the descriptions pairs with entry i of the styles, so the two lists have to
        ' grow or shrink together.
        __ctrl.TextStrengthDescriptions = ";;;;"
        ' In VB, assigning to the function name sets the return value; the caller adds the
        ' returned control as a child.
        __BuildControlPasswordStrength = ctrl


    End Function

    ''' <summary>
    ''' Builds the row that holds the first strength label, the strength image and the strength
    ''' extender, in that render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordStrengthDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' HtmlGenericControl renders the tag given here. Its attributes go through
        ' IAttributeAccessor and appear as written in the markup, and no skin is applied to it.
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordStrengthDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="PasswordStrengthDiv"
        ' The 27px height matches the 27px inner div opened by the next literal, so the label
        ' column and the image line up in one row.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; width: 270px; z-index: 10; float: left;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' This literal opens a 140px-wide inner div that the literal after the label closes. The
        ' label sits inside that fixed column, and the image and extender follow outside it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 140px; height: 27px;"">"))
        Dim __ctrl1 As System.Web.UI.WebControls.Label
        ' The child order set here is the render order: label, then image, then extender.
        __ctrl1=Me.__BuildControlLabel1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2=Me.__BuildControlMainPasswordStrengthImage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim __ctrl3 As AjaxControlToolkit.PasswordStrength
        ' The extender is added to the row like any other child. It is linked to its target and
        ' help label by the string IDs set in its builder, not by where it sits in this div.
        __ctrl3=Me.__BuildControlPasswordStrength()
        __parser.AddParsedSubObject(__ctrl3)
        ' Trailing whitespace literal. It only changes the rendered HTML text, not the layout.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        __BuildControlPasswordStrengthDiv = ctrl


    End Function

    ''' <summary>
    ''' Builds the label "Compliance Strength" for the compliance strength row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel12() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        Me.Label12=__ctrl
        ctrl = __ctrl
        ' As in the other builders, the skin is applied first so the text and height set below
        ' take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="Label12"
        __ctrl.Text = "Compliance Strength"
        ' The 27px height matches the 27px row and inner div in
        ' __BuildControlPasswordComplianceStrengthDiv, which keeps the label level with the image
        ' beside it.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(27D, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControlLabel12 = ctrl


    End Function

    ''' <summary>
    ''' Builds the compliance strength image, with its starting picture and left float.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordComplianceStrengthImage() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl=New System.Web.UI.WebControls.Image()
        Me.PasswordComplianceStrengthImage=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="PasswordComplianceStrengthImage"
        ' This is only the starting picture. Any change at run time goes through the
        ' PasswordComplianceStrengthImage field.
        __ctrl.ImageUrl = "~/images/pstrength3_l.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' Image has no CausesValidation property, so this value goes into the attribute collection
        ' and is rendered as a plain HTML attribute on the img tag.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        ' Floating left keeps the image on the same line as the 130px label column before it.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControlPasswordComplianceStrengthImage = ctrl


    End Function

    ''' <summary>
    ''' Builds the compliance strength row: a fixed-width label column followed by the compliance
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordComplianceStrengthDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordComplianceStrengthDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="PasswordComplianceStrengthDiv"
        ' The 20px right padding keeps space between this floated row and whatever floats after it
        ' in PasswordPanel.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 27px; float: left; padding-right: 20px;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' The inner column here is 130px wide, against 140px in PasswordStrengthDiv, so the two
        ' rows' images do not start at the same x position. The literal after the label closes
        ' this div.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; width: 130px; height: 27px;"">"))
        Dim __ctrl1 As System.Web.UI.WebControls.Label
        ' Label12 goes inside the inner div, and the image follows it outside that div.
        __ctrl1=Me.__BuildControlLabel12()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2=Me.__BuildControlPasswordComplianceStrengthImage()
        __parser.AddParsedSubObject(__ctrl2)
        ' Whitespace-only literal that closes the row's content. It opens and closes no tags.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        __BuildControlPasswordComplianceStrengthDiv = ctrl


    End Function

    ''' <summary>
    ''' Builds the "Strength Status:" caption label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStrengthStatus() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        Me.StrengthStatus=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="StrengthStatus"
        ' The trailing ChrW(160) is a non-breaking space. It keeps a visible gap between the colon
        ' and the help text that follows, a gap an ordinary trailing space could lose to
        ' whitespace collapsing.
        __ctrl.Text = "Strength Status:" & Global.Microsoft.VisualBasic.ChrW(160)
        __BuildControlStrengthStatus = ctrl


    End Function

    ''' <summary>
    ''' Builds the empty label that the strength extender writes its help text into.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStrengthHelpLabel() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        ' This control's ID must stay "StrengthHelpLabel" because the extender refers to it by
        ' that string through HelpStatusLabelID.
        Me.StrengthHelpLabel=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' No Text is set, so the label starts empty and shows only what is written into it later.
        __ctrl.ID="StrengthHelpLabel"
        __BuildControlStrengthHelpLabel = ctrl


    End Function

    ''' <summary>
    ''' Builds an empty label that sits after the help label in the status row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBadPasswordLabel() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        ' No Text is set here, so this label renders empty until its Text is assigned through the
        ' BadPasswordLabel field.
        Me.BadPasswordLabel=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="BadPasswordLabel"
        __BuildControlBadPasswordLabel = ctrl


    End Function

    ''' <summary>
    ''' Builds the status row: the caption in its own floated div, then the help label, then the
    ''' bad-password label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlStrengthStatusDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.StrengthStatusDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="StrengthStatusDiv"
        ' The orange color here, repeated on the inner div, applies to the whole row, including
        ' both labels that sit outside the inner div.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: #f08500; float: left; position: relative; width: 630px;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' The inner div opened here is closed by the "</div>" literal right after the caption.
        ' Only the caption floats inside it, and the two labels follow it inline.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""color: #f08500; float: left;"">"))
        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1=Me.__BuildControlStrengthStatus()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>"))
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        ' The help label comes right after the caption, so the extender's text reads as the value
        ' of "Strength Status:".
        __ctrl2=Me.__BuildControlStrengthHelpLabel()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim __ctrl3 As System.Web.UI.WebControls.Label
        ' The bad-password label is last in the row, after the help text.
        __ctrl3=Me.__BuildControlBadPasswordLabel()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        __BuildControlStrengthStatusDiv = ctrl


    End Function

    ''' <summary>
    ''' Builds the RadAjaxPanel that groups every password-related block. Controls inside it can be
    ''' refreshed by an ajax request instead of a full page postback, so the order of children below
    ''' is both the render order and the set of controls the panel updates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordPanel() As Telerik.Web.UI.RadAjaxPanel

        Dim ctrl As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
        __ctrl=New Telerik.Web.UI.RadAjaxPanel()
        Me.PasswordPanel=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="PasswordPanel"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' Blank-line literals between children only change the spacing in the rendered HTML
        ' source.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The generator, password, confirm and bad-password blocks come first, and the three
        ' strength rows follow them.
        __ctrl1=Me.__BuildControlPasswordGeneratorDiv()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2=Me.__BuildControlPasswordDiv()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3=Me.__BuildControlConfirmPasswordDiv()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4=Me.__BuildControlBadPasswordDiv()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The strength row is added inside the same panel as the password input, which keeps the
        ' extender and its target in one subtree.
        __ctrl5=Me.__BuildControlPasswordStrengthDiv()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The compliance strength row comes after the extender's row.
        __ctrl6=Me.__BuildControlPasswordComplianceStrengthDiv()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The status row is added last, so the help label that the extender fills renders below
        ' both strength rows.
        __ctrl7=Me.__BuildControlStrengthStatusDiv()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        __BuildControlPasswordPanel = ctrl


    End Function


    ''' <summary>
    ''' Builds an empty div that acts as a divider, styled by its "line" class and inline margins.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlline2() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.line2=__ctrl
        ctrl = __ctrl
        __ctrl.ID="line2"
        ' The div has no children, so everything it shows comes from the "line" CSS class.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "line")
        ' The 610px width and the 15px margins above and below set the space between the password
        ' panel and the icon row.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; width: 610px; position: relative; margin-top: 15px; margin-bottom: 15px;")
        __BuildControlline2 = ctrl


    End Function

    ''' <summary>
    ''' Builds the first indicator image in the icon row, shown beside "Compliance Mandatory".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlComplianceMandatoryImage() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl=New System.Web.UI.WebControls.Image()
        Me.ComplianceMandatoryImage=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="ComplianceMandatoryImage"
        ' This image and PreventBadPasswordUseImage both start with the same enabled.png picture.
        ' Each can be changed on its own through its page field.
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        ' The negative top margin raises the image slightly to line up with its label text.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        __BuildControlComplianceMandatoryImage = ctrl


    End Function

    ''' <summary>
    ''' Builds the "Compliance Mandatory" caption that follows ComplianceMandatoryImage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel13() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        Me.Label13=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="Label13"
        __ctrl.Text = "Compliance Mandatory"
        __BuildControlLabel13 = ctrl


    End Function

    ''' <summary>
    ''' Builds the second indicator image, shown beside "Prevent Bad Password Usage".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPreventBadPasswordUseImage() As System.Web.UI.WebControls.Image

        Dim ctrl As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl=New System.Web.UI.WebControls.Image()
        Me.PreventBadPasswordUseImage=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="PreventBadPasswordUseImage"
        __ctrl.ImageUrl = "~/images/enabled.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("CausesValidation", "false")
        ' The 30px left padding separates this image from the previous caption, since the two
        ' pairs share one line.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 30px; margin-top: -5px;")
        __BuildControlPreventBadPasswordUseImage = ctrl


    End Function

    ''' <summary>
    ''' Builds the "Prevent Bad Password Usage" caption that follows PreventBadPasswordUseImage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel3() As System.Web.UI.WebControls.Label

        Dim ctrl As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl=New System.Web.UI.WebControls.Label()
        Me.Label3=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="Label3"
        __ctrl.Text = "Prevent Bad Password Usage"
        __BuildControlLabel3 = ctrl


    End Function

    ''' <summary>
    ''' Builds the icon row: two image and caption pairs inside an inner div indented 130px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordIconsDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PasswordIconsDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="PasswordIconsDiv"
        ' Relative positioning with a left float keeps the row in the same float flow as the
        ' divider above it.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left; position: relative;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' This literal opens the indented inner div, and the literal at the end of the method
        ' closes it. All four children render inside that indent.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div style=""float: left; padding-left: 130px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        ' Image, caption, image, caption: the order below is the visual order from left to right.
        __ctrl1=Me.__BuildControlComplianceMandatoryImage()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2=Me.__BuildControlLabel13()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl3 As System.Web.UI.WebControls.Image
        __ctrl3=Me.__BuildControlPreventBadPasswordUseImage()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl4 As System.Web.UI.WebControls.Label
        __ctrl4=Me.__BuildControlLabel3()
        __parser.AddParsedSubObject(__ctrl4)
        ' Closes the inner div opened in the first literal. Removing either literal would leave
        ' the markup unbalanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </div>         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        __BuildControlPasswordIconsDiv = ctrl


    End Function


    ''' <summary>
    ''' Builds an empty 1px div placed after the details content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlbottomPositionDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.bottomPositionDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="bottomPositionDiv"
        ' The two string parts are joined with & into a single style value. The split falls inside
        ' "margin-bottom", so both halves are needed for that property to parse.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 1px; float: left; width: 510px; position: relative; margin-top: 10px; margin-" &
        "bottom: 5px;")
        __BuildControlbottomPositionDiv = ctrl


    End Function


    ''' <summary>
    ''' Builds the details page view. It opens a padded wrapper div, adds 22 child blocks in display
    ''' order, closes the wrapper, and places bottomPositionDiv after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordDetailsPage() As Telerik.Web.UI.RadPageView

        Dim ctrl As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl=New Telerik.Web.UI.RadPageView()
        Me.PasswordDetailsPage=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="PasswordDetailsPage"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' The padding div opened in this literal stays open across all the following children and
        ' is closed in the literal after PasswordIconsDiv.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div style=""padding-left: 15px; padding-right: 15px; padding-t" &
        "op: 15px; padding-bottom: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Each builder call adds one block, and the sequence below is the top-to-bottom order on
        ' the page. Moving a call moves that block.
        __ctrl1=Me.__BuildControlTitleDiv()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2=Me.__BuildControlPasswordResetDiv()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl3=Me.__BuildControlAccountTypeDiv()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4=Me.__BuildControlDomainHostDiv()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl5=Me.__BuildControlUserNameDiv()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6=Me.__BuildControlDescriptionDiv()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl7=Me.__BuildControlGenericField1Div()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8=Me.__BuildControlGenericField2Div()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl9=Me.__BuildControlGenericField3Div()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10=Me.__BuildControlGenericField4Div()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl11=Me.__BuildControlGenericField5Div()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl12=Me.__BuildControlGenericField6Div()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl13=Me.__BuildControlGenericField7Div()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl14=Me.__BuildControlGenericField8Div()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl15=Me.__BuildControlGenericField9Div()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl16=Me.__BuildControlGenericField10Div()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl17=Me.__BuildControlURLDiv()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl18=Me.__BuildControlExpiryDateDiv()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl19=Me.__BuildControlline1()
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl20 As Telerik.Web.UI.RadAjaxPanel
        ' The ajax panel with all the password blocks sits between the two dividers, line1 and
        ' line2.
        __ctrl20=Me.__BuildControlPasswordPanel()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' line2 separates the password panel from the icon row.
        __ctrl21=Me.__BuildControlline2()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl22=Me.__BuildControlPasswordIconsDiv()
        __parser.AddParsedSubObject(__ctrl22)
        ' This literal closes the padding wrapper opened at the top, so bottomPositionDiv, added
        ' next, falls outside that padding.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' bottomPositionDiv is the last child of the page view.
        __ctrl23=Me.__BuildControlbottomPositionDiv()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        __BuildControlPasswordDetailsPage = ctrl


    End Function

    ''' <summary>
    ''' Builds the stylesheet entry for the editor's content area. It is not stored in any page
    ''' field, so it is reached only through the editor's CssFiles collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control186() As Telerik.Web.UI.EditorCssFile

        Dim ctrl As Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Telerik.Web.UI.EditorCssFile
        ' The "~" path is application-relative and is resolved against the application root, not
        ' against this page's folder.
        __ctrl=New Telerik.Web.UI.EditorCssFile()
        ctrl = __ctrl
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        __BuildControl__control186 = ctrl


    End Function

    ''' <summary>
    ''' Fills the collection it is passed, the editor's CssFiles, with the single stylesheet built
    ''' by __BuildControl__control186.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control185(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)


        Dim ctrl As Telerik.Web.UI.EditorCssFile
        ' The entry is built and added to the collection in the same call, so the collection's
        ' order follows the order of these calls.
        ctrl=Me.__BuildControl__control186()
        __ctrl.Add(ctrl)



    End Sub

    ''' <summary>
    ''' Builds the notes RadEditor: fixed width, design mode only, no resizing, one content
    ''' stylesheet, and a toolbar read from an XML file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor

        Dim ctrl As Telerik.Web.UI.RadEditor
        Dim __ctrl As Telerik.Web.UI.RadEditor
        __ctrl=New Telerik.Web.UI.RadEditor()
        Me.RadEditor1=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="RadEditor1"
        ' The named skin is set explicitly after ApplyStyleSheetSkin, so it overrides any skin
        ' value the theme supplies.
        __ctrl.Skin = "Metro"
        ' The toolbar layout is read from this XML file under App_Data. The tools shown depend on
        ' that file, not on this code.
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarSmall.xml"
        ' The toolbar mode is set by casting a raw integer to the enumeration. Any replacement
        ' must be a defined EditorToolbarMode member.
        __ctrl.ToolbarMode = CType(1,Telerik.Web.UI.EditorToolbarMode)
        ' Only the design edit mode is enabled, so no other edit mode is offered in the editor.
        __ctrl.EditModes = Telerik.Web.UI.EditModes.Design
        ' Resizing is turned off, so the fixed width and height below are not changed by dragging.
        __ctrl.EnableResize = false
        __ctrl.Width = New System.Web.UI.WebControls.Unit(635D, System.Web.UI.WebControls.UnitType.Pixel)
        ' The declared height is 1px, with width fixed at 635px. The shown size also depends on
        ' the absolute positioning set below.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineMode = CType(1,Telerik.Web.UI.EditorNewLineModes)
        ' The paste-stripping option is a raw integer cast to the flags enumeration. Changing it
        ' means choosing defined EditorStripFormattingOptions members.
        __ctrl.StripFormattingOnPaste = CType(128,Telerik.Web.UI.EditorStripFormattingOptions)
        ' The style is written as a raw attribute, which takes the editor out of normal flow
        ' within its container.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute;")
        ' The editor's own CssFiles collection is passed in, so the stylesheet entry is added
        ' directly to this editor.
        Me.__BuildControl__control185(__ctrl.CssFiles)
        __BuildControlRadEditor1 = ctrl


    End Function

    ''' <summary>
    ''' Builds the "* Required Field" marker for the notes section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNotes_Required() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' A span, not a div, so the marker stays inline inside its floated wrapper.
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("span")
        Me.Notes_Required=__ctrl
        ctrl = __ctrl
        __ctrl.ID="Notes_Required"
        ' The look of the marker comes only from the "requiredField" class set here.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "requiredField")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' The marker text is a literal child of the span, not a Text property.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("* Required Field"))
        __BuildControlNotes_Required = ctrl


    End Function

    ''' <summary>
    ''' Builds the notes block: the editor, a length note and the required marker.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNotesDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl=New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.NotesDiv=__ctrl
        ctrl = __ctrl
        __ctrl.ID="NotesDiv"
        ' The 7px top padding is the only spacing between the notes page's outer div and the
        ' editor.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 7px;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Dim __ctrl1 As Telerik.Web.UI.RadEditor
        __ctrl1=Me.__BuildControlRadEditor1()
        __parser.AddParsedSubObject(__ctrl1)
        ' The length note is static markup. The literal also opens the div that holds the required
        ' marker, and the literal after the marker closes it. Nothing in these builders sets a
        ' maximum length on the editor.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""float: left; width: 225p" &
        "x;"">(Maximum length of 8000 characters)</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""float: left;"">"))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The required marker goes inside the float-left div opened by the previous literal.
        __ctrl2=Me.__BuildControlNotes_Required()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        __BuildControlNotesDiv = ctrl


    End Function

    ''' <summary>
    ''' Builds the notes page view, which wraps the notes block in a padded outer div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNotesPage() As Telerik.Web.UI.RadPageView

        Dim ctrl As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl=New Telerik.Web.UI.RadPageView()
        Me.NotesPage=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="NotesPage"
        ' Absolute positioning with a white background and z-index 100 places this page view on
        ' top of content with a lower stacking order in the same context.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        ' NotesOuterDiv appears only inside literal text, so it has an id in the browser but no
        ' server object. Server code cannot reach it through a field or FindControl.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <div id=""NotesOuterDiv"" style=""padding-left: 12px; padding-rig" &
        "ht: 7px; float: left;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The notes block is the only server control inside the outer div, and the next literal
        ' closes that div.
        __ctrl1=Me.__BuildControlNotesDiv()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))
        __BuildControlNotesPage = ctrl


    End Function

    ''' <summary>
    ''' Builds a checkbox that does not post back when clicked, floated left.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRequiresCheckOut() As System.Web.UI.WebControls.CheckBox

        Dim ctrl As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl=New System.Web.UI.WebControls.CheckBox()
        Me.RequiresCheckOut=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="RequiresCheckOut"
        ' With AutoPostBack off, a change to the box reaches the server only with the next
        ' postback caused by something else.
        __ctrl.AutoPostBack = false
        ' The style is set as a raw attribute, capitalised "Style", instead of through a typed
        ' style property.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        __BuildControlRequiresCheckOut = ctrl


    End Function

    ''' <summary>
    ''' Builds a second checkbox with the same settings as RequiresCheckOut: no automatic postback
    ''' and a left float.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlChangeOnCheckin() As System.Web.UI.WebControls.CheckBox

        Dim ctrl As System.Web.UI.WebControls.CheckBox
        Dim __ctrl As System.Web.UI.WebControls.CheckBox
        __ctrl=New System.Web.UI.WebControls.CheckBox()
        Me.ChangeOnCheckin=__ctrl
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID="ChangeOnCheckin"
        ' As with RequiresCheckOut, its checked state is read only on a postback triggered
        ' elsewhere.
        __ctrl.AutoPostBack = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: left;")
        __BuildControlChangeOnCheckin = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "00". Items 00 to 05 are built by six separate functions, none stored
    ''' in a page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are the same two-digit string, so reading either one gives the same
        ' result.
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        __BuildControl__control188 = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "01", the only item among 00 to 05 marked as selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        ' None of the other five item builders sets Selected, so "01" is the preselected choice
        ' among them.
        __ctrl.Selected = true
        __BuildControl__control189 = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "02" with matching text and value, not selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control190() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        __BuildControl__control190 = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "03" with matching text and value, not selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        __BuildControl__control191 = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "04" with matching text and value, not selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control192() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        __BuildControl__control192 = ctrl


    End Function

    ''' <summary>
    ''' Builds combo box item "05" with matching text and value, not selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control193() As Telerik.Web.UI.RadComboBoxItem

        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl=New Telerik.Web.UI.RadComboBoxItem()
        ctrl = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        __BuildControl__control193 = ctrl


    End Function

#End Region
#End Region

End Class
End Namespace
