Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_useraccountpolicies_edit
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the controls of a policy editor: PolicyName and PolicyDescription boxes, then many
    ''' RadComboBox settings and a few text boxes spread over five RadPageView tabs under
    ''' RadTabStrip1 and RadMultiPage1, with two validators, a summary, and Save and Cancel. The
    ''' class has no logic. The page framework assigns each field from the control whose ID equals
    ''' its name. Declaration order has no effect on that assignment, which is why the head-related
    ''' fields can sit at the end.
    ''' </summary>
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents Label1 As System.Web.UI.WebControls.Label
    Protected WithEvents PolicyName As System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As System.Web.UI.WebControls.Label
    Protected WithEvents PolicyDescription As System.Web.UI.WebControls.TextBox
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents PasswordVisibility As Telerik.Web.UI.RadComboBox
    Protected WithEvents AutoGeneratePasswords As Telerik.Web.UI.RadComboBox
    Protected WithEvents EnableSearchStickiness As Telerik.Web.UI.RadComboBox
    Protected WithEvents ShowActionsToolbar As Telerik.Web.UI.RadComboBox
    Protected WithEvents ClickToOpenNavMenu As Telerik.Web.UI.RadComboBox
    Protected WithEvents LocaleComboBox As Telerik.Web.UI.RadComboBox
    ''' <summary>
    ''' From here on, types are written as Global.Telerik.Web.UI, while earlier lines use
    ''' Telerik.Web.UI and later ones use bare RadComboBox or RadPageView. With the Imports above,
    ''' all three forms name the same types.
    ''' </summary>
    Protected WithEvents AuthenticationOption As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents NavigationMenuType As Global.Telerik.Web.UI.RadComboBox
    ''' <summary>
    ''' BaseColor and BackgroundColor are plain TextBoxes, so the colour arrives as free text.
    ''' Nothing in this class checks its form.
    ''' </summary>
    Protected WithEvents BaseColor As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents BackgroundColor As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents RadPageView1 As Global.Telerik.Web.UI.RadPageView
    Protected WithEvents P_ShowHeader As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents P_ShowFilters As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RA_ShowHeader As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RA_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PagerStyle As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents Charts_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SortPasswordListGrids As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents PieChartTheme As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RadPageView2 As Global.Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' DockSettings is a TextBox, so whatever text it holds returns with the form on postback,
    ''' alongside the dashboard layout icon and button declared next.
    ''' </summary>
    Protected WithEvents DockSettings As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DashboardLayoutIcon As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents DashboardLayoutButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents Statistics_Visible As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphType As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphStacked As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents StatisticsGraphTheme As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SortHomeFolderGrids As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents RadPageView3 As RadPageView
    ''' <summary>
    ''' MobileHomePage is declared with the bare type name, and MobileMaxRecords with the namespace
    ''' prefix. Both are RadComboBox.
    ''' </summary>
    Protected WithEvents MobileHomePage As RadComboBox
    Protected WithEvents MobileMaxRecords As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadPageView4 As Telerik.Web.UI.RadPageView
    Protected WithEvents DefaultPasswordListTemplate As Telerik.Web.UI.RadComboBox
    Protected WithEvents DefaultPasswordListTemplatePermissions As Telerik.Web.UI.RadComboBox
    Protected WithEvents LinkToTemplate As Telerik.Web.UI.RadComboBox
    Protected WithEvents DefaultPrivatePasswordListTemplate As Telerik.Web.UI.RadComboBox
    Protected WithEvents LinkPrivateToTemplate As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadPageView5 As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' Two RequiredFieldValidators each check one control, and ValidationSummary1 gathers both
    ''' messages.
    ''' </summary>
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    ''' <summary>
    ''' These four head-related fields are declared last here, unlike the other pages. Each name
    ''' must still appear exactly once in the class.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager

End Class
