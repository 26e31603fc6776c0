Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI
Imports Passwordstate

' Code-behind: the control fields the generated page class assigns.
Partial Public Class passwords_documents_passwordlistdocuments
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Handles a grid of stored documents. A row menu's Delete item removes a document and rebinds
    ''' the grid, and OpenDocument decrypts a document's content and sends it as a download. Both
    ''' methods take the document ID as the first ¿-separated part of hiddenDocumentProperties. The
    ''' menu handler prefers the bound DocumentID when its sender sits inside a grid row.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadFilter1 As RadFilter
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents ReturnPasswordsButton As LinkButton
    Protected WithEvents AddButton As LinkButton
    Protected WithEvents ToggleIDsButton As LinkButton
    Protected WithEvents ModifyActions As HtmlGenericControl
    Protected WithEvents GridActionsComboBox As RadComboBox
    Protected WithEvents GridActions As HtmlGenericControl
    Protected WithEvents ActionsToolbar As HtmlGenericControl
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents hiddenDocumentProperties As HtmlInputHidden
    Protected WithEvents OpenDocumentButton As HtmlAnchor
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

    ''' <summary>The row menu: Delete removes the document of the row the menu sits in and reloads the grid
    ''' (Edit Properties opens its window on the client).</summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        ' Any other item text returns without touching the database.
        If e.Item.Text <> "Delete" Then Return
        Dim row As GridDataItem = TryCast(CType(sender, Control).NamingContainer, GridDataItem)
        ' For example, with no GridDataItem above the sender and a hidden value of "42¿notes.txt",
        ' the ID is "42". A value with no ¿ is used whole.
        Dim id As String = If(row IsNot Nothing, Convert.ToString(DataBinder.Eval(row.DataItem, "DocumentID")), hiddenDocumentProperties.Value.Split("¿"c)(0))
        Database.Execute("DELETE FROM [PasswordListDocuments] WHERE DocumentID = @p0", id)
        ' Rebind runs the grid's data binding again, so the deleted row is gone in this same
        ' response.
        RadGrid1.Rebind()
    End Sub

    ''' <summary>Sends the document whose ID the row link put in hiddenDocumentProperties, as an attachment.</summary>
    Protected Sub OpenDocument(ByVal sender As Object, ByVal e As EventArgs)
        Dim documents As System.Data.DataTable = Database.Query("SELECT DocumentName, DocumentContent FROM [PasswordListDocuments] WHERE DocumentID = @p0", hiddenDocumentProperties.Value.Split("¿"c)(0))
        ' An unmatched ID leaves the response untouched, so the page renders as usual.
        If documents.Rows.Count = 0 Then Return
        ' The stored bytes pass through Crypto.AES_Decrypt, and the resulting string is turned
        ' back into bytes with the system default encoding. A column value that is not a Byte()
        ' reaches AES_Decrypt as Nothing.
        Dim content As Byte() = System.Text.Encoding.Default.GetBytes(Crypto.AES_Decrypt(TryCast(documents.Rows(0)("DocumentContent"), Byte())))
        ' Clearing drops any buffered page output, so the body holds only the file.
        Response.Clear()
        Response.ContentType = "application/octet-stream"
        Response.AddHeader("Content-Disposition", "attachment; filename=""" & documents.Rows(0)("DocumentName").ToString() & """")
        ' Empty content sends the headers with no body.
        If content.Length > 0 Then Response.BinaryWrite(content)
        ' Response.End stops the page here, so no page markup follows the file.
        Response.End()
    End Sub

End Class
