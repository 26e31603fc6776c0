Partial Class passwords_scripts_editscript
    Inherits System.Web.UI.Page

End Class
