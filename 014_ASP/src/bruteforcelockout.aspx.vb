' Serves the page shown after repeated failed logins. On first load it injects shared styling into
' the head. On submit, passing validators clear the session's failure count and return to the site
' root, while failing them raises a failed-login alert.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Public Class error_bruteforcelockout
    Inherits System.Web.UI.Page

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
        End If
    End Sub

    Private Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click
        If Page.IsValid Then
            Session("LoginFailureCount") = "0"
            Response.Redirect("/")
            lblCorrectCode.Text = "Page submitted successfully!"
        Else
            ' The failure count is left unchanged here, and the attempt is reported against the
            ' session's UserID.
            Authenticate.SendFailedLoginAttemptAlert(CStr(Session("UserID")), "Brute Force CAPTCHA Login")
        End If
    End Sub

End Class
