Namespace ASP
Partial Public Class passwords_shared_recyclebin_aspx
    Inherits Global.passwords_shared_recyclebin

    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField1FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField1FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField2FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField2FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField3FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField3FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField4FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField4FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField5FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField5FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField6FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField6FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField7FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField7FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField8FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField8FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField9FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField9FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.GenericField10FieldType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenericField10FieldType"
        ctrl.Visible = False
        ctrl.Text = ""
        Return ctrl
    End Function

    '''<summary>
    '''TheValue control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.TheValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TheValue"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    '''<summary>
    '''ObjectID control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.ObjectID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectID"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    '''<summary>
    '''ObjectValue control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectValue() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.ObjectValue = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ObjectValue"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    '''<summary>
    '''PasswordID control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordID() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.PasswordID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordID"
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    '''<summary>
    '''PG_IncludeAlphaSpecial control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeAlphaSpecial() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeAlphaSpecial = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeAlphaSpecial"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''PG_IncludeWordPhrases control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_IncludeWordPhrases() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.PG_IncludeWordPhrases = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_IncludeWordPhrases"
        ctrl.Text = ""
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''MinLength control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.MinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MinLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''MaxLength control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.MaxLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaxLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''LowerCaseChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.LowerCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LowerCaseChars"
        ctrl.Text = "Lower-case"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''UpperCaseChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.UpperCaseChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "UpperCaseChars"
        ctrl.Text = "Upper-case"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''NumberChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.NumberChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumberChars"
        ctrl.Text = "Numbers"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''IncludeHigherAlphaRatio control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeHigherAlphaRatio = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeHigherAlphaRatio"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''IncludeAmbiguousChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeAmbiguousChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeAmbiguousChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''IncludeSpecialChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeSpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeSpecialChars"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''SpecialChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.SpecialChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SpecialChars"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''IncludeBrackets control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As System.Web.UI.WebControls.CheckBox
        Dim ctrl As New System.Web.UI.WebControls.CheckBox()
        Me.IncludeBrackets = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "IncludeBrackets"
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''BracketChars control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.BracketChars = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BracketChars"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''PG_NumberOfWords control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_NumberOfWords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.PG_NumberOfWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_NumberOfWords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''PG_MaximumWordLength control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_MaximumWordLength() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.PG_MaximumWordLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_MaximumWordLength"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''PG_PrefixAppendWords control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_PrefixAppendWords() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.PG_PrefixAppendWords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_PrefixAppendWords"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''PG_SeparateWordsWith control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_SeparateWordsWith() As System.Web.UI.WebControls.TextBox
        Dim ctrl As New System.Web.UI.WebControls.TextBox()
        Me.PG_SeparateWordsWith = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PG_SeparateWordsWith"
        ctrl.Width = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = False
        Return ctrl
    End Function

    '''<summary>
    '''hiddenPasswordField control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenPasswordField() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddenPasswordField = ctrl
        ctrl.ID = "hiddenPasswordField"
        ctrl.Attributes.Add("type", "hidden")
        Return ctrl
    End Function

    '''<summary>
    '''hiddenDocumentProperties control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhiddenDocumentProperties() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddenDocumentProperties = ctrl
        ctrl.ID = "hiddenDocumentProperties"
        ctrl.Attributes.Add("type", "hidden")
        Return ctrl
    End Function

    '''<summary>
    '''GetValueButton control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGetValueButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.GetValueButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GetValueButton"
        ctrl.CausesValidation = False
        ctrl.Attributes.Add("style", "display: none;")
        Return ctrl
    End Function

    '''<summary>
    '''PasswordViewedLink control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordViewedLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlAnchor()
        Me.PasswordViewedLink = ctrl
        ctrl.ID = "PasswordViewedLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddPasswordViewedEvent
        Return ctrl
    End Function

    '''<summary>
    '''AddAuditLink control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAddAuditLink() As System.Web.UI.HtmlControls.HtmlAnchor
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlAnchor()
        Me.AddAuditLink = ctrl
        ctrl.ID = "AddAuditLink"
        ctrl.HRef = "#"
        AddHandler ctrl.ServerClick, AddressOf Me.AddAuditEvent
        Return ctrl
    End Function

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPopUpMessage() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopUpMessage = ctrl
        ctrl.ID = "PopUpMessage"
        ctrl.Attributes.Add("class", "popupmessage")
        Return ctrl
    End Function

End Class
End Namespace
