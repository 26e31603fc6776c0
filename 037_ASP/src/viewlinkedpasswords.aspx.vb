' Empty code-behind base class that the built page class derives from.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web


Public Class passwords_shared_viewlinkedpasswords
    Inherits System.Web.UI.Page

End Class
