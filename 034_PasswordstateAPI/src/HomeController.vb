' Serves the API documentation landing page, handing a welcome message and a title to the default
' view through ViewData.
Imports System
Imports System.Web
Imports System.Web.Mvc
Imports Microsoft.Win32

Public Class HomeController
    Inherits System.Web.Mvc.Controller

    Function Index() As ActionResult
        ViewData("Message") = "Welcome to the Passwordstate API Documentation page."
        ViewData("Title") = "Index"

        Return View()
    End Function

End Class
