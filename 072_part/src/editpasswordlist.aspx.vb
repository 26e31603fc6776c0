Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web
Imports System.Security.Cryptography

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

End Class
