/*
 * Declares the server controls of an admin page and holds no logic of its own. The page has a text
 * box with a required-field validator, an upload control with a custom validator, save and cancel
 * link buttons, a validation summary, and two repeaters with a label for results and invalid
 * results. A generic HTML element serves as a pop-up message.
 */
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
using Telerik.Web.UI;

// Code-behind: the control fields the generated page class assigns.
public partial class admin_customimages_add : System.Web.UI.Page
{
    protected System.Web.UI.WebControls.Literal litHead;
    protected Telerik.Web.UI.RadCodeBlock RadCodeBlock1;
    protected System.Web.UI.HtmlControls.HtmlHead Head1;
    protected Telerik.Web.UI.RadScriptManager RadScriptManager1;
    protected System.Web.UI.WebControls.Image Image2;
    protected System.Web.UI.WebControls.Label Label2;
    protected System.Web.UI.WebControls.TextBox AccountType;
    protected System.Web.UI.WebControls.Label Label1;
    /// <summary>
    /// This is a Telerik upload control. CustomValidator1 is declared next to it, so the page can
    /// reject an upload through a custom check.
    /// </summary>
    protected Telerik.Web.UI.RadUpload RadUpload1;
    protected System.Web.UI.WebControls.CustomValidator CustomValidator1;
    protected System.Web.UI.WebControls.LinkButton SaveButton;
    protected System.Web.UI.WebControls.LinkButton CancelButton;
    /// <summary>
    /// These are the repeaters for processed results and for invalid results.
    /// labelNoInvalidResults1 sits between them as the text for the case where the invalid list is
    /// empty.
    /// </summary>
    protected System.Web.UI.WebControls.Repeater repeaterResults;
    protected System.Web.UI.WebControls.Label labelNoInvalidResults1;
    protected System.Web.UI.WebControls.Repeater repeaterInvalidResults1;
    protected System.Web.UI.WebControls.RequiredFieldValidator AccountTypeFieldValidator;
    protected System.Web.UI.WebControls.ValidationSummary ValidationSummary1;
    protected System.Web.UI.HtmlControls.HtmlGenericControl popupmessage;
    protected System.Web.UI.HtmlControls.HtmlForm form1;
}
