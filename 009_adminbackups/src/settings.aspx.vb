Partial Class admin_backups_settings
    Inherits System.Web.UI.Page

End Class
