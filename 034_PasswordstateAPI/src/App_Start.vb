' The start-up classes Global.asax.vb calls: Web API routes (api/{controller}/{id}, and
' api/{controller}/{action}/{id} for the controllers that name their actions; api/authenticate/{action} for
' the mobile site's logins, which api/{controller}/{id} would take), the MVC route of the
' documentation page, its error filter, and the (empty) bundle registration.
Imports System.Web.Http
Imports System.Web.Mvc
Imports System.Web.Optimization
Imports System.Web.Routing

Public Module WebApiConfig
    Public Sub Register(ByVal config As HttpConfiguration)
        config.Routes.MapHttpRoute(name:="AuthenticateApi", routeTemplate:="api/authenticate/{action}", defaults:=New With {.controller = "Authenticate"})
        config.Routes.MapHttpRoute(name:="DefaultApi", routeTemplate:="api/{controller}/{id}", defaults:=New With {.id = RouteParameter.Optional})
        config.Routes.MapHttpRoute(name:="ActionApi", routeTemplate:="api/{controller}/{action}/{id}", defaults:=New With {.id = RouteParameter.Optional})
    End Sub
End Module

Public Module FilterConfig
    Public Sub RegisterGlobalFilters(ByVal filters As GlobalFilterCollection)
        filters.Add(New HandleErrorAttribute())
    End Sub
End Module

Public Module RouteConfig
    Public Sub RegisterRoutes(ByVal routes As RouteCollection)
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")
        routes.MapRoute(name:="Default", url:="{controller}/{action}/{id}", defaults:=New With {.controller = "Home", .action = "Index", .id = UrlParameter.Optional})
    End Sub
End Module

Public Module BundleConfig
    Public Sub RegisterBundles(ByVal bundles As BundleCollection)
    End Sub
End Module
