Partial Class passwords_Shared_edittbapassword
    Inherits System.Web.UI.Page

End Class
