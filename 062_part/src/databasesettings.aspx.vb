Imports Telerik.Web.UI
Imports System.Web.Services
Imports System.Web.Script.Services

Partial Class setup_databasesettings
    Inherits System.Web.UI.Page

End Class
