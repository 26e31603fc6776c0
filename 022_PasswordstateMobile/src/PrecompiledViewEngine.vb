Imports System.IO
Imports System.Web.Compilation
Imports System.Web.WebPages

''' <summary>
''' Serves the precompiled view classes of the bin assemblies, ASP._Page_Views_[folder]_[name]_vbhtml,
''' for the view paths MVC looks up, ~/Views/[folder]/[name].vbhtml; as the page factory of WebPages it
''' also hands out the _ViewStart and layout pages by path.
''' </summary>
Public Class PrecompiledViewEngine
    Inherits VirtualPathProviderViewEngine
    Implements IVirtualPathFactory

    ''' <summary>
    ''' Built once, by the shared initializer on first use of the class, and shared by every engine
    ''' instance. It maps view class names case-insensitively, so views loaded after start-up are
    ''' never found.
    ''' </summary>
    Private Shared ReadOnly views As Dictionary(Of String, Type) = FindViews()

    Public Sub New()
        ' {1} is the controller and {0} is the view name. Login under Account looks up
        ' ~/Views/Account/Login.vbhtml first and then ~/Views/Shared/Login.vbhtml.
        ViewLocationFormats = {"~/Views/{1}/{0}.vbhtml", "~/Views/Shared/{0}.vbhtml"}
        PartialViewLocationFormats = ViewLocationFormats
        MasterLocationFormats = ViewLocationFormats
        FileExtensions = {"vbhtml"}
        ' Registering as a WebPages virtual-path factory routes _ViewStart and layout lookups by
        ' path through Exists and CreateInstance here.
        VirtualPathFactoryManager.RegisterVirtualPathFactory(Me)
    End Sub

    Private Shared Function FindViews() As Dictionary(Of String, Type)
        Dim found As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)
        For Each assembly As Reflection.Assembly In BuildManager.GetReferencedAssemblies()
            Dim types As Type()
            Try
                types = assembly.GetTypes()
            Catch ex As Reflection.ReflectionTypeLoadException
                types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
            End Try
            For Each t In types.Where(Function(x) x.Namespace = "ASP" AndAlso x.Name.StartsWith("_Page_") AndAlso GetType(WebPageRenderingBase).IsAssignableFrom(x))
                ' If two assemblies hold the same class name, the later one overwrites the earlier
                ' one.
                found(t.Name) = t
            Next
        Next
        Return found
    End Function

    ' ~/Views/Account/Login.vbhtml -> _Page_Views_Account_Login_vbhtml
    Private Shared Function ViewType(virtualPath As String) As Type
        Dim t As Type = Nothing
        ' Only the leading ~ and / characters are trimmed. ~/Views/Shared/_Layout.vbhtml becomes
        ' _Page_Views_Shared__Layout_vbhtml, with two underscores, because its own underscore
        ' stays. A path with no match leaves t as Nothing.
        views.TryGetValue("_Page_" & virtualPath.TrimStart("~"c, "/"c).Replace("/"c, "_"c).Replace("."c, "_"c), t)
        Return t
    End Function

    Protected Overrides Function FileExists(controllerContext As ControllerContext, virtualPath As String) As Boolean
        ' The base class tests each location format against the compiled classes here instead of
        ' the file system.
        Return ViewType(virtualPath) IsNot Nothing
    End Function

    Protected Overrides Function CreateView(controllerContext As ControllerContext, viewPath As String, masterPath As String) As IView
        ' masterPath is ignored, and full views run their _ViewStart pages.
        Return New PrecompiledView(viewPath, ViewType(viewPath), True)
    End Function

    Protected Overrides Function CreatePartialView(controllerContext As ControllerContext, partialPath As String) As IView
        ' Partial views are created with runViewStart False, so no _ViewStart runs for them.
        Return New PrecompiledView(partialPath, ViewType(partialPath), False)
    End Function

    Public Function Exists(virtualPath As String) As Boolean Implements IVirtualPathFactory.Exists
        Return ViewType(virtualPath) IsNot Nothing
    End Function

    Public Function CreateInstance(virtualPath As String) As Object Implements IVirtualPathFactory.CreateInstance
        ' Callers must check Exists first, because a path with no class gives Nothing, and
        ' Activator.CreateInstance throws on Nothing.
        Dim page = Activator.CreateInstance(ViewType(virtualPath))
        ' The page's VirtualPath is set so that relative layout paths resolve from the page's own
        ' folder.
        If TypeOf page Is WebPageExecutingBase Then CType(page, WebPageExecutingBase).VirtualPath = virtualPath
        Return page
    End Function

    ''' <summary>Renders one precompiled view as MVC's Razor view does: view data, helpers, then the _ViewStart pages and the view.</summary>
    Private Class PrecompiledView
        Implements IView

        Private ReadOnly path As String, type As Type, runViewStart As Boolean

        Public Sub New(path As String, type As Type, runViewStart As Boolean)
            Me.path = path : Me.type = type : Me.runViewStart = runViewStart
        End Sub

        Public Sub Render(viewContext As ViewContext, writer As TextWriter) Implements IView.Render
            Dim page = CType(Activator.CreateInstance(type), WebViewPage)
            page.VirtualPath = path
            page.ViewContext = viewContext
            page.ViewData = viewContext.ViewData
            ' InitHelpers must come after ViewContext and ViewData are set, because the Html, Ajax
            ' and Url helpers are built from them.
            page.InitHelpers()
            Dim start As WebPageRenderingBase = Nothing
            ' GetStartPage searches the view's folder and its parents for _ViewStart.vbhtml
            ' through the registered factory; start stays Nothing for partials.
            If runViewStart Then start = StartPage.GetStartPage(page, "_ViewStart", {"vbhtml"})
            ' The start pages run first, and then the view itself.
            page.ExecutePageHierarchy(New WebPageContext(viewContext.HttpContext, Nothing, Nothing), writer, start)
        End Sub
    End Class
End Class
