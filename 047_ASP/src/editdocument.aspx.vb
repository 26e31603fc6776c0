Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.UI
Imports LorreLio


Partial Class passwords_documents_editdocument
    Inherits System.Web.UI.Page


End Class
