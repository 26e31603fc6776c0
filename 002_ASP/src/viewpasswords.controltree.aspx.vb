' Builds the page's control tree when the framework initializes the page. Literal HTML text is
' placed around a head control and a form control, and each piece is added in document order
' through the parser accessor. FrameworkInitialize runs the base setup, points string resources at
' a shared field, builds the tree, and then registers file dependencies. Request processing goes
' to the base page unchanged.
Option Strict On
Option Explicit On

Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.Script.Serialization
Imports System.Web.Services.Protocols
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports ActionsClass
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.DirectoryServices.Protocols
Imports modulename = ActionsClass

Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Shared by every instance of the page class, and passed with index 0 to
        ''' SetStringResourcePointer on each initialization.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Shared dependency list that is handed to AddWrappedFileDependencies once the control
        ''' tree has been built.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_viewpasswords_aspx)
            ' Encryption of view state is set to Always before any child control is added.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            Me.InitializeCulture
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlForm
            ' Children render in the order they are added, so this order must hold: the doctype
            ' and html opening, then the head, then the body opening, then the form, then the
            ' closing tags. Reordering these calls yields malformed HTML.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<!DOCTYPE html>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<html>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
            __ctrl1 = Me.__BuildControlHead1
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<body id="""&"body"""&" class="""&"PageBackground"""&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "))
            __ctrl2 = Me.__BuildControlform1
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"</body>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"</html>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            Me.SetStringResourcePointer(__stringResource, 0)
            ' The tree is built only after base initialization and string resource setup.
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, so every instance reports the same type hash.
            Return CType(1260423052,Integer)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            ' Adds no behavior and defers entirely to the base page.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
