Imports System.Data.SqlClient
Imports Telerik.Web.UI

Partial Class passwords_shared_recyclebin

    Inherits System.Web.UI.Page

    ' Masks a password for the grid: one asterisk per character, or PasswordMaskingLength of them when set.
    Protected Function MaskPassword(strPassword As String) As String
        Dim length As Integer = If(Session("PasswordMaskingLength") Is Nothing OrElse Session("PasswordMaskingLength") = 0, strPassword.Length, Session("PasswordMaskingLength"))
        Return New String("*"c, Math.Max(length, 1))
    End Function

    ' The 0-4 strength score of a password, against the user's strength policy in the session, as its label.
    Protected Function GetPasswordStrengthText2(ByVal strPassword As String) As String
        Dim score As Integer = PasswordStrength(strPassword)
        Return If(score >= 0 AndAlso score <= 4, {"Very Poor", "Weak", "Average", "Strong", "Excellent"}(score), "")
    End Function

    ' The strength column's image of a password, and its text (the image's alternate text).
    Protected Function GetPasswordStrengthImage(ByVal strPassword As String) As String
        Dim score As Integer = PasswordStrength(strPassword)
        Return If(score >= 0 AndAlso score <= 4, "/images/pstrength" & score & "_l.png", "")
    End Function

    Protected Function GetPasswordStrengthText(ByVal strPassword As String) As String
        Return GetPasswordStrengthText2(strPassword)
    End Function

    Private Function PasswordStrength(ByVal strPassword As String) As Integer
        Return Passwordstate.Password.getPasswordStrength(strPassword, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
    End Function

End Class
