Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Security
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization


Partial Class passwords_shared_viewdependencies
    Inherits System.Web.UI.Page

End Class
