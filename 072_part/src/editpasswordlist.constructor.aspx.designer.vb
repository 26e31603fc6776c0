Option Strict On
Option Explicit On


Partial Public Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

    Public Sub New()
    End Sub

End Class
