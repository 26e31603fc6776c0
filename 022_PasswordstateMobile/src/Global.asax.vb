Imports System.Web.Mvc
Imports System.Web.Routing

''' <summary>
''' The mobile site's start: the routes, the view engine of the precompiled views, and the settings,
''' e-mail templates and web-server registration that each new session reads before Account/Login.
''' </summary>
Public Class MvcApplication
    Inherits System.Web.HttpApplication

    Public Shared Sub RegisterRoutes(routes As RouteCollection)
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")
        routes.MapRoute("Default", "{controller}/{action}/{id}", New With {.controller = "Home", .action = "Index", .id = UrlParameter.Optional})
    End Sub

    Sub Application_Start()
        GlobalFilters.Filters.Add(New HandleErrorAttribute())
        RegisterRoutes(RouteTable.Routes)
        ViewEngines.Engines.Clear()
        ViewEngines.Engines.Add(New PrecompiledViewEngine())
    End Sub

    Sub Session_Start()
        Common.QuerySystemSettings()
        Common.QueryEmailTemplates()
        Common.ValidateWebServerHostName()
    End Sub
End Class

Namespace Global.ASP
    ''' <summary>The compiled Global.asax class the views know the application by (mobile/App_global.asax.compiled).</summary>
    Public Class global_asax
        Inherits PasswordstateMobile.MvcApplication
    End Class
End Namespace
