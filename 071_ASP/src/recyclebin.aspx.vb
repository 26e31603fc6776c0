Imports System.Data.SqlClient
Imports Telerik.Web.UI

Partial Class passwords_shared_recyclebin

    Inherits System.Web.UI.Page
    
End Class
