Partial Class admin_auditing_default
    Inherits System.Web.UI.Page

End Class
