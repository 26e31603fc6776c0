Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class help_passwordgenerator
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Each field is a WithEvents property the generated page class assigns by control ID; Handles
    ''' clauses attach through that property.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    ''' <summary>
    ''' Browsers post nothing for unchecked boxes, so each CheckBox's Checked reads False both when
    ''' it was cleared and when it is absent from the request.
    ''' </summary>
    Protected WithEvents IncludeAlphaSpecial As CheckBox
    Protected WithEvents MinLength As TextBox
    Protected WithEvents MaxLength As TextBox
    Protected WithEvents LowerCaseChars As CheckBox
    Protected WithEvents UpperCaseChars As CheckBox
    Protected WithEvents NumberChars As CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As CheckBox
    Protected WithEvents IncludeAmbiguousChars As CheckBox
    Protected WithEvents PG_ExcludeChars As TextBox
    Protected WithEvents IncludeSpecialChars As CheckBox
    Protected WithEvents SpecialChars As TextBox
    Protected WithEvents IncludeBrackets As CheckBox
    Protected WithEvents BracketChars As TextBox
    Protected WithEvents GeneratePattern As CheckBox
    Protected WithEvents Pattern As TextBox
    Protected WithEvents AlphaSpecPage As Telerik.Web.UI.RadPageView
    Protected WithEvents IncludeWordPhrases As CheckBox
    Protected WithEvents NumberOfWords As TextBox
    Protected WithEvents MaxWordLength As TextBox
    ''' <summary>
    ''' PrefixAppend and SeparateWords give an empty SelectedValue and a SelectedIndex of -1 until
    ''' an item is chosen.
    ''' </summary>
    Protected WithEvents PrefixAppend As RadioButtonList
    Protected WithEvents SeparateWords As RadioButtonList
    Protected WithEvents WordPhrasePage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    ''' <summary>
    ''' Button2 is the page's only button; as a LinkButton it posts back through a client script
    ''' call, so it needs scripts enabled in the browser.
    ''' </summary>
    Protected WithEvents Button2 As LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As HtmlForm

End Class
