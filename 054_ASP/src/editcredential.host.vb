' The page reads Session: the compiled page class gets it through its base, as a generated page class would.
Partial Class remotesessionlauncher_editcredential
    Implements System.Web.SessionState.IRequiresSessionState
End Class
