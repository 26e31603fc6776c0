Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Barcode.Modes

''' <summary>
''' Page_Load stores several values in session, so the page must implement IRequiresSessionState for
''' the Session object to be available.
''' </summary>
Public Class help_viewgooglebarcode
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents DialogTitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Logo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents SecretKey As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RadBarcode1 As Global.Telerik.Web.UI.RadBarcode
    Protected WithEvents LoginButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents HiddenGoogleSecretKey As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The setup runs only on the first GET. Postbacks such as the LoginButton click skip it,
        ' so control text set here carries over only through view state.
        If Me.Page.IsPostBack = False Then
            Passwordstate.SystemSetting.QueryBrandedColorsAndLogos()

            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ' A missing Secret parameter gives Nothing, and in VB Nothing = "" is True. Either way
            ' the page keeps its styling but shows no title, key or barcode content.
            If Request.QueryString("Secret") = "" Then Exit Sub

            Page.Title = HttpUtility.HtmlEncode(Session("PageTitle"))

            DialogTitleLabel.Text = HttpUtility.HtmlEncode(Session("DialogTitle"))

            ' The default logo is replaced only when the session holds a non-empty file name.
            If Session("DialogLogoFileName").ToString <> "" Then
                Logo.Attributes("src") = "/images/logos/" & Session("DialogLogoFileName").ToString
            End If

            HiddenGoogleSecretKey.Text = Request.QueryString("Secret")

            ' Backslashes in UserID become hyphens, so "ab\cd" appears as "ab-cd" after the fixed
            ' prefix in the otpauth label.
            Dim _originator As String = "Passwordstate-" & Request.QueryString("UserID")
            _originator = _originator.Replace("\", "-")
            Dim _value As String = String.Format("otpauth://totp/{0}?secret={1}", _originator, HiddenGoogleSecretKey.Text)
            RadBarcode1.Text = _value
            ' QR version 6 fixes the symbol at 41 by 41 modules (17 + 4 × 6). Level M error
            ' correction and byte mode set how much text fits in that symbol.
            RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = ErrorCorrectionLevel.M
            RadBarcode1.QRCodeSettings.Mode = CodeMode.Byte
            RadBarcode1.QRCodeSettings.Version = 6
            RadBarcode1.OutputType = 0
            RadBarcode1.QRCodeSettings.DotSize = 5

            ' The raw secret remains in the hidden box, and the HTML-encoded copy is what the
            ' label displays.
            SecretKey.Text = HttpUtility.HtmlEncode(HiddenGoogleSecretKey.Text)
        End If

    End Sub

    Protected Sub LoginButton_Click(sender As Object, e As EventArgs) Handles LoginButton.Click

        ' Sends the browser to the site root with a redirect response.
        Response.Redirect("/")

    End Sub

End Class
