Option Strict On
Option Explicit On


Partial Class admin_users_importlocalaccounts

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''litHead control.
    '''</summary>
    '''<remarks>
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''Image2 control.
    '''</summary>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenerateButton control.
    '''</summary>
    Protected WithEvents GenerateButton As Global.Telerik.Web.UI.RadButton

    '''<summary>
    '''RadUpload1 control.
    '''</summary>
    Protected WithEvents RadUpload1 As Global.Telerik.Web.UI.RadUpload

    '''<summary>
    '''SubmitButton control.
    '''</summary>
    Protected WithEvents SubmitButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CancelButton control.
    '''</summary>
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''repeaterResults control.
    '''</summary>
    Protected WithEvents repeaterResults As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''labelNoInvalidResults1 control.
    '''</summary>
    Protected WithEvents labelNoInvalidResults1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''repeaterInvalidResults1 control.
    '''</summary>
    Protected WithEvents repeaterInvalidResults1 As Global.System.Web.UI.WebControls.Repeater
End Class
