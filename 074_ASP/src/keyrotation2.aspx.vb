' Page class whose shared helpers encrypt and decrypt a value, count table rows that hold a stored
' value in a named column, and map a numeric status to an image path. It also declares the page's
' controls as fields, including a numbered series of table buttons. Encryption and decryption go
' through one of two backends, chosen by the value returned for the "EncryptionType" switch. Both
' crypto helpers return an empty string when no backend is selected, and the CLR path also returns
' one when it reports an error. The count and image helpers need no page instance, so other code
' can call them directly.
Imports System.Data.SqlClient
Imports Telerik.Web.UI
Imports System.Security.Cryptography
Imports System.Text


Partial Class admin_encryptionkeys_keyrotation2
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' WithEvents lets event handlers in this class attach to these controls with Handles clauses.
    ''' </summary>
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents StatusLabel As System.Web.UI.WebControls.Label
    Protected WithEvents BeginUpgradeButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents UpgradeButton As System.Web.UI.WebControls.LinkButton
    ''' <summary>
    ''' Table1Button through Table29Button are declared in number order, except FinishButton, which
    ''' sits between the 27th and 28th.
    ''' </summary>
    Protected WithEvents Table1Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table2Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table3Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table4Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table5Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table6Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table7Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table8Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table9Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table10Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table11Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table12Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table13Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table14Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table15Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table16Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table17Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table18Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table19Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table20Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table21Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table22Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table23Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table24Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table25Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table26Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table27Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents FinishButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table28Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Table29Button As System.Web.UI.WebControls.LinkButton
    Protected WithEvents PopUpMessage As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "CLR Assembly Functions"

    ''' <summary>
    ''' Encrypts a value with the given alias and public key through whichever backend the global
    ''' switch selects, returning the ciphertext or an empty string.
    ''' </summary>
    Public Shared Function AzurePublicKeyEncrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PasswordToEncrypt As String) As String
        Dim _PasswordText As String = String.Empty

        ' With a switch value of 1 the CLR assembly runs, with 2 the encryption class runs, and
        ' with any other value, such as 0, neither branch runs and String.Empty is returned.
        Select Case GetGlobalSwitchType("EncryptionType")
            Case 1 ' CLR Assembly
                Dim _CLRError As String = String.Empty
                _PasswordText = PasswordState.clsCLR.AzurePublicKeyEncrypt([Alias], PublicKey, PasswordToEncrypt, _CLRError)

                ' A non-empty error string is written to the event log, and the result is
                ' discarded so callers get an empty string rather than whatever the call returned.
                If _CLRError.ToString.Length > 0 Then
                    WriteToEventLog(_CLRError, EventLogEntryType.Error)
                    _PasswordText = String.Empty
                End If

            Case 2 ' Azure Key Vault
                ' No error string is checked on this path, so the backend's result is returned as
                ' it is.
                _PasswordText = PasswordState.clsEncryption.AzurePublicKeyEncrypt([Alias], PublicKey, PasswordToEncrypt)

        End Select

        Return _PasswordText
    End Function

    ''' <summary>
    ''' Mirrors AzurePublicKeyEncrypt for decryption and also passes the private key, with the same
    ''' backend choice, error logging and empty-string fallback.
    ''' </summary>
    Public Shared Function AzurePrivateKeyDecrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PrivateKey As String, ByVal EncryptedPassword As String) As String
        Dim _PasswordText As String = String.Empty

        Select Case GetGlobalSwitchType("EncryptionType")
            Case 1 ' CLR Assembly
                Dim _CLRError As String = String.Empty
                _PasswordText = PasswordState.clsCLR.AzurePrivateKeyDecrypt([Alias], PublicKey, PrivateKey, EncryptedPassword, _CLRError)

                If _CLRError.ToString.Length > 0 Then
                    WriteToEventLog(_CLRError, EventLogEntryType.Error)
                    _PasswordText = String.Empty
                End If

            Case 2 ' Azure Key Vault
                _PasswordText = PasswordState.clsEncryption.AzurePrivateKeyDecrypt([Alias], PublicKey, PrivateKey, EncryptedPassword)

        End Select

        Return _PasswordText
    End Function
#End Region

    ''' <summary>
    ''' Counts the rows in TableName whose EncryptedColumnName is neither NULL nor an empty string.
    ''' For example, rows holding 'abc', NULL and '' give 1.
    ''' </summary>
    Public Shared Function ReturnTableRecordCount(ByVal EncryptedColumnName As String, ByVal TableName As String) As Integer

        Dim _ReturnCount As Integer = 0

        Using SQL As New PasswordState.clsDBConnections("PasswordState")
            Dim _SQLQuery As New StringBuilder
            ' TableName and EncryptedColumnName are placed into the query text as identifiers, so
            ' each must name an existing table and column.
            _SQLQuery.Append("SELECT COUNT(*) AS RecordCount FROM " & TableName & " WHERE " & EncryptedColumnName & " IS NOT NULL AND " & EncryptedColumnName & " <> '' ")

            Using _SQLDataReader = SQL.GetDataReader(_SQLQuery.ToString)
                ' COUNT(*) yields one row, so the loop assigns once; if no row were read, the
                ' initial 0 would be returned.
                Do While _SQLDataReader.Read()
                    _ReturnCount = _SQLDataReader("RecordCount")
                Loop
            End Using
        End Using

        Return _ReturnCount

    End Function

    ''' <summary>
    ''' Only a status of exactly 1 gives the success image, and every other value, including 0 or
    ''' negatives, gives the failure image. The "~" prefix makes each path application-relative.
    ''' </summary>
    Public Shared Function ReturnStatusImage(ByVal Status As Integer) As String
        If Status = 1 Then
            Return "~/images/upgradeSuccess.png"
        Else
            Return "~/images/upgradeFailure.png"
        End If
    End Function

End Class
