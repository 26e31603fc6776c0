Namespace ASP
Partial Public Class admin_useraccountpolicies_edit_aspx
    Inherits Global.admin_useraccountpolicies_edit

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control105() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        __ctrl.Value = "9"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control107() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        __ctrl.Value = "11"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control108() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Duo Push Authentication"
        __ctrl.Value = "13"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and SafeNet Authentication"
        __ctrl.Value = "15"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control110() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and One-Time Password"
        __ctrl.Value = "17"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control111() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RADIUS Authentication"
        __ctrl.Value = "20"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control112() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        __ctrl.Value = "5"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RSA SecurID Authentication"
        __ctrl.Value = "6"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control114() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ScramblePad Authentication"
        __ctrl.Value = "7"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control115() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        __ctrl.Value = "10"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        __ctrl.Value = "12"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control117() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Push Authentication"
        __ctrl.Value = "14"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        __ctrl.Value = "16"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control119() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        __ctrl.Value = "18"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Separate Password"
        __ctrl.Value = "8"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        __ctrl.Value = "19"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        __ctrl.Value = "21"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control98(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control99()
        __ctrl.Add(item)
        Dim item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control100()
        __ctrl.Add(item0)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control101()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control102()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control103()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control104()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control105()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control106()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control107()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control108()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control109()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control110()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control111()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control112()
        __ctrl.Add(item12)
        Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control113()
        __ctrl.Add(item13)
        Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control114()
        __ctrl.Add(item14)
        Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control115()
        __ctrl.Add(item15)
        Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control116()
        __ctrl.Add(item16)
        Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control117()
        __ctrl.Add(item17)
        Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control118()
        __ctrl.Add(item18)
        Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control119()
        __ctrl.Add(item19)
        Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control120()
        __ctrl.Add(item20)
        Dim item21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control121()
        __ctrl.Add(item21)
        Dim item22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control122()
        __ctrl.Add(item22)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.AuthenticationOption = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthenticationOption"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control98(__ctrl.Items)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Vertical"
        __ctrl.Value = "V"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Horizontal"
        __ctrl.Value = "H"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control123(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control124()
        __ctrl.Add(item)
        Dim item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control125()
        __ctrl.Add(item0)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control126()
        __ctrl.Add(item1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNavigationMenuType() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.NavigationMenuType = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NavigationMenuType"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control123(__ctrl.Items)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBaseColor() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.BaseColor = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColor"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(296.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBackgroundColor() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.BackgroundColor = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColor"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(296.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.RadPageView1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadPageView1"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1355, 1109, True))
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPasswordVisibility()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2464, 667, True))
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAutoGeneratePasswords()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3131, 610, True))
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlEnableSearchStickiness()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3741, 663, True))
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlShowActionsToolbar()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4404, 584, True))
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlClickToOpenNavMenu()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4988, 612, True))
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlLocaleComboBox()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5600, 613, True))
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAuthenticationOption()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6213, 721, True))
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlNavigationMenuType()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6934, 554, True))
        Dim __ctrl9 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlBaseColor()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7488, 683, True))
        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlBackgroundColor()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr> " & vbCrLf & "                        </table>" & vbCrLf & "                    </div>" & vbCrLf & "                "))

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "True"
        __ctrl.Value = "True"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "False"
        __ctrl.Value = "False"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128()
        __ctrl.Add(item)
        Dim item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129()
        __ctrl.Add(item0)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130()
        __ctrl.Add(item1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlP_ShowHeader() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.P_ShowHeader = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "P_ShowHeader"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control127(__ctrl.Items)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "True"
        __ctrl.Value = "True"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "False"
        __ctrl.Value = "False"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control131(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132()
        __ctrl.Add(item)
        Dim item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133()
        __ctrl.Add(item0)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134()
        __ctrl.Add(item1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlP_ShowFilters() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.P_ShowFilters = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "P_ShowFilters"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control131(__ctrl.Items)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "True"
        __ctrl.Value = "True"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "False"
        __ctrl.Value = "False"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control135(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control136()
        __ctrl.Add(item)
        Dim item0 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control137()
        __ctrl.Add(item0)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control138()
        __ctrl.Add(item1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRA_ShowHeader() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.RA_ShowHeader = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RA_ShowHeader"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control135(__ctrl.Items)

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Ignore"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "True"
        __ctrl.Value = "True"

        Return __ctrl
    End Function
End Class
End Namespace
