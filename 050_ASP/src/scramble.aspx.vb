Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class logins_forms_scramble
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field name must match a control ID in the markup, with a compatible type, for the
    ''' generated class to assign it.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' Two System.Web.UI.Timer controls are declared, and each posts the page back when its own
    ''' Interval elapses while it is enabled.
    ''' </summary>
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents Timer2 As Global.System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents DialogTitleLabel As Label
    Protected WithEvents Logo As HtmlImage
    ''' <summary>
    ''' PinNo is a TextBox, so whatever is typed reaches the server only as text.
    ''' </summary>
    Protected WithEvents PinNo As TextBox
    Protected WithEvents LogonButton As LinkButton
    ''' <summary>
    ''' Number0 to Number9 and Letter0 to Letter9 form ten Label pairs, each pair sharing its digit.
    ''' </summary>
    Protected WithEvents Number0 As Label
    Protected WithEvents Letter0 As Label
    Protected WithEvents Number1 As Label
    Protected WithEvents Letter1 As Label
    Protected WithEvents Number2 As Label
    Protected WithEvents Letter2 As Label
    Protected WithEvents Number3 As Label
    Protected WithEvents Letter3 As Label
    Protected WithEvents Number4 As Label
    Protected WithEvents Letter4 As Label
    Protected WithEvents Number5 As Label
    Protected WithEvents Letter5 As Label
    Protected WithEvents Number6 As Label
    Protected WithEvents Letter6 As Label
    Protected WithEvents Number7 As Label
    Protected WithEvents Letter7 As Label
    Protected WithEvents Number8 As Label
    Protected WithEvents Letter8 As Label
    Protected WithEvents Number9 As Label
    Protected WithEvents Letter9 As Label
    Protected WithEvents GeneratePinNoButton As LinkButton
    Protected WithEvents StatusLabel As Label
    ''' <summary>
    ''' LogonButton2 is a Telerik RadButton, while LogonButton is a plain LinkButton; the generated
    ''' class assigns both.
    ''' </summary>
    Protected WithEvents LogonButton2 As Telerik.Web.UI.RadButton
    Protected WithEvents form1 As HtmlForm

End Class
