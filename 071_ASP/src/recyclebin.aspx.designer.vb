Partial Public Class passwords_shared_recyclebin

    '''<summary>
    '''CacheControl1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CacheControl1 As Global.ASP.cachecontrol_ascx

    '''<summary>
    '''MultiColumnFilterValidationMessage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MultiColumnFilterValidationMessage As Global.System.Web.UI.WebControls.CustomValidator
End Class
