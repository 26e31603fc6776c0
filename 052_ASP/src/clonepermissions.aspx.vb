Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class admin_securitygroups_clonepermissions
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Declares the server controls of a page laid out as two matching pickers, each a filter text
    ''' box, a clear button and a list box in its own Ajax panel, inside a tab strip and multipage,
    ''' with a status label and Clone and Back buttons below. The class holds no logic. The page
    ''' framework assigns each field from the control whose ID equals its name. The fields are
    ''' Protected so the generated page class deriving from this one can set them.
    ''' </summary>
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents Image2 As WebControls.Image
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents tbSourceSecurityGroups As RadTextBox
    Protected WithEvents rbtnClear As RadButton
    ''' <summary>
    ''' The destination side repeats this trio as tbDestinationSecurityGroups, rbtnClear2 and
    ''' DestinationSecurityGroups, so a change to one picker usually needs the same change on the
    ''' other.
    ''' </summary>
    Protected WithEvents SourceSecurityGroups As RadListBox
    Protected WithEvents RadAjaxPanel1 As RadAjaxPanel
    Protected WithEvents tbDestinationSecurityGroups As RadTextBox
    Protected WithEvents rbtnClear2 As RadButton
    Protected WithEvents DestinationSecurityGroups As RadListBox
    Protected WithEvents RadAjaxPanel5 As RadAjaxPanel
    Protected WithEvents ClonePermissionsPage As RadPageView
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents StatusLabel As WebControls.Label
    Protected WithEvents loadingImage1 As WebControls.Image
    Protected WithEvents CloneButton As WebControls.LinkButton
    Protected WithEvents BackButton As WebControls.LinkButton
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As HtmlControls.HtmlForm

End Class
