Namespace ASP
Partial Public Class passwords_shared_addpassword_aspx
    Inherits Global.passwords_shared_addpassword

    '''<summary>
    '''__BuildControlMainPanel builds the control MainPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel

        ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.CssClass = "mainPanel"

        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <div id=""paddingContainer"" class=""paddingContainer"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <div class=""title"">"))

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = Me.__BuildControlImage2()

        parser.AddParsedSubObject(__ctrl)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;Add New Password</div> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    <div class=""line"" style=""width: 200px;""></div>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl1 As Telerik.Web.UI.RadCodeBlock

        __ctrl1 = Me.__BuildControlRadCodeBlock2()

        parser.AddParsedSubObject(__ctrl1)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl2 As Telerik.Web.UI.RadAjaxPanel

        __ctrl2 = Me.__BuildControlRadAjaxPanel1()

        parser.AddParsedSubObject(__ctrl2)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     <div id=""popupFooter"" class=""popupFooter"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl3 = Me.__BuildControlSyncNotification()

        parser.AddParsedSubObject(__ctrl3)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton

        __ctrl4 = Me.__BuildControlSaveButton()

        parser.AddParsedSubObject(__ctrl4)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl5 As System.Web.UI.WebControls.LinkButton

        __ctrl5 = Me.__BuildControlSaveAddButton()

        parser.AddParsedSubObject(__ctrl5)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton

        __ctrl6 = Me.__BuildControlCancelButton()

        parser.AddParsedSubObject(__ctrl6)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     "))

        __BuildControlMainPanel = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_IncludeAlphaSpecial builds the control PG_IncludeAlphaSpecial.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_IncludeAlphaSpecial() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = false

        __BuildControlPG_IncludeAlphaSpecial = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_IncludeWordPhrases builds the control PG_IncludeWordPhrases.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_IncludeWordPhrases() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = false

        __BuildControlPG_IncludeWordPhrases = ctrl

    End Function

    '''<summary>
    '''__BuildControlMinLength builds the control MinLength.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMinLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlMinLength = ctrl

    End Function

    '''<summary>
    '''__BuildControlMaxLength builds the control MaxLength.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMaxLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlMaxLength = ctrl

    End Function

    '''<summary>
    '''__BuildControlLowerCaseChars builds the control LowerCaseChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLowerCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = false

        __BuildControlLowerCaseChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlUpperCaseChars builds the control UpperCaseChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpperCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = false

        __BuildControlUpperCaseChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlNumberChars builds the control NumberChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumberChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = false

        __BuildControlNumberChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlIncludeHigherAlphaRatio builds the control IncludeHigherAlphaRatio.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIncludeHigherAlphaRatio() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = false

        __BuildControlIncludeHigherAlphaRatio = ctrl

    End Function

    '''<summary>
    '''__BuildControlIncludeAmbiguousChars builds the control IncludeAmbiguousChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIncludeAmbiguousChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = false

        __BuildControlIncludeAmbiguousChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlIncludeSpecialChars builds the control IncludeSpecialChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIncludeSpecialChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = false

        __BuildControlIncludeSpecialChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlSpecialChars builds the control SpecialChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSpecialChars() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlSpecialChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlIncludeBrackets builds the control IncludeBrackets.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlIncludeBrackets() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = false

        __BuildControlIncludeBrackets = ctrl

    End Function

    '''<summary>
    '''__BuildControlBracketChars builds the control BracketChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBracketChars() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlBracketChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_NumberOfWords builds the control PG_NumberOfWords.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_NumberOfWords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_NumberOfWords = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_MaximumWordLength builds the control PG_MaximumWordLength.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_MaximumWordLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_MaximumWordLength = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_PrefixAppendWords builds the control PG_PrefixAppendWords.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_PrefixAppendWords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_PrefixAppendWords = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_SeparateWordsWith builds the control PG_SeparateWordsWith.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_SeparateWordsWith() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_SeparateWordsWith = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_ExcludeChars builds the control PG_ExcludeChars.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_ExcludeChars() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_ExcludeChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_ExcludeChars"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_ExcludeChars = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_GeneratePattern builds the control PG_GeneratePattern.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_GeneratePattern() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.PG_GeneratePattern = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_GeneratePattern"
        ctrl.Visible = false

        __BuildControlPG_GeneratePattern = ctrl

    End Function

    '''<summary>
    '''__BuildControlPG_Pattern builds the control PG_Pattern.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPG_Pattern() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PG_Pattern = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_Pattern"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = false

        __BuildControlPG_Pattern = ctrl

    End Function

    '''<summary>
    '''__BuildControlBadPasswords builds the control BadPasswords.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBadPasswords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.BadPasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)

        Dim parser As System.Web.UI.IAttributeAccessor = CType(ctrl,System.Web.UI.IAttributeAccessor)

        parser.SetAttribute("style", "display: none;")

        __BuildControlBadPasswords = ctrl

    End Function

    '''<summary>
    '''__BuildControlBadPasswordFound builds the control BadPasswordFound.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBadPasswordFound() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.BadPasswordFound = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordFound"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)

        Dim parser As System.Web.UI.IAttributeAccessor = CType(ctrl,System.Web.UI.IAttributeAccessor)

        parser.SetAttribute("style", "display: none;")

        __BuildControlBadPasswordFound = ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordVisible builds the control PasswordVisible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordVisible() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PasswordVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordVisible"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)

        Dim parser As System.Web.UI.IAttributeAccessor = CType(ctrl,System.Web.UI.IAttributeAccessor)

        parser.SetAttribute("style", "display: none;")

        __BuildControlPasswordVisible = ctrl

    End Function

    '''<summary>
    '''__BuildControlUserNameVisible builds the control UserNameVisible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUserNameVisible() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.UserNameVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UserNameVisible"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)

        Dim parser As System.Web.UI.IAttributeAccessor = CType(ctrl,System.Web.UI.IAttributeAccessor)

        parser.SetAttribute("style", "display: none;")

        __BuildControlUserNameVisible = ctrl

    End Function

    '''<summary>
    '''__BuildControlPasswordStrengthVisible builds the control PasswordStrengthVisible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordStrengthVisible() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.PasswordStrengthVisible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthVisible"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)

        Dim parser As System.Web.UI.IAttributeAccessor = CType(ctrl,System.Web.UI.IAttributeAccessor)

        parser.SetAttribute("style", "display: none;")

        __BuildControlPasswordStrengthVisible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField1_Visible builds the control GenericField1_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField1_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1_Visible"
        ctrl.Visible = false

        __BuildControlGenericField1_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2_Visible builds the control GenericField2_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField2_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2_Visible"
        ctrl.Visible = false

        __BuildControlGenericField2_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField3_Visible builds the control GenericField3_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField3_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3_Visible"
        ctrl.Visible = false

        __BuildControlGenericField3_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField4_Visible builds the control GenericField4_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField4_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4_Visible"
        ctrl.Visible = false

        __BuildControlGenericField4_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField5_Visible builds the control GenericField5_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField5_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5_Visible"
        ctrl.Visible = false

        __BuildControlGenericField5_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField6_Visible builds the control GenericField6_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField6_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6_Visible"
        ctrl.Visible = false

        __BuildControlGenericField6_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField7_Visible builds the control GenericField7_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField7_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7_Visible"
        ctrl.Visible = false

        __BuildControlGenericField7_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField8_Visible builds the control GenericField8_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField8_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField8_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8_Visible"
        ctrl.Visible = false

        __BuildControlGenericField8_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField9_Visible builds the control GenericField9_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField9_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9_Visible"
        ctrl.Visible = false

        __BuildControlGenericField9_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField10_Visible builds the control GenericField10_Visible.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10_Visible() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As System.Web.UI.WebControls.CheckBox

        ctrl = New System.Web.UI.WebControls.CheckBox

        Me.GenericField10_Visible = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10_Visible"
        ctrl.Visible = false

        __BuildControlGenericField10_Visible = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField1FieldType builds the control GenericField1FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField1FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2FieldType builds the control GenericField2FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField2FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField3FieldType builds the control GenericField3FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField3FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField3FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField4FieldType builds the control GenericField4FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField4FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField4FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField5FieldType builds the control GenericField5FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField5FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField5FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField6FieldType builds the control GenericField6FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField6FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField6FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField7FieldType builds the control GenericField7FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField7FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField7FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField8FieldType builds the control GenericField8FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField8FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField8FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField9FieldType builds the control GenericField9FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField9FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField9FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField10FieldType builds the control GenericField10FieldType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField10FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FieldType"
        ctrl.Visible = false
        ctrl.Text = "1"

        __BuildControlGenericField10FieldType = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField1PasswordGeneratorID builds the control GenericField1PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField1PasswordGeneratorID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField1PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1PasswordGeneratorID"
        ctrl.Visible = false
        ctrl.Text = ""

        __BuildControlGenericField1PasswordGeneratorID = ctrl

    End Function

    '''<summary>
    '''__BuildControlGenericField2PasswordGeneratorID builds the control GenericField2PasswordGeneratorID.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. Do not modify the contents of this method with the code editor.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGenericField2PasswordGeneratorID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox

        ctrl = New System.Web.UI.WebControls.TextBox

        Me.GenericField2PasswordGeneratorID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2PasswordGeneratorID"
        ctrl.Visible = false
        ctrl.Text = ""

        __BuildControlGenericField2PasswordGeneratorID = ctrl

    End Function

End Class
End Namespace
