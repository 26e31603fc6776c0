Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports Telerik.Web.UI
Imports System.Web.UI

Partial Class admin_securityadmins_default
    Inherits System.Web.UI.Page

End Class
