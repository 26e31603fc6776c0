' Code-behind of ~/admin/reporting/Default.aspx: the class the generated page inherits (its fields are in default.aspx.designer.vb).
Partial Public Class admin_reporting_default
    Inherits System.Web.UI.Page

End Class
