Partial Class passwords_auditing_default
    Inherits System.Web.UI.Page

End Class
