Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Net
Imports System.Web.Mvc
Imports System.Web.Routing
Imports PasswordstateMobile.Passwordstate

''' <summary>
''' The mobile site's start: the routes, the view engine of the precompiled views and the registration of
''' this web server; then the settings, e-mail templates and web-server check that each new session reads before Account/Login.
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
        RegisterWebServer()
    End Sub

    ''' <summary>
    ''' This install's registration of its web server, as a set-up does: a [WebServers] row of this host and web.config
    ''' GUID1, encrypted with the site's key, unless Common.ValidateWebServerHostName finds one already.
    ''' </summary>
    Public Shared Sub RegisterWebServer()
        Common.QuerySystemSettings()
        Common.ValidateWebServerHostName()
        If AuthorisedWebServer.WebServerRegistered Then Return
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()
            Dim command As New SqlCommand("INSERT INTO [WebServers] ([GUID]) VALUES (@GUID)", connection)
            command.Parameters.AddWithValue("@GUID", Crypto.AES_Encrypt(Dns.GetHostName() & "¿" & ConfigurationManager.AppSettings("GUID1")))
            command.ExecuteNonQuery()
        End Using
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
