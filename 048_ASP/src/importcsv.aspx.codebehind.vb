Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_shared_importcsv
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Fields are bound by name to the control IDs in the markup, so a rename or type change here
    ''' must be matched there.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    ''' <summary>
    ''' RadTabStrip1 and RadMultiPage1 are declared with three page views, Step1PageView,
    ''' Step2PageView and Step3PageView, listed in step order.
    ''' </summary>
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents GenerateButton As LinkButton
    Protected WithEvents Step1PageView As Telerik.Web.UI.RadPageView
    Protected WithEvents Image1 As Image
    Protected WithEvents UrlInfo As HtmlGenericControl
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents ImageComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents AccountTypeDiv As HtmlGenericControl
    Protected WithEvents Step2PageView As Telerik.Web.UI.RadPageView
    ''' <summary>
    ''' NotifyUsers is a RadioButtonList, so at most one option is selected, and its value comes
    ''' back as text.
    ''' </summary>
    Protected WithEvents NotifyUsers As RadioButtonList
    Protected WithEvents RadUpload1 As Telerik.Web.UI.RadUpload
    Protected WithEvents TestImportButton As LinkButton
    Protected WithEvents ImportPasswordsButton As LinkButton
    Protected WithEvents Step3PageView As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As Label
    Protected WithEvents loadingImage As Image
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' The two Repeaters render their template once per item of whatever data is bound to them.
    ''' labelNoInvalidResults1 is declared between them.
    ''' </summary>
    Protected WithEvents repeaterResults As Repeater
    Protected WithEvents labelNoInvalidResults1 As Label
    Protected WithEvents repeaterInvalidResults1 As Repeater
    ''' <summary>
    ''' Seventeen CheckBoxes end in _Visible, one for each field name from UserName to Notes,
    ''' including GenericField1 to GenericField10.
    ''' </summary>
    Protected WithEvents UserName_Visible As CheckBox
    Protected WithEvents Description_Visible As CheckBox
    Protected WithEvents GenericField1_Visible As CheckBox
    Protected WithEvents GenericField2_Visible As CheckBox
    Protected WithEvents GenericField3_Visible As CheckBox
    Protected WithEvents GenericField4_Visible As CheckBox
    Protected WithEvents GenericField5_Visible As CheckBox
    Protected WithEvents GenericField6_Visible As CheckBox
    Protected WithEvents GenericField7_Visible As CheckBox
    Protected WithEvents GenericField8_Visible As CheckBox
    Protected WithEvents GenericField9_Visible As CheckBox
    Protected WithEvents GenericField10_Visible As CheckBox
    Protected WithEvents AccountType_Visible As CheckBox
    Protected WithEvents URL_Visible As CheckBox
    Protected WithEvents Password_Visible As CheckBox
    Protected WithEvents ExpiryDate_Visible As CheckBox
    Protected WithEvents Notes_Visible As CheckBox
    ''' <summary>
    ''' Ten TextBoxes end in _Label, one for each of GenericField1 to GenericField10. The fixed
    ''' fields get none, so only the generic fields have both a _Visible box and a _Label box.
    ''' </summary>
    Protected WithEvents GenericField1_Label As TextBox
    Protected WithEvents GenericField2_Label As TextBox
    Protected WithEvents GenericField3_Label As TextBox
    Protected WithEvents GenericField4_Label As TextBox
    Protected WithEvents GenericField5_Label As TextBox
    Protected WithEvents GenericField6_Label As TextBox
    Protected WithEvents GenericField7_Label As TextBox
    Protected WithEvents GenericField8_Label As TextBox
    Protected WithEvents GenericField9_Label As TextBox
    Protected WithEvents GenericField10_Label As TextBox
    Protected WithEvents form1 As HtmlForm

End Class
