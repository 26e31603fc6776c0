Partial Class admin_encryptionkeys_maintenancemode
    Inherits System.Web.UI.Page

End Class
