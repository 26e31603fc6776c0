' Code-behind of ~/passwords/shared/viewpasswords.aspx. The page's own logic is not in the project: this
' holds only what its generated class uses (the control fields, the handlers it wires and the functions
' its data bindings call).
Imports System.Web.UI
Imports Passwordstate

Partial Public Class passwords_Shared_viewpasswords
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents AddAuditLink As HtmlControls.HtmlAnchor
    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents APIInformation, ActionsToolbar, ActionsToolbar2, GridActions, GridActions2, GridActions3, GridHeaderInformation, ListAdminActions, ListAdminActions2, ModifyActions As HtmlControls.HtmlGenericControl
    Protected WithEvents ModifyActions2, PasswordListTitle, PopUpMessage, outerPageContainer As HtmlControls.HtmlGenericControl
    Protected WithEvents ScreenOptionsIcon As HtmlControls.HtmlImage
    Protected WithEvents hiddenPasswordField As HtmlControls.HtmlInputHidden
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents ActionsToolbarPanel, ActionsToolbarPanel2, ChartPanel, MainPanel, PasswordsPanel, RecentActivityPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RadCodeBlock2, RadCodeBlock4 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents GridActionsComboBox, GridActionsComboBox2, GridActionsComboBox3, ListAdminActionsComboBox, ListAdminActionsComboBox2 As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadGrid1, RadGrid2 As Telerik.Web.UI.RadGrid
    Protected WithEvents RadComboBox1 As Telerik.Web.UI.RadTextBox
    Protected WithEvents AccountType_Visible, Description_Visible, ExpiryDate_Visible, FavoritePasswordList, GenericField10_Visible, GenericField1_Visible, GenericField2_Visible, GenericField3_Visible, GenericField4_Visible, GenericField5_Visible As WebControls.CheckBox
    Protected WithEvents GenericField6_Visible, GenericField7_Visible, GenericField8_Visible, GenericField9_Visible, Notes_Visible, PasswordStrength_Visible, Password_Visible, URL_Visible, UserName_Visible As WebControls.CheckBox
    Protected WithEvents LoadingAnimation, PasswordListImage, PasswordStrengthImage, RecentyActivityImage, SharedPrivateImage, ViewGuideImage As WebControls.Image
    Protected WithEvents EraseButton, Img1, SearchButton As WebControls.ImageButton
    Protected WithEvents APIKey, PasswordListIDLabel, PermissionsLabel, SharedPrivateLabel As WebControls.Label
    Protected WithEvents AddButton, AddButton2, ClearFilterButton, ClearFilterButton2, DocumentsButton, DocumentsButton2, EnumeratedPermissionsButton, ExportButton, ExportHistoryButton, ExportPasswordStrengthButton As WebControls.LinkButton
    Protected WithEvents ExportPermissionsButton, GetValueButton, LinkButton2, OneTimeAccessButton, PasswordStrengthButton, PermalinkButton, PermalinkButton2, RefreshAuditingButton, ViewGuideButton As WebControls.LinkButton
    Protected WithEvents GenericField10FieldType, GenericField10_Label, GenericField1FieldType, GenericField1_Label, GenericField2FieldType, GenericField2_Label, GenericField3FieldType, GenericField3_Label, GenericField4FieldType, GenericField4_Label As WebControls.TextBox
    Protected WithEvents GenericField5FieldType, GenericField5_Label, GenericField6FieldType, GenericField6_Label, GenericField7FieldType, GenericField7_Label, GenericField8FieldType, GenericField8_Label, GenericField9FieldType, GenericField9_Label As WebControls.TextBox
    Protected WithEvents ObjectID, ObjectValue, PasswordAuditingFilter, PasswordID, TheValue, graphStyle As WebControls.TextBox

    ' AddAuditLink's ServerClick: the client puts "type¿title¿description¿passwordID¿list¿listID¿username" of the
    ' copied item in hiddenPasswordField; a copied password or username is audited (and a password's copy
    ' notifies the list's subscribers and counts as a one-time access), then the grids are refreshed.
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim parts() As String = hiddenPasswordField.Value.Split("¿"c)
        If parts.Length < 7 OrElse Session("PassiveNode") = True Then Return
        Dim what As String = If(parts(0) = "Password", "Password", If(parts(0) = "UserName", "UserName", ""))
        If what = "" Then Return
        Dim details As String = "(Title = " & parts(1) & If(parts(6) <> "", ", UserName = " & parts(6), "") & If(parts(2) <> "", ", Description = " & parts(2), "") & ")."
        Dim display As String = Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") copied the " & what & " for '" & parts(1) & "' (" & parts(4) & ") to the clipboard. " & details
        If what = "Password" Then
            Email.NotifySubscribers("Password Copied To Clipboard", parts(5), parts(4), parts(3), parts(1), "")
            Password.CheckIfOneTimeAccess(parts(3), parts(1), parts(5), parts(4))
        End If
        Audit.AddAuditing(what & " Copied to Clipboard", display, parts(5), parts(3))
        RadGrid1.Rebind()
        RadGrid2.Rebind()
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ClearClipboard", "top.initiateClipboardClear();", True)
    End Sub

    ' The row menu of RadGrid1: the item clicked acts on its row's password; the items that open another
    ' page of the list go there with the password in the session (the others run client-side).
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        Dim row As Telerik.Web.UI.GridDataItem = TryCast(CType(sender, Control).NamingContainer, Telerik.Web.UI.GridDataItem)
        If row Is Nothing Then Return
        Session("PasswordID") = row.GetDataKeyValue("PasswordID")
        Session("Title") = row.GetDataKeyValue("Title")
        Select Case e.Item.Text
            Case "View Password Reset Dependencies" : Response.Redirect("viewdependencies.aspx")
            Case "View Individual Password Permissions" : Response.Redirect("viewpasswordpermissions.aspx")
            Case "View Documents" : Response.Redirect("/passwords/documents/passworddocuments.aspx")
        End Select
    End Sub

    ' One asterisk per character, or PasswordMaskingLength of them when that is set.
    Protected Function MaskPassword(strPassword As String) As String
        Dim length As Integer = If(Session("PasswordMaskingLength") Is Nothing OrElse Session("PasswordMaskingLength") = 0, strPassword.Length, Session("PasswordMaskingLength"))
        Return New String("*"c, Math.Max(length, 1))
    End Function

    Private Shared ReadOnly StrengthTexts() As String = {"Very Poor", "Weak", "Average", "Strong", "Excellent"}

    ' The 0-4 strength of a password against the user's strength policy in the session, as its label.
    Protected Function GetPasswordStrengthText2(ByVal strPassword As String) As String
        Return GetPasswordStrengthText(Password.getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase")).ToString())
    End Function

    ' A stored 0-4 strength score (the PasswordStrength column) as its label, and as its image.
    Protected Function GetPasswordStrengthText(ByVal strScore As String) As String
        Dim score As Integer
        Return If(Integer.TryParse(strScore, score) AndAlso score >= 0 AndAlso score <= 4, StrengthTexts(score), "")
    End Function

    Protected Function GetPasswordStrengthImage(ByVal strScore As String) As String
        Dim score As Integer
        Return If(Integer.TryParse(strScore, score) AndAlso score >= 0 AndAlso score <= 4, "/images/pstrength" & score & "_l.png", "")
    End Function
End Class
