public partial class passwords_hosts_import : System.Web.UI.Page
{
    /// <summary>
    /// The fields are protected, not private, because the class generated from the markup derives
    /// from this one and must assign each control to them; each name has to match a control ID in
    /// the markup.
    /// </summary>
    protected System.Web.UI.WebControls.Literal litHead;
    protected System.Web.UI.HtmlControls.HtmlHead Head1;
    protected Telerik.Web.UI.RadScriptManager RadScriptManager1;
    protected System.Web.UI.WebControls.Image Image2;
    protected System.Web.UI.WebControls.Image NotificationImage;
    protected System.Web.UI.WebControls.Label Notification;
    protected Telerik.Web.UI.RadComboBox HostTypes;
    protected Telerik.Web.UI.RadComboBox OperatingSystems;
    protected System.Web.UI.WebControls.LinkButton GenerateButton;
    protected Telerik.Web.UI.RadUpload RadUpload1;
    protected System.Web.UI.WebControls.LinkButton SubmitButton;
    protected System.Web.UI.WebControls.LinkButton CancelButton;
    protected System.Web.UI.WebControls.Repeater repeaterResults;
    protected System.Web.UI.WebControls.Label labelNoInvalidResults1;
    protected System.Web.UI.WebControls.Repeater repeaterInvalidResults1;
    protected System.Web.UI.HtmlControls.HtmlForm form1;
}
