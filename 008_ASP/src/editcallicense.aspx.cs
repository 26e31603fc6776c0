public partial class error_editcallicense : System.Web.UI.Page
{
    /// <summary>
    /// Each protected field below refers to the page control with the same ID and is assigned by
    /// ASP.NET when the page is built, so renaming a field without renaming its control in the
    /// markup leaves the field null.
    /// </summary>
    protected System.Web.UI.WebControls.Literal litHead;
    protected System.Web.UI.HtmlControls.HtmlHead Head1;
    protected Telerik.Web.UI.RadScriptManager RadScriptManager1;
    protected System.Web.UI.HtmlControls.HtmlImage PasswordstateLogo;
    protected System.Web.UI.WebControls.Image Image2;
    protected System.Web.UI.WebControls.Label Label2;
    /// <summary>
    /// LicenseType is a Label, so its text is not posted back with the form, unlike the four
    /// TextBox fields that follow.
    /// </summary>
    protected System.Web.UI.WebControls.Label LicenseType;
    protected System.Web.UI.WebControls.Label Label5;
    protected System.Web.UI.WebControls.TextBox RegistrationName;
    protected System.Web.UI.WebControls.Label Label1;
    protected System.Web.UI.WebControls.TextBox NoLicenses;
    protected System.Web.UI.WebControls.Label Label4;
    protected System.Web.UI.WebControls.TextBox SupportExpires;
    protected System.Web.UI.WebControls.Label Label3;
    protected System.Web.UI.WebControls.TextBox RegistrationKey;
    /// <summary>
    /// SaveButton and CancelButton are LinkButtons, which post the form back through client-side
    /// script rather than as plain submit inputs.
    /// </summary>
    protected System.Web.UI.WebControls.LinkButton SaveButton;
    protected System.Web.UI.WebControls.LinkButton CancelButton;
    /// <summary>
    /// The controls these three validators check are set in the markup, and ValidationSummary1 can
    /// show their messages together in one place.
    /// </summary>
    protected System.Web.UI.WebControls.RequiredFieldValidator RequiredFieldValidator1;
    protected System.Web.UI.WebControls.RequiredFieldValidator RequiredFieldValidator2;
    protected System.Web.UI.WebControls.RequiredFieldValidator RequiredFieldValidator3;
    protected System.Web.UI.WebControls.ValidationSummary ValidationSummary1;
    protected System.Web.UI.HtmlControls.HtmlForm form1;
}
