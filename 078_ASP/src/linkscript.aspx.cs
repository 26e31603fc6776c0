/*
 * Declares a page class with no logic of its own: protected control fields that the page class
 * ASP.NET generates from the markup fills in, and the IRequiresSessionState marker, which makes
 * ASP.NET load session state for read and write on each request to this page.
 */
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
using Telerik.Web.UI;

// Code-behind: the control fields the generated page class assigns.
public partial class passwords_shared_linkscript : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    /// <summary>
    /// Each field name must match a control ID in the markup, since the generated class assigns the
    /// control to the field of that name; renaming only one side leaves the page unable to build or
    /// the field null.
    /// </summary>
    protected System.Web.UI.WebControls.Literal litHead;
    protected Telerik.Web.UI.RadCodeBlock RadCodeBlock1;
    protected System.Web.UI.HtmlControls.HtmlHead Head1;
    protected Telerik.Web.UI.RadScriptManager RadScriptManager1;
    protected Telerik.Web.UI.RadAjaxManager RadAjaxManager1;
    protected System.Web.UI.WebControls.Image Image2;
    protected Telerik.Web.UI.RadCodeBlock RadCodeBlock2;
    protected Telerik.Web.UI.RadTabStrip RadTabStrip1;
    protected System.Web.UI.WebControls.Label Label4;
    protected Telerik.Web.UI.RadComboBox Scripts;
    protected System.Web.UI.WebControls.Label Label5;
    protected System.Web.UI.WebControls.TextBox DependencyName;
    protected System.Web.UI.WebControls.Label Label1;
    protected System.Web.UI.WebControls.RadioButtonList DependencyType;
    protected System.Web.UI.WebControls.TextBox HostName;
    protected Telerik.Web.UI.RadComboBox HostTypes;
    protected Telerik.Web.UI.RadComboBox OperatingSystems;
    protected System.Web.UI.WebControls.LinkButton SearchButton;
    /// <summary>
    /// AdditionalFilters is a CheckBoxList, so any number of its filters can be ticked at once.
    /// </summary>
    protected System.Web.UI.WebControls.CheckBoxList AdditionalFilters;
    protected Telerik.Web.UI.RadListBox SearchResultsListBox;
    protected Telerik.Web.UI.RadButton GrantViewButton;
    protected Telerik.Web.UI.RadButton RevokeViewButton;
    protected Telerik.Web.UI.RadListBox SelectedHostsListBox;
    protected Telerik.Web.UI.RadPageView HostDetailsPage;
    protected Telerik.Web.UI.RadMultiPage RadMultiPage1;
    protected System.Web.UI.WebControls.LinkButton SaveButton;
    protected System.Web.UI.WebControls.LinkButton CancelButton;
    protected Telerik.Web.UI.RadAjaxLoadingPanel RadAjaxLoadingPanel1;
    protected Telerik.Web.UI.RadAjaxPanel MainPanel;
    protected System.Web.UI.HtmlControls.HtmlForm form1;
}
