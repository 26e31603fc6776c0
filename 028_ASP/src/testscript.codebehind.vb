Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

''' <summary>
''' Declares the page's server controls; ASP.NET assigns each field the markup control whose ID
''' equals its name. Implementing IRequiresSessionState gives the page read-write access to Session.
''' </summary>
Public Class passwords_validationscripts_testscript
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Literal1 and RadCodeBlock2 are separate controls from litHead and RadCodeBlock1, so code
    ''' must pick the right one by name.
    ''' </summary>
    Protected WithEvents Literal1 As Literal
    Protected WithEvents RadCodeBlock2 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    ''' <summary>
    ''' Telerik controls need a RadScriptManager on the page to load their client scripts, and a
    ''' page may hold only one.
    ''' </summary>
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    ''' <summary>
    ''' A page may hold only one RadAjaxManager, which defines which controls update which others
    ''' through Ajax.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    ''' <summary>
    ''' An HtmlGenericControl is a server-side plain HTML element; code can set its Visible,
    ''' Attributes or Style but has no typed content.
    ''' </summary>
    Protected WithEvents editor As HtmlGenericControl
    ''' <summary>
    ''' From here on, most input fields are paired with an HtmlGenericControl named after the field
    ''' plus "Div". Setting that container's Visible removes the field and everything around it from
    ''' the output as one unit.
    ''' </summary>
    Protected WithEvents Hosts As TextBox
    Protected WithEvents InstanceName As TextBox
    Protected WithEvents InstanceNameDiv As HtmlGenericControl
    Protected WithEvents Title As TextBox
    Protected WithEvents TitleDiv As HtmlGenericControl
    Protected WithEvents URL As TextBox
    Protected WithEvents URLDiv As HtmlGenericControl
    Protected WithEvents Port As TextBox
    Protected WithEvents PortDiv As HtmlGenericControl
    Protected WithEvents SQLPort As TextBox
    Protected WithEvents SQLPortDiv As HtmlGenericControl
    Protected WithEvents FQDN As TextBox
    Protected WithEvents FQDNDiv As HtmlGenericControl
    Protected WithEvents Username As TextBox
    Protected WithEvents UsernameDiv As HtmlGenericControl
    ''' <summary>
    ''' GenericField1 is the only generic field that also has its own Label control, so only its
    ''' caption can be changed from code.
    ''' </summary>
    Protected WithEvents GenericField1Label As Label
    Protected WithEvents GenericField1 As TextBox
    Protected WithEvents GenericField1Div As HtmlGenericControl
    Protected WithEvents GenericField2 As TextBox
    Protected WithEvents GenericField2Div As HtmlGenericControl
    Protected WithEvents GenericField3 As TextBox
    Protected WithEvents GenericField3Div As HtmlGenericControl
    Protected WithEvents GenericField4 As TextBox
    Protected WithEvents GenericField4Div As HtmlGenericControl
    Protected WithEvents GenericField5 As TextBox
    Protected WithEvents GenericField5Div As HtmlGenericControl
    Protected WithEvents GenericField6 As TextBox
    Protected WithEvents GenericField6Div As HtmlGenericControl
    Protected WithEvents GenericField7 As TextBox
    Protected WithEvents GenericField7Div As HtmlGenericControl
    Protected WithEvents GenericField8 As TextBox
    Protected WithEvents GenericField8Div As HtmlGenericControl
    Protected WithEvents GenericField9 As TextBox
    Protected WithEvents GenericField9Div As HtmlGenericControl
    Protected WithEvents GenericField10 As TextBox
    Protected WithEvents GenericField10Div As HtmlGenericControl
    Protected WithEvents CurrentPassword As TextBox
    Protected WithEvents CurrentPasswordDiv As HtmlGenericControl
    Protected WithEvents COMPlusName As TextBox
    Protected WithEvents COMPlusNameDiv As HtmlGenericControl
    Protected WithEvents ApplicationPoolName As TextBox
    Protected WithEvents ApplicationPoolNameDiv As HtmlGenericControl
    Protected WithEvents ServiceName As TextBox
    Protected WithEvents ServiceNameDiv As HtmlGenericControl
    Protected WithEvents TaskName As TextBox
    Protected WithEvents TaskNameDiv As HtmlGenericControl
    ''' <summary>
    ''' The pattern breaks here. OperatingSystems is a RadComboBox, read by SelectedValue, and its
    ''' container is OperatingSystemDiv, in the singular.
    ''' </summary>
    Protected WithEvents OperatingSystems As Telerik.Web.UI.RadComboBox
    Protected WithEvents OperatingSystemDiv As HtmlGenericControl
    Protected WithEvents Dependencies As TextBox
    Protected WithEvents DependenciesDiv As HtmlGenericControl
    Protected WithEvents PrivilegedAccountUserName As TextBox
    Protected WithEvents PrivilegedAccountUserNameDiv As HtmlGenericControl
    Protected WithEvents PrivilegedAccountPassword As TextBox
    Protected WithEvents PrivilegedAccountPasswordDiv As HtmlGenericControl
    ''' <summary>
    ''' KeyType is a RadioButtonList, so only one key type can be chosen, and it is read through
    ''' SelectedValue.
    ''' </summary>
    Protected WithEvents KeyType As RadioButtonList
    Protected WithEvents KeyTypeDiv As HtmlGenericControl
    ''' <summary>
    ''' The container names differ from their fields: PassPhrase sits in
    ''' PrivilegedAccountPassPhraseDiv and PrivateKey in PrivilegedAccountPrivKeyDiv.
    ''' </summary>
    Protected WithEvents PassPhrase As TextBox
    Protected WithEvents PrivilegedAccountPassPhraseDiv As HtmlGenericControl
    Protected WithEvents PrivateKey As TextBox
    Protected WithEvents PrivilegedAccountPrivKeyDiv As HtmlGenericControl
    ''' <summary>
    ''' Results and its container ResultsDiv are separate from OutputDiv, so showing one does not
    ''' show the other.
    ''' </summary>
    Protected WithEvents Results As TextBox
    Protected WithEvents ResultsDiv As HtmlGenericControl
    Protected WithEvents OutputDiv As HtmlGenericControl
    ''' <summary>
    ''' Controls inside MainPanel post back through Ajax, and only the panel's content is
    ''' re-rendered.
    ''' </summary>
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PermissionLabel As Label
    Protected WithEvents RunScriptButton As LinkButton
    Protected WithEvents ClearResultsButton As LinkButton
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' RadCodeBlock1 lets the server code blocks inside it coexist with Ajax updates, which
    ''' otherwise fail when a Controls collection holding code blocks changes.
    ''' </summary>
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' HiddenScript is a server-side textarea whose Value is posted back, so text placed in it on
    ''' the client reaches the server.
    ''' </summary>
    Protected WithEvents HiddenScript As HtmlTextArea
    Protected WithEvents ScriptName As TextBox
    ''' <summary>
    ''' Server controls must sit inside this one server-side form to post back.
    ''' </summary>
    Protected WithEvents form1 As HtmlForm

End Class
