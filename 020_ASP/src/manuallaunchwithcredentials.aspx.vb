Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares the page's server controls. ASP.NET sets each field to the markup control whose ID
''' matches its name, and WithEvents lets handlers use Handles.
''' </summary>
Public Class remotesessionlauncher_manuallaunchwithcredentials
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents DescriptionLabel As Label
    Protected WithEvents Label4 As Label
    ''' <summary>
    ''' A RadSearchBox raises a Search event with the chosen text when the user picks or submits an
    ''' entry.
    ''' </summary>
    Protected WithEvents RadSearchBox1 As Telerik.Web.UI.RadSearchBox
    Protected WithEvents Label6 As Label
    ''' <summary>
    ''' A RadioButtonList allows one choice, read through SelectedValue; it is an empty string when
    ''' nothing is chosen.
    ''' </summary>
    Protected WithEvents RemoteConnectionType As RadioButtonList
    Protected WithEvents Label7 As Label
    ''' <summary>
    ''' The port arrives as text from a TextBox, so it has to be parsed and range-checked before it
    ''' is used as a number.
    ''' </summary>
    Protected WithEvents RemoteConnectionPortNumber As TextBox
    Protected WithEvents Label1 As Label
    Protected WithEvents RemoteConnectionParameters As TextBox
    Protected WithEvents Label2 As Label
    Protected WithEvents Reason As TextBox
    ''' <summary>
    ''' HtmlGenericControl containers can be hidden or shown as a whole through Visible, which
    ''' controls everything inside them.
    ''' </summary>
    Protected WithEvents ProvideAccessReason As HtmlGenericControl
    Protected WithEvents ManualCredentials As HtmlGenericControl
    Protected WithEvents LaunchButton As LinkButton
    Protected WithEvents CloseButton As LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents RemoteSessionAPIKey As TextBox
    Protected WithEvents PopUpMessage As HtmlGenericControl
    ''' <summary>
    ''' HostID and HostName are ordinary TextBoxes, so their values round-trip through postback like
    ''' any input.
    ''' </summary>
    Protected WithEvents HostID As TextBox
    Protected WithEvents HostName As TextBox
    Protected WithEvents QueryHostButton As LinkButton
    Protected WithEvents form1 As HtmlForm

End Class
