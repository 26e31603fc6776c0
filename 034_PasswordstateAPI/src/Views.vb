' The view of the API's MVC documentation page, which the project lacks (Views/Home/Index), in the
' precompiled form the project's other views take; api/index.vbhtml.compiled maps its virtual path to
' this class. ASP.global_asax is the application class a compiled Global.asax makes
' (api/App_global.asax.compiled).
Imports System.Web.Mvc

Namespace Global.ASP

    Public Class global_asax
        Inherits PasswordstateAPI.WebApiApplication
    End Class

    Public Class _Page_Views_Home_Index_vbhtml
        Inherits WebViewPage

        Public Overrides Sub Execute()
            Layout = Nothing
            WriteLiteral("<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf & "<head>" & vbCrLf & "<meta charset=""utf-8"" />" & vbCrLf & "<title>")
            Write(ViewData("Title"))
            WriteLiteral("</title>" & vbCrLf & "</head>" & vbCrLf & "<body>" & vbCrLf & "<h2>")
            Write(ViewData("Message"))
            WriteLiteral("</h2>" & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        End Sub
    End Class

End Namespace
