Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class admin_users_importlocalaccounts
    Inherits System.Web.UI.Page

End Class
