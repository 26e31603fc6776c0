Imports telerik.web.ui
Imports telerik.charting
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Class logins_duoad
    Inherits System.Web.UI.Page

End Class
