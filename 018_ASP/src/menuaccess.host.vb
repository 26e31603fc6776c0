' Public, as the compiled page class that derives from it is; and the page reads Session, as a generated page class would.
Partial Public Class admin_systemsettings_menuaccess
    Implements System.Web.SessionState.IRequiresSessionState
End Class
