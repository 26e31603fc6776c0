Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_templates_linkedpasswordlists
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Declares the controls of a page with two list boxes side by side. Each side has a filter
    ''' text box, a clear button and a count label. LinkButton and UnlinkButton sit between the two
    ''' sides, with Save and Cancel below. Hidden_LinkedPasswordLists and ten GenericField
    ''' checkboxes follow MainPanel. Implementing IRequiresSessionState gives the page read-write
    ''' Session access. The framework assigns each field by matching its name to a control ID; if
    ''' the markup has no matching ID, the field stays Nothing.
    ''' </summary>
    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock2 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents RadCodeBlock3 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents VertSpacingImage1 As System.Web.UI.WebControls.Image
    Protected WithEvents tbAvailableFilter As Telerik.Web.UI.RadTextBox
    Protected WithEvents rbtnClear As Telerik.Web.UI.RadButton
    Protected WithEvents AvailablePasswordLists As Telerik.Web.UI.RadListBox
    Protected WithEvents AvailablePasswordListsCount As System.Web.UI.WebControls.Label
    Protected WithEvents RadAjaxPanel1 As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' This field is named LinkButton but is typed as a RadButton. It is not the
    ''' WebControls.LinkButton type used by SaveButton and CancelButton.
    ''' </summary>
    Protected WithEvents LinkButton As Telerik.Web.UI.RadButton
    Protected WithEvents UnlinkButton As Telerik.Web.UI.RadButton
    Protected WithEvents Image5 As System.Web.UI.WebControls.Image
    Protected WithEvents tbAvailableFilter2 As Telerik.Web.UI.RadTextBox
    Protected WithEvents rbtnClear2 As Telerik.Web.UI.RadButton
    Protected WithEvents LinkedPasswordLists As Telerik.Web.UI.RadListBox
    ''' <summary>
    ''' The name is singular, LinkedPasswordListCount, unlike AvailablePasswordListsCount. The
    ''' markup ID must match this exact spelling or the field is never assigned.
    ''' </summary>
    Protected WithEvents LinkedPasswordListCount As System.Web.UI.WebControls.Label
    Protected WithEvents RadAjaxPanel6 As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents AccessPermissionsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As System.Web.UI.WebControls.Label
    Protected WithEvents loadingImage1 As System.Web.UI.WebControls.Image
    Protected WithEvents SaveButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    ''' <summary>
    ''' This is a separate RadListBox from LinkedPasswordLists. Code reading the linked items must
    ''' refer to whichever of the two it means.
    ''' </summary>
    Protected WithEvents Hidden_LinkedPasswordLists As Telerik.Web.UI.RadListBox
    ''' <summary>
    ''' There are ten checkboxes, GenericField1Encrypted through GenericField10Encrypted, one for
    ''' each number. Renaming or adding one means matching its control ID in the markup as well.
    ''' </summary>
    Protected WithEvents GenericField1Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField2Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField3Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField4Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField5Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField6Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField7Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField8Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField9Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents GenericField10Encrypted As System.Web.UI.WebControls.CheckBox
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

End Class
