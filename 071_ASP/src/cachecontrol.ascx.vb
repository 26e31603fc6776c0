Namespace ASP

    ''' <summary>The cache-control user control that the recycle bin's designer names (CacheControl1) and no part holds:
    ''' nothing builds or calls it, so it is a plain user control.</summary>
    Public Class cachecontrol_ascx
        Inherits System.Web.UI.UserControl
    End Class

End Namespace
