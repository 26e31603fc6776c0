' Builds part of the add-password page's control tree in code: a security tab (SecurityPage) with
' check-out and check-in options, hour and minute pickers and an export checkbox, plus a
' reset-script picker, a privileged-account picker, an alert image and a reset-schedule checkbox.
' Each control builder creates one control, stores it in the page field of the same name, applies
' the page's skin, sets its properties and returns it. Item builders return one RadComboBoxItem,
' and collection builders add those items in a fixed order. __BuildControlSecurityPage nests the
' tab's content by appending literal HTML and child controls one after another, so the order of
' its calls is the render order. The fields it sets, such as SecurityPage and Scripts, are the
' ones the code-behind later searches and binds.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_addpassword_aspx
        Inherits Global.passwords_shared_addpassword

        ''' <summary>
        ''' DebuggerNonUserCode marks each builder as non-user code, so with Just My Code enabled
        ''' the debugger steps over these methods rather than into them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As RadComboBoxItem
            ' Every hour item is built the same way: create it, apply the page's skin, then set
            ' Text and Value to the same two-digit string, so the value posted back for a choice
            ' equals the label the user saw; picking "06" yields Value "06".
            Dim item As New RadComboBoxItem()
            ' The skin is applied before Text and Value are assigned, so the explicit assignments
            ' below take precedence over anything the theme supplies.
            item.ApplyStyleSheetSkin(Me)
            ' The leading zero gives these single-digit hours the same two-character form as the
            ' minute items.
            item.Text = "06"
            item.Value = "06"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "07"
            item.Value = "07"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "08"
            item.Value = "08"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "09"
            item.Value = "09"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As RadComboBoxItem
            ' From here the hours need no padding; the sequence continues one value per method up
            ' to "23".
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "10"
            item.Value = "10"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control199() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "11"
            item.Value = "11"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "12"
            item.Value = "12"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "13"
            item.Value = "13"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "14"
            item.Value = "14"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "15"
            item.Value = "15"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control204() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "16"
            item.Value = "16"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "17"
            item.Value = "17"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "18"
            item.Value = "18"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "19"
            item.Value = "19"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "20"
            item.Value = "20"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "21"
            item.Value = "21"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "22"
            item.Value = "22"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            ' This is the last hour item, so the list ends at "23", the highest hour on a 24-hour
            ' clock.
            item.Text = "23"
            item.Value = "23"
            Return item
        End Function

        ''' <summary>
        ''' Adds 24 hour items to the combo's collection in call order, control188 through
        ''' control211, so the drop-down shows them in that order and index 0 belongs to the first
        ''' call; inserting or removing a call shifts every later index.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control187(ByVal __ctrl As RadComboBoxItemCollection)
            ' One local is reused for every item because the collection keeps its own reference
            ' after each Add.
            Dim item As RadComboBoxItem
            item = __BuildControl__control188()
            __ctrl.Add(item)
            item = __BuildControl__control189()
            __ctrl.Add(item)
            item = __BuildControl__control190()
            __ctrl.Add(item)
            item = __BuildControl__control191()
            __ctrl.Add(item)
            item = __BuildControl__control192()
            __ctrl.Add(item)
            item = __BuildControl__control193()
            __ctrl.Add(item)
            ' From this call onward the items carry "06" to "23", one per call.
            item = __BuildControl__control194()
            __ctrl.Add(item)
            item = __BuildControl__control195()
            __ctrl.Add(item)
            item = __BuildControl__control196()
            __ctrl.Add(item)
            item = __BuildControl__control197()
            __ctrl.Add(item)
            item = __BuildControl__control198()
            __ctrl.Add(item)
            item = __BuildControl__control199()
            __ctrl.Add(item)
            item = __BuildControl__control200()
            __ctrl.Add(item)
            item = __BuildControl__control201()
            __ctrl.Add(item)
            item = __BuildControl__control202()
            __ctrl.Add(item)
            item = __BuildControl__control203()
            __ctrl.Add(item)
            item = __BuildControl__control204()
            __ctrl.Add(item)
            item = __BuildControl__control205()
            __ctrl.Add(item)
            item = __BuildControl__control206()
            __ctrl.Add(item)
            item = __BuildControl__control207()
            __ctrl.Add(item)
            item = __BuildControl__control208()
            __ctrl.Add(item)
            item = __BuildControl__control209()
            __ctrl.Add(item)
            item = __BuildControl__control210()
            __ctrl.Add(item)
            item = __BuildControl__control211()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Creates the hour picker. The field is assigned first, so the page's CheckInHour member
        ''' is this same instance before any of its properties are filled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckInHour() As RadComboBox
            Dim combo As New RadComboBox()
            CheckInHour = combo
            ' The skin is applied before the ID and sizes, so the explicit values that follow
            ' override the theme's.
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "CheckInHour"
            combo.Skin = "Metro"
            ' The closed box is narrow and only needs room for the two-digit text. DropDownWidth
            ' makes the opened list 280 pixels wide, and the multipleRowsColumns CSS class styles
            ' that list.
            combo.Width = New Unit(45.0, UnitType.Pixel)
            combo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
            combo.DropDownCssClass = "multipleRowsColumns"
            ' Items are added after the combo's own properties. combo.Items is passed in, so the
            ' builder fills this combo's collection directly.
            __BuildControl__control187(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "00"
            item.Value = "00"
            ' Only this minute item sets Selected, so the minute picker starts at "00"; none of
            ' the other minute items sets it.
            item.Selected = True
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            ' Minute items step by five, from "00" to "55", twelve values in all, so a time can
            ' only be chosen to five-minute precision: 17 minutes cannot be picked, but "15" or
            ' "20" can.
            item.Text = "05"
            item.Value = "05"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "10"
            item.Value = "10"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "15"
            item.Value = "15"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control217() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "20"
            item.Value = "20"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "25"
            item.Value = "25"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "30"
            item.Value = "30"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "35"
            item.Value = "35"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control221() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "40"
            item.Value = "40"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "45"
            item.Value = "45"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "50"
            item.Value = "50"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "55"
            item.Value = "55"
            Return item
        End Function

        ''' <summary>
        ''' Adds the twelve minute items control213 to control224 in order, so index n holds 5 × n
        ''' minutes; index 3, for example, holds "15".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control212(ByVal __ctrl As RadComboBoxItemCollection)
            Dim item As RadComboBoxItem
            item = __BuildControl__control213()
            __ctrl.Add(item)
            item = __BuildControl__control214()
            __ctrl.Add(item)
            item = __BuildControl__control215()
            __ctrl.Add(item)
            item = __BuildControl__control216()
            __ctrl.Add(item)
            item = __BuildControl__control217()
            __ctrl.Add(item)
            item = __BuildControl__control218()
            __ctrl.Add(item)
            item = __BuildControl__control219()
            __ctrl.Add(item)
            item = __BuildControl__control220()
            __ctrl.Add(item)
            item = __BuildControl__control221()
            __ctrl.Add(item)
            item = __BuildControl__control222()
            __ctrl.Add(item)
            item = __BuildControl__control223()
            __ctrl.Add(item)
            item = __BuildControl__control224()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Built the same way as CheckInHour, with the same widths and drop-down CSS class, so the
        ''' two pickers match.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckInMin() As RadComboBox
            Dim combo As New RadComboBox()
            ' Assigning the field before configuring the combo lets the page reach it as
            ' CheckInMin as soon as it exists.
            CheckInMin = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "CheckInMin"
            combo.Skin = "Metro"
            combo.Width = New Unit(45.0, UnitType.Pixel)
            combo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
            combo.DropDownCssClass = "multipleRowsColumns"
            __BuildControl__control212(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAllowExport() As CheckBox
            Dim box As New CheckBox()
            ' The field is set before the ID is assigned, the same order every builder here
            ' follows.
            AllowExport = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "AllowExport"
            ' The box starts ticked and stays that way unless the user clears it.
            box.Checked = True
            Return box
        End Function

        ''' <summary>
        ''' Builds the security tab's content. Each AddParsedSubObject call appends the next child,
        ''' so the order of the calls is exactly the order of HTML and controls on the rendered
        ''' page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurityPage() As RadPageView
            Dim pageView As New RadPageView()
            ' The code-behind reaches Scripts and PrivilegedAccounts through
            ' SecurityPage.FindControl, so this field must hold the view that contains them.
            SecurityPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "SecurityPage"
            ' The inline style positions the view absolutely on a white background with z-index
            ' 100, so it is drawn above neighbouring content that has a lower stacking order.
            CType(pageView, IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
            Dim parser As IParserAccessor = pageView
            ' CreateResourceBasedLiteralControl takes an offset and a length into the page's
            ' string resource, and the last argument marks that text as ASCII-only. The four calls
            ' read back-to-back ranges: 39542+588=40130, 40130+288=40418 and 40418+318=40736.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39542, 588, True))
            ' Each child control is built at the point where it is appended, so it lands between
            ' the literal blocks around it.
            Dim requiresCheckOutBox As CheckBox = __BuildControlRequiresCheckOut()
            parser.AddParsedSubObject(requiresCheckOutBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40130, 288, True))
            Dim changeOnCheckinBox As CheckBox = __BuildControlChangeOnCheckin()
            parser.AddParsedSubObject(changeOnCheckinBox)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40418, 318, True))
            ' The hour combo comes right after the third literal block and before the "Hour(s)"
            ' text.
            Dim hourCombo As RadComboBox = __BuildControlCheckInHour()
            parser.AddParsedSubObject(hourCombo)
            ' Plain text sits between the hour and minute combos, and the &nbsp; entities keep its
            ' spacing from collapsing.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    &nbsp;Hour(s)&nbsp;" & vbCrLf & "                                            "))
            ' The minute combo follows the "Hour(s)" text, so hour, label and minute read left to
            ' right.
            Dim minuteCombo As RadComboBox = __BuildControlCheckInMin()
            parser.AddParsedSubObject(minuteCombo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40736, 360, True))
            Dim allowExportBox As CheckBox = __BuildControlAllowExport()
            parser.AddParsedSubObject(allowExportBox)
            ' This closing markup ends the export cell, then the row, table, div, fieldset and
            ' outer div. The preceding literal blocks have to open those elements for the tab's
            ' HTML to stay balanced.
            parser.AddParsedSubObject(New LiteralControl(" Allow this Password to be Exported</td>" & vbCrLf & "                         </tr>" & vbCrLf & "                     </table>" & vbCrLf & "                    </div>" & vbCrLf & "                </fieldset>" & vbCrLf & vbCrLf & "                 " & vbCrLf & "            </div>" & vbCrLf & "        "))
            Return pageView
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel4() As Label
            Dim lbl As New Label()
            Label4 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label4"
            lbl.Text = "Password Reset Script"
            Return lbl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "-- Select Password Reset Script --"
            item.Font.Italic = True
            ' The placeholder uses value "0" and italic text, the same text and value that
            ' LoadScripts inserts at index 0 after binding, so code reading the selection sees "0"
            ' for the placeholder either way.
            item.Value = "0"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control225(ByVal __ctrl As RadComboBoxItemCollection)
            Dim item As RadComboBoxItem = __BuildControl__control226()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' The reset-script picker. AutoPostBack posts back as soon as the selection changes, and
        ''' CausesValidation False keeps that postback from running the page's validators, so
        ''' choosing a script works even while other fields are incomplete.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlScripts() As RadComboBox
            Dim combo As New RadComboBox()
            Scripts = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "Scripts"
            combo.Skin = "Metro"
            combo.Width = New Unit(415.0, UnitType.Pixel)
            combo.AutoPostBack = True
            combo.MaxHeight = New Unit(300.0, UnitType.Pixel)
            combo.CausesValidation = False
            combo.DropDownWidth = New Unit(415.0, UnitType.Pixel)
            combo.NoWrap = True
            ' Typing filters the list to items whose text contains what was typed. With
            ' AllowCustomText off, only existing items can be chosen, and with MarkFirstMatch off,
            ' no item is highlighted automatically while typing.
            combo.Filter = RadComboBoxFilter.Contains
            combo.AllowCustomText = False
            combo.MarkFirstMatch = False
            ' Description is also the text column that LoadScripts assigns before binding.
            combo.DataTextField = "Description"
            __BuildControl__control225(combo.Items)
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel11() As Label
            Dim lbl As New Label()
            Label11 = lbl
            lbl.ApplyStyleSheetSkin(Me)
            lbl.ID = "Label11"
            lbl.Text = "Privileged Account"
            Return lbl
        End Function

        ''' <summary>
        ''' The privileged-account picker is declared with no items. It stays empty until code fills
        ''' it, which FilterFolderDropDowns does for each selected folder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPrivilegedAccounts() As RadComboBox
            Dim combo As New RadComboBox()
            PrivilegedAccounts = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "PrivilegedAccounts"
            combo.Skin = "Metro"
            combo.Width = New Unit(415.0, UnitType.Pixel)
            combo.MaxHeight = New Unit(300.0, UnitType.Pixel)
            combo.DropDownWidth = New Unit(415.0, UnitType.Pixel)
            combo.NoWrap = True
            Return combo
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAlertImage() As Image
            Dim img As New Image()
            AlertImage = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "AlertImage"
            ' The ~/ prefix resolves against the web application's root, so the path holds
            ' wherever the page sits in the folder tree. AbsBottom aligns the image with the
            ' bottom of the surrounding line.
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = ImageAlign.AbsBottom
            Return img
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEnablePasswordResetSchedule() As CheckBox
            Dim box As New CheckBox()
            EnablePasswordResetSchedule = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "EnablePasswordResetSchedule"
            ' With AutoPostBack off, ticking the box sends nothing to the server until the form is
            ' next posted. The float style lets the content that follows sit beside the box.
            box.AutoPostBack = False
            CType(box, IAttributeAccessor).SetAttribute("Style", "float: left;")
            Return box
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control228() As RadComboBoxItem
            ' Items "00" to "03" are built like the hour items, with Text equal to Value and none
            ' marked Selected.
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "00"
            item.Value = "00"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "01"
            item.Value = "01"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control230() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "02"
            item.Value = "02"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "03"
            item.Value = "03"
            Return item
        End Function

    End Class
End Namespace
