Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_handshake_inlinestatus
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the controls of a status page for an access request: label pairs for the request's
    ''' details, name and status labels for two approvers, a Timer, and a row of Hidden_ text boxes
    ''' inside MainPanel. Timer1_Tick does nothing itself, but each tick is still a postback, so the
    ''' page lifecycle runs again on every tick. The page framework assigns each field from the
    ''' control whose ID equals its name.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' WithEvents alone attaches nothing. Timer1_Tick has no Handles clause naming this field, so
    ''' it gets the tick only through wiring made outside this class.
    ''' </summary>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RequestingAccessToLabel As Label
    Protected WithEvents RequestingAccessTo As Label
    Protected WithEvents TitleLabel As Label
    Protected WithEvents Title As Label
    Protected WithEvents PasswordListLabel As Label
    Protected WithEvents PasswordList As Label
    Protected WithEvents PermissionLabel As Label
    Protected WithEvents Permission As Label
    Protected WithEvents UserOrSecurityGroupLabel As Label
    Protected WithEvents UserOrSecurityGroup As Label
    Protected WithEvents AccessExpiresAtLabel As Label
    Protected WithEvents AccessExpiresAt As Label
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' Each approver has a name label and a status label, and this class declares two such pairs.
    ''' </summary>
    Protected WithEvents Approver1Name As Label
    Protected WithEvents Approver1Status As Label
    Protected WithEvents Approver2Name As Label
    Protected WithEvents Approver2Status As Label
    Protected WithEvents InstructionsLabel As Label
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' The Hidden_ fields are ordinary TextBox controls. Their text goes back to the server with
    ''' the form on each postback, the timer's included, so whatever the page puts in them carries
    ''' across ticks.
    ''' </summary>
    Protected WithEvents Hidden_PasswordListID As TextBox
    Protected WithEvents Hidden_PasswordList As TextBox
    Protected WithEvents Hidden_PasswordID As TextBox
    Protected WithEvents Hidden_Title As TextBox
    Protected WithEvents Hidden_UserID As TextBox
    Protected WithEvents Hidden_UserName As TextBox
    Protected WithEvents Hidden_SecurityGroupID As TextBox
    Protected WithEvents Hidden_SecurityGroupName As TextBox
    Protected WithEvents Hidden_Permission As TextBox
    Protected WithEvents Hidden_AccessExpiresAt As TextBox
    Protected WithEvents Hidden_AccessExpiresOnPasswordChange As TextBox
    Protected WithEvents Hidden_AccessNotes As TextBox
    Protected WithEvents Hidden_OneTimeAccess As TextBox
    Protected WithEvents Hidden_MobileAccess As TextBox
    Protected WithEvents Hidden_ResetPasswordAccessExpires As TextBox
    Protected WithEvents form1 As HtmlForm

    ''' <summary>Wired to Timer1 (every second). What the tick reloads (the request's approval status) is the
    ''' page's own logic, which is not in the project; the tick is the partial postback that redraws the panel.</summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
