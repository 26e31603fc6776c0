' Mono's System.Web lacks HtmlIframe (added in .NET 4.5): the <iframe runat="server"> control the shell's generated class builds.
Namespace Global.System.Web.UI.HtmlControls
    Public Class HtmlIframe
        Inherits HtmlContainerControl
        Public Sub New()
            MyBase.New("iframe")
        End Sub
        Public Property Src As String
            Get
                Return Attributes("src")
            End Get
            Set(value As String)
                Attributes("src") = value
            End Set
        End Property
    End Class
End Namespace
