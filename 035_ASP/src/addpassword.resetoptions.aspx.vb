' Builds the Password Reset Options tab of the add-password page in code: a Telerik page view
' whose children are appended in render order, mixing static HTML literals with labels, combo
' boxes, an image, a text box and a nested div. Each builder creates one control, stores it in the
' matching page field where it has one, applies the page's stylesheet skin, sets its properties
' and returns the control to the builder of its parent. The tab builder calls its child builders
' in sequence. The div builder in turn calls the hour combo, minute combo and expiry-days text box
' builders, and each combo builder fills its Items collection through a helper that adds one item
' per value. HTML tags are opened in one literal and closed in a later one, so the order of the
' AddParsedSubObject calls fixes both the markup nesting and the layout the user sees.
Imports System.Linq
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports Telerik.Web.UI
Imports System.DirectoryServices
Imports System.DirectoryServices.ActiveDirectory
Imports System.Net.Mail

Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

#Region "Methods - Build Controls"

    ''' <summary>
    ''' Builds the minute item "37". Text and Value hold the same string, so the value read back
    ''' from the selected item is exactly the minute shown to the user. The DebuggerNonUserCode
    ''' attribute makes a debugger running with Just My Code step over this and every other builder
    ''' here, so breakpoints belong in the code that reads these controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control290() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before any property is set, so the Text and Value assigned next
        ' override anything the page's stylesheet theme supplies for this control type.
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "37"
        __ctrl.Value = "37"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same pattern for minute "38". Only the two string literals differ between these item
    ''' builders, so a new minute means one more builder plus one more Add call in the collection
    ''' filler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control291() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "38"
        __ctrl.Value = "38"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control292() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "39"
        __ctrl.Value = "39"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "40"
        __ctrl.Value = "40"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control294() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "41"
        __ctrl.Value = "41"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control295() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "42"
        __ctrl.Value = "42"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control296() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "43"
        __ctrl.Value = "43"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control297() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "44"
        __ctrl.Value = "44"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Minute "45". Values stay strings, so any arithmetic on the selected minute needs an explicit
    ''' conversion by the reader.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control298() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "45"
        __ctrl.Value = "45"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control299() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "46"
        __ctrl.Value = "46"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control300() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "47"
        __ctrl.Value = "47"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control301() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "48"
        __ctrl.Value = "48"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control302() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "49"
        __ctrl.Value = "49"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control303() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "50"
        __ctrl.Value = "50"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control304() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "51"
        __ctrl.Value = "51"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control305() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "52"
        __ctrl.Value = "52"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control306() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "53"
        __ctrl.Value = "53"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control307() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "54"
        __ctrl.Value = "54"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control308() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "55"
        __ctrl.Value = "55"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Minute "56". Each call returns a new item instance, and the collection filler adds it
    ''' immediately, so no item is shared between combos.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "56"
        __ctrl.Value = "56"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "57"
        __ctrl.Value = "57"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "58"
        __ctrl.Value = "58"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Minute "59", the highest value built for the minute list and the last item added to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control312() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "59"
        __ctrl.Value = "59"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the minute combo's item collection by calling one builder per item and adding each
    ''' result, 60 in all, from control253 through control312. Add appends, so the list order in the
    ''' drop-down is exactly this call order, and any item already in the collection stays ahead of
    ''' these.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control252(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' The first item comes from control253. Each numbered local holds one item only long
        ' enough to add it; none is used afterwards.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control253()
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control254()
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control255()
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control256()
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control257()
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control258()
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control259()
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control260()
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control261()
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control262()
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control263()
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control264()
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control265()
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control266()
        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control267()
        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control268()
        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control269()
        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control270()
        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control271()
        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control272()
        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control273()
        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control274()
        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control275()
        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control276()
        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control277()
        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control278()
        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control279()
        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control280()
        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control281()
        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control282()
        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control283()
        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control284()
        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control285()
        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control286()
        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control287()
        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem
        __ctrl36 = Me.__BuildControl__control288()
        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Telerik.Web.UI.RadComboBoxItem
        __ctrl37 = Me.__BuildControl__control289()
        __ctrl.Add(__ctrl37)

        ' The 38th item added, at zero-based index 37, comes from control290 and carries "37".
        ' From here to the end, each index equals the minute it holds, so index 59 holds "59".
        Dim __ctrl38 As Telerik.Web.UI.RadComboBoxItem
        __ctrl38 = Me.__BuildControl__control290()
        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Telerik.Web.UI.RadComboBoxItem
        __ctrl39 = Me.__BuildControl__control291()
        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Telerik.Web.UI.RadComboBoxItem
        __ctrl40 = Me.__BuildControl__control292()
        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Telerik.Web.UI.RadComboBoxItem
        __ctrl41 = Me.__BuildControl__control293()
        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Telerik.Web.UI.RadComboBoxItem
        __ctrl42 = Me.__BuildControl__control294()
        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Telerik.Web.UI.RadComboBoxItem
        __ctrl43 = Me.__BuildControl__control295()
        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Telerik.Web.UI.RadComboBoxItem
        __ctrl44 = Me.__BuildControl__control296()
        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Telerik.Web.UI.RadComboBoxItem
        __ctrl45 = Me.__BuildControl__control297()
        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Telerik.Web.UI.RadComboBoxItem
        __ctrl46 = Me.__BuildControl__control298()
        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Telerik.Web.UI.RadComboBoxItem
        __ctrl47 = Me.__BuildControl__control299()
        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Telerik.Web.UI.RadComboBoxItem
        __ctrl48 = Me.__BuildControl__control300()
        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Telerik.Web.UI.RadComboBoxItem
        __ctrl49 = Me.__BuildControl__control301()
        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Telerik.Web.UI.RadComboBoxItem
        __ctrl50 = Me.__BuildControl__control302()
        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Telerik.Web.UI.RadComboBoxItem
        __ctrl51 = Me.__BuildControl__control303()
        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Telerik.Web.UI.RadComboBoxItem
        __ctrl52 = Me.__BuildControl__control304()
        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Telerik.Web.UI.RadComboBoxItem
        __ctrl53 = Me.__BuildControl__control305()
        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Telerik.Web.UI.RadComboBoxItem
        __ctrl54 = Me.__BuildControl__control306()
        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Telerik.Web.UI.RadComboBoxItem
        __ctrl55 = Me.__BuildControl__control307()
        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Telerik.Web.UI.RadComboBoxItem
        __ctrl56 = Me.__BuildControl__control308()
        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Telerik.Web.UI.RadComboBoxItem
        __ctrl57 = Me.__BuildControl__control309()
        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Telerik.Web.UI.RadComboBoxItem
        __ctrl58 = Me.__BuildControl__control310()
        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Telerik.Web.UI.RadComboBoxItem
        __ctrl59 = Me.__BuildControl__control311()
        __ctrl.Add(__ctrl59)

        ' Last Add, making 60 items. Removing a call here shifts every later index down by one, so
        ' index and minute would no longer match from that point on.
        Dim __ctrl60 As Telerik.Web.UI.RadComboBoxItem
        __ctrl60 = Me.__BuildControl__control312()
        __ctrl.Add(__ctrl60)

    End Sub

    ''' <summary>
    ''' Builds the minute selector placed in Div1 between the "Hour" and "Minute" captions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAG_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        ' Storing the new instance in the page field before configuring it lets other page code
        ' reach the same object that goes into the control tree.
        Me.AG_MinuteRadComboBox = __ctrl
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        ' The ID must stay unique among its siblings and stable between requests, because posted
        ' selections and view state are matched back to the control through its ID path.
        __ctrl.ID = "AG_MinuteRadComboBox"
        __ctrl.Skin = "Metro"
        ' The input box is only 45 pixels wide, while its drop-down opens at 280 pixels and
        ' carries the CSS class multipleRowsColumns.
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(45)
        __ctrl.DropDownWidth = System.Web.UI.WebControls.Unit.Pixel(280)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        ' The items are added after the combo's own properties are set and before it is returned,
        ' so the combo is complete when the div builder adds it to the tree.
        Me.__BuildControl__control252(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for the number of days added to the expiry date when the scheduled reset
    ''' runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddDaysToExpiryDate() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        Me.AddDaysToExpiryDate = __ctrl
        ' TextBox is already a Control, so the skin is applied without the cast the Telerik
        ' builders use.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AddDaysToExpiryDate"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(30)
        ' MaxLength reaches the browser as a maxlength attribute on the single-line input.
        ' Together with the text it is the only input constraint set here, even though the box is
        ' 30 pixels wide.
        __ctrl.MaxLength = 255
        ' "90" is the value shown on first render. On a postback, the posted text replaces it when
        ' the control loads its post data.
        __ctrl.Text = "90"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div that holds the schedule checkbox, the time-of-day selectors and the
    ''' expiry-days box, in that reading order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = __ctrl
        __ctrl.ID = "Div1"
        ' The style is written through IAttributeAccessor as a raw attribute, so it renders
        ' verbatim on the div tag.
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' Whitespace-only literals keep the rendered markup indented and have no effect on
        ' behaviour, but they still count as children and shift the index of every later child.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        ' The checkbox is added first so it renders ahead of the sentence that explains it.
        Dim EnablePasswordResetSchedule As System.Web.UI.WebControls.CheckBox
        EnablePasswordResetSchedule = Me.__BuildControlEnablePasswordResetSchedule()
        __parser.AddParsedSubObject(EnablePasswordResetSchedule)

        ' This literal opens two divs, an outer one and an inner one indented 27 pixels. They stay
        ' open until the literal after the days text box, so the hour, minute and days controls
        ' added in between render inside the indented div.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;When this Password expires, Auto-Generate a new one and perform any reset tasks at the time of:" & vbCrLf & _
            "                        <div>" & vbCrLf & _
            "                            <div style=""padding-left: 27px; padding-top: 3px;"">" & vbCrLf & _
            "                                "))

        ' The hour combo, the "Hour" caption, the minute combo and the "Minute, and add" caption
        ' must keep this order, because the sentence reads as hour, then minute, then days.
        Dim AG_HourRadComboBox As Telerik.Web.UI.RadComboBox
        AG_HourRadComboBox = Me.__BuildControlAG_HourRadComboBox()
        __parser.AddParsedSubObject(AG_HourRadComboBox)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                &nbsp;Hour&nbsp;" & vbCrLf & _
            "                                        "))

        Dim AG_MinuteRadComboBox As Telerik.Web.UI.RadComboBox
        AG_MinuteRadComboBox = Me.__BuildControlAG_MinuteRadComboBox()
        __parser.AddParsedSubObject(AG_MinuteRadComboBox)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                &nbsp;Minute, and add" & vbCrLf & _
            "                                "))

        ' The days box sits last inside the indented div, followed by its "Days to the Expiry
        ' Date" caption.
        Dim AddDaysToExpiryDate As System.Web.UI.WebControls.TextBox
        AddDaysToExpiryDate = Me.__BuildControlAddDaysToExpiryDate()
        __parser.AddParsedSubObject(AddDaysToExpiryDate)

        ' Closes the two divs opened above. Div1's own closing tag is rendered by the
        ' HtmlGenericControl itself, so it must not appear in any literal.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                Days to the Expiry Date" & vbCrLf & _
            "                            </div>" & vbCrLf & _
            "                        </div>" & vbCrLf & _
            "                           " & vbCrLf & _
            "                        "))

        ' Returned to the tab builder, which adds it after the third resource-based literal.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the tab's page view from three resource-based literals interleaved with two
    ''' label-and-combo rows, an alert image and Div1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordResetOptionsTab() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        ' The page field points at this instance, so code that shows or hides the tab acts on the
        ' rendered view.
        Me.PasswordResetOptionsTab = __ctrl
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordResetOptionsTab"
        ' Absolute positioning with a white background and z-index 100 lays the view over the
        ' content around it instead of pushing that content down.
        DirectCast(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The markup comes from the page's embedded string resource by offset and length, with
        ' True marking it ASCII-only. The three slices are back to back: 41096 + 643 = 41739,
        ' where the second starts, and 41739 + 493 = 42232, where the third starts.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41096, 643, True))

        ' Label4 renders inside a table cell opened by the resource text above. The next literal
        ' closes that cell and opens the cell that holds the Scripts combo, so both sit in one
        ' row.
        Dim Label4 As System.Web.UI.WebControls.Label
        Label4 = Me.__BuildControlLabel4()
        __parser.AddParsedSubObject(Label4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                                <td style=""height: 25px;"">" & vbCrLf & _
            "                                    "))

        Dim Scripts As Telerik.Web.UI.RadComboBox
        Scripts = Me.__BuildControlScripts()
        __parser.AddParsedSubObject(Scripts)

        ' Closes the first row and opens a second one whose first cell is fixed at 150 pixels wide
        ' for Label11.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                            </tr>" & vbCrLf & _
            "                             <tr>" & vbCrLf & _
            "                                <td style=""height: 25px; width: 150px;"">"))

        Dim Label11 As System.Web.UI.WebControls.Label
        Label11 = Me.__BuildControlLabel11()
        __parser.AddParsedSubObject(Label11)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                                </td>" & vbCrLf & _
            "                                <td style=""height: 25px;"">" & vbCrLf & _
            "                                    "))

        ' PrivilegedAccounts takes the second cell of that row, which the following resource slice
        ' closes.
        Dim PrivilegedAccounts As Telerik.Web.UI.RadComboBox
        PrivilegedAccounts = Me.__BuildControlPrivilegedAccounts()
        __parser.AddParsedSubObject(PrivilegedAccounts)

        ' The 493-character slice separates the privileged-account row from the alert image.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41739, 493, True))

        Dim AlertImage As System.Web.UI.WebControls.Image
        AlertImage = Me.__BuildControlAlertImage()
        __parser.AddParsedSubObject(AlertImage)

        ' The 1185-character slice is the longest of the three and carries the markup between the
        ' alert image and Div1.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42232, 1185, True))

        Dim Div1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Div1 = Me.__BuildControlDiv1()
        __parser.AddParsedSubObject(Div1)

        ' Closes the div, fieldset and outer div that were opened in the resource text. Dropping
        ' or reordering a slice above would leave these tags unbalanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & _
            "                    </div>" & vbCrLf & _
            "                </fieldset>" & vbCrLf & _
            "            </div>" & vbCrLf & _
            "        "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the italic placeholder item for the validation-script list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control314() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "-- Select Validation Script --"
        __ctrl.Font.Italic = True
        ' The placeholder's Value is "0". While it is the only item, that is the only value the
        ' combo can hold.
        __ctrl.Value = "0"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single placeholder item. Any real script items have to be appended to this
    ''' collection after it is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control313(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control314()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the validation-script selector, which starts disabled and holds only the placeholder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlValidationScripts() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.ValidationScripts = __ctrl
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ValidationScripts"
        ' While disabled, the user cannot change the selection, so AutoPostBack cannot fire until
        ' something sets Enabled back to True.
        __ctrl.Enabled = False
        __ctrl.Skin = "Metro"
        __ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(414)
        ' A change of selection posts the page back at once.
        __ctrl.AutoPostBack = True
        ' Past 220 pixels the drop-down list scrolls instead of growing, and NoWrap keeps each
        ' item's text on one line.
        __ctrl.MaxHeight = System.Web.UI.WebControls.Unit.Pixel(220)
        __ctrl.NoWrap = True
        ' CausesValidation False lets that postback run without page validators, so empty required
        ' fields elsewhere do not block it.
        __ctrl.CausesValidation = False
        ' With a Contains filter, typing narrows the list to items whose text holds the typed
        ' string anywhere. For example, "ab" keeps "cab" and "able".
        __ctrl.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
        ' Custom text is refused, so the combo's text must match one of its items. With
        ' MarkFirstMatch off, typing does not auto-highlight the first match.
        __ctrl.AllowCustomText = False
        __ctrl.MarkFirstMatch = False
        Me.__BuildControl__control313(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds item "00", the first of twelve items numbered "00" through "11" built the same way
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control316() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "00"
        ' The leading zero is kept in the Value string, so a string comparison of "00" with "0"
        ' fails, while converting it to an Integer gives 0.
        __ctrl.Value = "00"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control317() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "01"
        ' "01" also keeps its leading zero, so every value in this series is two characters long.
        __ctrl.Value = "01"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control318() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control319() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control320() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control322() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "06"
        ' "06" is the seventh of the twelve items, at zero-based index 6 once they are added in
        ' order.
        __ctrl.Value = "06"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control323() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control325() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control326() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "10"
        ' From "10" on, the values no longer need padding, but they keep the same two-character
        ' width as the earlier ones.
        __ctrl.Value = "10"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control327() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        DirectCast(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me.Page)
        ' "11" is the last of the twelve, so this series covers "00" through "11" with no gap.
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Return __ctrl
    End Function

#End Region

End Class
End Namespace
