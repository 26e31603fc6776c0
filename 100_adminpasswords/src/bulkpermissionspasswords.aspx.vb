Partial Class admin_passwords_bulkpermissionspasswords
    Inherits System.Web.UI.Page

End Class
