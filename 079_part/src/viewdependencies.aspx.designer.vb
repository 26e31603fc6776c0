Partial Public Class passwords_shared_viewdependencies

	 '''<summary>
	 '''litHead control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

	 '''<summary>
	 '''RadCodeBlock1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

	 '''<summary>
	 '''Head1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

	 '''<summary>
	 '''RadScriptManager1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

	 '''<summary>
	 '''RadAjaxManager1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

	 '''<summary>
	 '''Image2 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

	 '''<summary>
	 '''RadCodeBlock2 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

	 '''<summary>
	 '''HostName control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents HostName As Global.System.Web.UI.WebControls.TextBox

	 '''<summary>
	 '''HostTypes control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents HostTypes As Global.Telerik.Web.UI.RadComboBox

	 '''<summary>
	 '''OperatingSystems control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents OperatingSystems As Global.Telerik.Web.UI.RadComboBox

	 '''<summary>
	 '''AdditionalFilters control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents AdditionalFilters As Global.System.Web.UI.WebControls.CheckBoxList

	 '''<summary>
	 '''SearchButton control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents SearchButton As Global.System.Web.UI.WebControls.LinkButton

	 '''<summary>
	 '''RadGrid1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadGrid1 As Global.Telerik.Web.UI.RadGrid

	 '''<summary>
	 '''BackButton control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents BackButton As Global.System.Web.UI.WebControls.LinkButton

	 '''<summary>
	 '''LinkScriptButton control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents LinkScriptButton As Global.System.Web.UI.WebControls.LinkButton

	 '''<summary>
	 '''GridActions control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents GridActions As Global.System.Web.UI.HtmlControls.HtmlGenericControl

	 '''<summary>
	 '''GridActionsComboBox control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents GridActionsComboBox As Global.Telerik.Web.UI.RadComboBox

	 '''<summary>
	 '''RecentActivityPanel control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RecentActivityPanel As Global.Telerik.Web.UI.RadAjaxPanel

	 '''<summary>
	 '''RecentyActivityImage control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RecentyActivityImage As Global.System.Web.UI.WebControls.Image

	 '''<summary>
	 '''ClearFilterButton control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents ClearFilterButton As Global.System.Web.UI.WebControls.LinkButton

	 '''<summary>
	 '''RadGrid2 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents RadGrid2 As Global.Telerik.Web.UI.RadGrid

	 '''<summary>
	 '''GridActionsComboBox2 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents GridActionsComboBox2 As Global.Telerik.Web.UI.RadComboBox

	 '''<summary>
	 '''GridActions3 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents GridActions3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

	 '''<summary>
	 '''MainPanel control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

	 '''<summary>
	 '''PopUpMessage control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

	 '''<summary>
	 '''form1 control.
	 '''</summary>
	 '''<remarks>
	 '''Auto-generated field.
	 '''To modify move field declaration from designer file to code-behind file.
	 '''</remarks>
	 Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
