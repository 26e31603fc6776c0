Partial Class passwords_shared_emailpasswordlink
    Inherits System.Web.UI.Page

End Class
