' Code-behind of ~/passwords/shared/recyclebin.aspx. The page's own logic is not in the project: this
' holds what its generated class uses (the control fields and the handlers it wires) and the data its grid binds.
Imports System.Web.UI
Imports Passwordstate

Partial Public Class passwords_shared_recyclebin
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents AddAuditLink, PasswordViewedLink As HtmlControls.HtmlAnchor
    Protected WithEvents ActionsToolbar, GridActions, ModifyActions, PopUpMessage As HtmlControls.HtmlGenericControl
    Protected WithEvents hiddenDocumentProperties, hiddenPasswordField As HtmlControls.HtmlInputHidden
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RadCodeBlock1, RadCodeBlock2 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents GridActionsComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents ViewGuideImage As WebControls.Image
    Protected WithEvents EmptyRecycleBinButton, GetValueButton, ReturnPasswordsButton As WebControls.LinkButton
    Protected WithEvents AccountType_Visible, Description_Visible, ExpiryDate_Visible, GenericField1_Visible, GenericField2_Visible, GenericField3_Visible, GenericField4_Visible, GenericField5_Visible, GenericField6_Visible, GenericField7_Visible As WebControls.CheckBox
    Protected WithEvents GenericField8_Visible, GenericField9_Visible, GenericField10_Visible, Notes_Visible, PasswordStrength_Visible, Password_Visible, URL_Visible, UserName_Visible As WebControls.CheckBox
    Protected WithEvents IncludeAmbiguousChars, IncludeBrackets, IncludeHigherAlphaRatio, IncludeSpecialChars, LowerCaseChars, NumberChars, PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, UpperCaseChars As WebControls.CheckBox
    Protected WithEvents GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType, GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType As WebControls.TextBox
    Protected WithEvents GenericField1_Label, GenericField2_Label, GenericField3_Label, GenericField4_Label, GenericField5_Label, GenericField6_Label, GenericField7_Label, GenericField8_Label, GenericField9_Label, GenericField10_Label As WebControls.TextBox
    Protected WithEvents BracketChars, MaxLength, MinLength, ObjectID, ObjectValue, PasswordID, PG_MaximumWordLength, PG_NumberOfWords, PG_PrefixAppendWords, PG_SeparateWordsWith, SpecialChars, TheValue As WebControls.TextBox

    ' The session the page's render reads (the list, the auto-hide settings), set up as every page does.
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
    End Sub

    ' The grid: the deleted passwords of the list in the session.
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = Password.QueryRecycleBin(Session("PasswordListID"))
    End Sub

    ' The row menu: Restore puts the row's password back in the list, Delete removes it for good.
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        Dim row As Telerik.Web.UI.GridDataItem = DirectCast(DirectCast(sender, Control).NamingContainer, Telerik.Web.UI.GridDataItem)
        Dim key = Function(name As String) row.GetDataKeyValue(name).ToString()
        If e.Item.Text = "Restore" OrElse e.Item.Text = "Delete" Then
            Password.RestoreOrDeletePassword(e.Item.Text = "Restore", key("PasswordID"), key("Title"), Session("PasswordList"), Session("PasswordListID"), key("UserName"), key("Description"))
        End If
        RadGrid1.Rebind()
    End Sub

    ' Empty Recycle Bin (the client confirms first): every deleted password of the list, for good.
    Protected Sub EmptyRecycleBinButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EmptyRecycleBinButton.Click
        For Each row As System.Data.DataRow In Password.QueryRecycleBin(Session("PasswordListID")).Rows
            Password.RestoreOrDeletePassword(False, row("PasswordID"), row("Title").ToString(), Session("PasswordList"), Session("PasswordListID"), row("UserName").ToString(), row("Description").ToString())
        Next
        RadGrid1.Rebind()
    End Sub

    Protected Sub ReturnPasswordsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReturnPasswordsButton.Click
        Response.Redirect("viewpasswords.aspx")
    End Sub

    ' AddAuditLink's ServerClick: hiddenPasswordField holds the copied item's "type¿title¿description¿passwordID¿username"
    ' (the commandargument of the grid's copy buttons); a copied password or user name of the list is audited, and a
    ' copied password notifies the list's subscribers.
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim parts() As String = hiddenPasswordField.Value.Split("¿"c)
        If parts.Length < 5 OrElse (parts(0) <> "Password" AndAlso parts(0) <> "UserName") OrElse Session("PassiveNode") = True Then Return
        If parts(0) = "Password" Then Email.NotifySubscribers("Password Copied To Clipboard", Session("PasswordListID"), Session("PasswordList"), parts(3), parts(1), "")
        AddPasswordAuditing(parts(0) & " Copied to Clipboard", "copied the " & parts(0), parts(3), parts(1), parts(4), parts(2))
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", "top.initiateClipboardClear();", True)
    End Sub

    ' PasswordViewedLink's ServerClick: hiddenPasswordField holds the shown password's "passwordID¿title¿¿masked¿strength¿username¿description"
    ' (the hiddenValues of the grid's show/hide buttons); the view is audited and the list's subscribers notified.
    Protected Sub AddPasswordViewedEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim parts() As String = hiddenPasswordField.Value.Split("¿"c)
        If parts.Length < 7 Then Return
        Email.NotifySubscribers("Password Viewed", Session("PasswordListID"), Session("PasswordList"), parts(0), parts(1), "")
        AddPasswordAuditing("Password Viewed", "viewed the password", parts(0), parts(1), parts(5), parts(6))
    End Sub

    Private Sub AddPasswordAuditing(ByVal activity As String, ByVal action As String, ByVal passwordID As String, ByVal title As String, ByVal userName As String, ByVal description As String)
        Audit.AddAuditing(activity, Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") " & action & " for '" & title & "' (" & Session("PasswordList") & "). (Title = " & title &
            If(userName <> "", ", UserName = " & userName, "") & If(description <> "", ", Description = " & description, "") & ").", Session("PasswordListID"), passwordID)
    End Sub

End Class
