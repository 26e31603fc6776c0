Partial Class upgrades_DefaultHA
    Inherits System.Web.UI.Page

End Class
