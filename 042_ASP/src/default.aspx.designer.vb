Option Strict On
Option Explicit On


Partial Public Class _default

    '''<summary>
    '''VerticalMenu control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents VerticalMenu As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''shell_frame control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents shell_frame As Global.System.Web.UI.HtmlControls.HtmlIframe

    '''<summary>
    '''iframeDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents iframeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''content control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents content As Global.System.Web.UI.HtmlControls.HtmlGenericControl

End Class
