// Code-behind of ~/passwords/Shared/addpasswordlist.aspx: the class its markup inherits (its control fields are in addpasswordlist.aspx.designer.cs).
public partial class passwords_Shared_addpasswordlist : System.Web.UI.Page
{
}
