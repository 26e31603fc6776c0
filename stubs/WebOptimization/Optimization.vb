' Stand-in for System.Web.Optimization (NuGet Microsoft.AspNet.Web.Optimization is not served here):
' the bundle table the API's start-up hands to BundleConfig. It holds the bundles registered, by
' virtual path; the API has no scripts or styles of its own, so it registers none.
Imports System.Collections.Generic

Namespace Global.System.Web.Optimization

    Public Class BundleCollection
        Inherits List(Of String)
    End Class

    Public NotInheritable Class BundleTable
        Public Shared ReadOnly Property Bundles As New BundleCollection()
    End Class

End Namespace
