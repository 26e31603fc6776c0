Partial Public Class passwords_Shared_viewhistory
    Inherits System.Web.UI.Page
End Class
