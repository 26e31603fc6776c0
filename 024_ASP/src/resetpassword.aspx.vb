Partial Class logins_resetpassword
    Inherits System.Web.UI.Page
End Class
