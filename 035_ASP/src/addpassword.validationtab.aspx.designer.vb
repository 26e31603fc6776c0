Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControl__control386 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control386() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "45"
        __ctrl.Value = "45"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control387 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control387() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "46"
        __ctrl.Value = "46"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control388 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control388() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "47"
        __ctrl.Value = "47"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control389 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "48"
        __ctrl.Value = "48"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control390 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "49"
        __ctrl.Value = "49"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control391 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50"
        __ctrl.Value = "50"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control392 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control392() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "51"
        __ctrl.Value = "51"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control393 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "52"
        __ctrl.Value = "52"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control394 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control394() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "53"
        __ctrl.Value = "53"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control395 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control395() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "54"
        __ctrl.Value = "54"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control396 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "55"
        __ctrl.Value = "55"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control397 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "56"
        __ctrl.Value = "56"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control398 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control398() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "57"
        __ctrl.Value = "57"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control399 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control399() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "58"
        __ctrl.Value = "58"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control400 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control400() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "59"
        __ctrl.Value = "59"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control340 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control340(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control341

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control343

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control345

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control346

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control349

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control351

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control352

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control355

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control356

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control357

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control358

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control359

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control360

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control361

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control362

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control363

        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control364

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control365

        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control366

        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control367

        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control368

        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control369

        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control370

        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control371

        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control372

        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control373

        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control374

        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control375

        __ctrl.Add(__ctrl35)

        Dim __ctrl36 As Telerik.Web.UI.RadComboBoxItem
        __ctrl36 = Me.__BuildControl__control376

        __ctrl.Add(__ctrl36)

        Dim __ctrl37 As Telerik.Web.UI.RadComboBoxItem
        __ctrl37 = Me.__BuildControl__control377

        __ctrl.Add(__ctrl37)

        Dim __ctrl38 As Telerik.Web.UI.RadComboBoxItem
        __ctrl38 = Me.__BuildControl__control378

        __ctrl.Add(__ctrl38)

        Dim __ctrl39 As Telerik.Web.UI.RadComboBoxItem
        __ctrl39 = Me.__BuildControl__control379

        __ctrl.Add(__ctrl39)

        Dim __ctrl40 As Telerik.Web.UI.RadComboBoxItem
        __ctrl40 = Me.__BuildControl__control380

        __ctrl.Add(__ctrl40)

        Dim __ctrl41 As Telerik.Web.UI.RadComboBoxItem
        __ctrl41 = Me.__BuildControl__control381

        __ctrl.Add(__ctrl41)

        Dim __ctrl42 As Telerik.Web.UI.RadComboBoxItem
        __ctrl42 = Me.__BuildControl__control382

        __ctrl.Add(__ctrl42)

        Dim __ctrl43 As Telerik.Web.UI.RadComboBoxItem
        __ctrl43 = Me.__BuildControl__control383

        __ctrl.Add(__ctrl43)

        Dim __ctrl44 As Telerik.Web.UI.RadComboBoxItem
        __ctrl44 = Me.__BuildControl__control384

        __ctrl.Add(__ctrl44)

        Dim __ctrl45 As Telerik.Web.UI.RadComboBoxItem
        __ctrl45 = Me.__BuildControl__control385

        __ctrl.Add(__ctrl45)

        Dim __ctrl46 As Telerik.Web.UI.RadComboBoxItem
        __ctrl46 = Me.__BuildControl__control386

        __ctrl.Add(__ctrl46)

        Dim __ctrl47 As Telerik.Web.UI.RadComboBoxItem
        __ctrl47 = Me.__BuildControl__control387

        __ctrl.Add(__ctrl47)

        Dim __ctrl48 As Telerik.Web.UI.RadComboBoxItem
        __ctrl48 = Me.__BuildControl__control388

        __ctrl.Add(__ctrl48)

        Dim __ctrl49 As Telerik.Web.UI.RadComboBoxItem
        __ctrl49 = Me.__BuildControl__control389

        __ctrl.Add(__ctrl49)

        Dim __ctrl50 As Telerik.Web.UI.RadComboBoxItem
        __ctrl50 = Me.__BuildControl__control390

        __ctrl.Add(__ctrl50)

        Dim __ctrl51 As Telerik.Web.UI.RadComboBoxItem
        __ctrl51 = Me.__BuildControl__control391

        __ctrl.Add(__ctrl51)

        Dim __ctrl52 As Telerik.Web.UI.RadComboBoxItem
        __ctrl52 = Me.__BuildControl__control392

        __ctrl.Add(__ctrl52)

        Dim __ctrl53 As Telerik.Web.UI.RadComboBoxItem
        __ctrl53 = Me.__BuildControl__control393

        __ctrl.Add(__ctrl53)

        Dim __ctrl54 As Telerik.Web.UI.RadComboBoxItem
        __ctrl54 = Me.__BuildControl__control394

        __ctrl.Add(__ctrl54)

        Dim __ctrl55 As Telerik.Web.UI.RadComboBoxItem
        __ctrl55 = Me.__BuildControl__control395

        __ctrl.Add(__ctrl55)

        Dim __ctrl56 As Telerik.Web.UI.RadComboBoxItem
        __ctrl56 = Me.__BuildControl__control396

        __ctrl.Add(__ctrl56)

        Dim __ctrl57 As Telerik.Web.UI.RadComboBoxItem
        __ctrl57 = Me.__BuildControl__control397

        __ctrl.Add(__ctrl57)

        Dim __ctrl58 As Telerik.Web.UI.RadComboBoxItem
        __ctrl58 = Me.__BuildControl__control398

        __ctrl.Add(__ctrl58)

        Dim __ctrl59 As Telerik.Web.UI.RadComboBoxItem
        __ctrl59 = Me.__BuildControl__control399

        __ctrl.Add(__ctrl59)

        Dim __ctrl60 As Telerik.Web.UI.RadComboBoxItem
        __ctrl60 = Me.__BuildControl__control400

        __ctrl.Add(__ctrl60)
    End Sub

    '''<summary>
    '''__BuildControlVal_MinuteRadComboBox builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVal_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox()

        Me.Val_MinuteRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Val_MinuteRadComboBox"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(45.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        Me.__BuildControl__control340(__ctrl.Items)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlValidationScriptDiv builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlValidationScriptDiv() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ValidationScriptDiv = __ctrl

        __ctrl.ID = "ValidationScriptDiv"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                            "))

        Dim __ctrl1 As Telerik.Web.UI.RadComboBox
        __ctrl1 = Me.__BuildControlValidationScripts
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                            <strong>Validate Password every day at:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                            <div style=""padding-top: 3px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                "))

        Dim __ctrl2 As Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlVal_HourRadComboBox
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                &nbsp;Hour&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                        "))

        Dim __ctrl3 As Telerik.Web.UI.RadComboBox
        __ctrl3 = Me.__BuildControlVal_MinuteRadComboBox
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                                &nbsp;Minute" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordValidationTab builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordValidationTab() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView()

        Me.PasswordValidationTab = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordValidationTab"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43417, 517, True))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlValidationScriptDiv
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                   </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel6 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel6() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        Me.Label6 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label6"

        __ctrl.Text = "UserName Field Name:"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlWebUser_ID builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlWebUser_ID() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()

        Me.WebUser_ID = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "WebUser_ID"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = 200

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel8 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabel8() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        Me.Label8 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label8"

        __ctrl.Text = "Password Field Name:"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlWebPassword_ID builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlWebPassword_ID() As System.Web.UI.WebControls.TextBox

        Dim __ctrl As System.Web.UI.WebControls.TextBox

        __ctrl = New System.Web.UI.WebControls.TextBox()

        Me.WebPassword_ID = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "WebPassword_ID"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(410.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxLength = 200

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlBrowserPage builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBrowserPage() As Telerik.Web.UI.RadPageView

        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView()

        Me.BrowserPage = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "BrowserPage"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; background-color: White; z-index: 100;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43934, 537, True))

        Dim __ctrl1 As System.Web.UI.WebControls.Label
        __ctrl1 = Me.__BuildControlLabel6
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                        <div style=""float: left; width: 275px;"">"))

        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlWebUser_ID
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <td style=""width: 150px; height: 28px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                        <div style=""float: left;"">"))

        Dim __ctrl3 As System.Web.UI.WebControls.Label
        __ctrl3 = Me.__BuildControlLabel8
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                        <div style=""float: left; width: 275px;"">"))

        Dim __ctrl4 As System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlWebPassword_ID
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                    </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "                </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadMultiPage1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage

        Dim __ctrl As Telerik.Web.UI.RadMultiPage

        __ctrl = New Telerik.Web.UI.RadMultiPage()

        Me.RadMultiPage1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadMultiPage1"

        __ctrl.SelectedIndex = 0

        __ctrl.Width = New System.Web.UI.WebControls.Unit(704.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.CssClass = "multiPage"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" <!--Float left is required here so the Multipage is of correct height -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- Beginning of Password Details Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                 "        "))

        Dim __ctrl1 As Telerik.Web.UI.RadPageView
        __ctrl1 = Me.__BuildControlPasswordDetailsPage
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Password Details Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- Beginning of Notes Tab (need background White and style settings so ajaxToolkit:PasswordStrength does" & _
                        "n't show cross tab. Also setting height above in javascript)-->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl2 As Telerik.Web.UI.RadPageView
        __ctrl2 = Me.__BuildControlNotesPage
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Notes Tab -->  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         <!-- Beginning of Security Tab (need background White and style settings so ajaxToolkit:PasswordStrength d" & _
                        "oesn't show cross tab. Also setting height above in javascript)-->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl3 As Telerik.Web.UI.RadPageView
        __ctrl3 = Me.__BuildControlSecurityPage
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Security Tab -->  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- Beginning of Reset Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl4 As Telerik.Web.UI.RadPageView
        __ctrl4 = Me.__BuildControlPasswordResetOptionsTab
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Reset Options Tab -->  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- Beginning of Validation Schedule Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl5 As Telerik.Web.UI.RadPageView
        __ctrl5 = Me.__BuildControlPasswordValidationTab
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44471, 257, True))

        Dim __ctrl6 As Telerik.Web.UI.RadPageView
        __ctrl6 = Me.__BuildControlBrowserPage
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- End of Browser Form Fields Tab -->  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlwrapper builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlwrapper() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.wrapper = __ctrl

        __ctrl.ID = "wrapper"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; text-align: left;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         "))

        Dim __ctrl1 As Telerik.Web.UI.RadTabStrip
        __ctrl1 = Me.__BuildControlRadTabStrip1
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl2 As Telerik.Web.UI.RadMultiPage
        __ctrl2 = Me.__BuildControlRadMultiPage1
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlRadAjaxPanel1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxPanel1() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel()

        Me.RadAjaxPanel1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadAjaxPanel1"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControlwrapper
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlImage3 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()

        Me.Image3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Image3"

        __ctrl.ImageUrl = "~/images/red-info-16.png"

        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSyncNotification builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyncNotification() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SyncNotification = __ctrl

        __ctrl.ID = "SyncNotification"

        __ctrl.Visible = False

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 20px; float: left;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControlImage3
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            &nbsp;Password Sync tasks will be queued if Password updated." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSaveButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        Me.SaveButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SaveButton"

        __ctrl.CssClass = "stLink2"

        __ctrl.CausesValidation = False

        __ctrl.OnClientClick = "return processSave();"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlSaveAddButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSaveAddButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        Me.SaveAddButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "SaveAddButton"

        __ctrl.CssClass = "stLink2"

        __ctrl.CausesValidation = False

        __ctrl.OnClientClick = "return processSave();"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Save & Add Another"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCancelButton builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCancelButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        Me.CancelButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "CancelButton"

        __ctrl.CssClass = "stLink2"

        __ctrl.CausesValidation = False

        __ctrl.OnClientClick = "Close_Window();"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 30px;")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Cancel"))

        Return __ctrl

    End Function

End Class
End Namespace
