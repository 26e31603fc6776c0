' Offers a shared method that builds a new admin user account policies edit page, typed as Object.
Namespace __ASP
Friend Class FastObjectFactory_app_web_edit_aspx_3a995fc7

    ''' <summary>
    ''' Private constructor: callers cannot instantiate this factory, only call its shared method.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_admin_useraccountpolicies_edit_aspx() As Object
        Return New ASP.admin_useraccountpolicies_edit_aspx()
    End Function

End Class
End Namespace
