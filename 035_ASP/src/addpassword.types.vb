Imports System.Data
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

' Types that addpassword.dropdowns.aspx.vb names, with the members it calls, over the site's database.

''' <summary>The base page of the signed-in pages: a plain page.</summary>
Public Class BaseSecuredPage
    Inherits Page
End Class

Public Class Constants
    Public Enum ScriptType
        PasswordReset
    End Enum
End Class

''' <summary>A folder of password lists (a PasswordLists row with Folder set).</summary>
Public Class Folder
    Public Property FolderID As Integer
End Class

''' <summary>Password types: the AccountTypes rows.</summary>
Public Class PasswordType
    Public Shared Function ListAll() As IDataReader
        Return Database.Query("SELECT AccountTypeID AS PasswordTypeID, AccountType AS Name FROM [AccountTypes] ORDER BY AccountType").CreateDataReader()
    End Function
End Class

''' <summary>Scripts: the password reset scripts are the Scripts rows (heartbeat scripts are ValidationScripts).</summary>
Public Class Script
    Public Shared Function ListAll(ByVal type As Constants.ScriptType) As IDataReader
        Return Database.Query("SELECT ScriptID, ScriptName AS Description FROM [Scripts] ORDER BY ScriptName").CreateDataReader()
    End Function
End Class

''' <summary>Credentials: the privileged accounts whose password record is kept in a password list inside a folder.</summary>
Public Class Credential
    ''' <summary>The privileged accounts of the folder and its sub-folders; Nothing when no folder is given.</summary>
    Public Shared Function ListAllByFolder(ByVal folderId As Integer) As IDataReader
        If folderId <= 0 Then Return Nothing
        Return Database.Query(";WITH cteFolder(PasswordListID) AS (SELECT PasswordListID FROM [TreeViewState] WHERE ParentListID = @p0 " &
            "UNION ALL SELECT a.PasswordListID FROM [TreeViewState] AS a INNER JOIN [cteFolder] AS T ON a.ParentListID = T.PasswordListID) " &
            "SELECT PrivilegedAccounts.PrivilegedAccountID AS CredentialID, PrivilegedAccounts.Description AS CredentialLabel FROM [PrivilegedAccounts] " &
            "INNER JOIN [Passwords] ON Passwords.PasswordID = PrivilegedAccounts.PasswordID WHERE Passwords.PasswordListID IN (SELECT PasswordListID FROM [cteFolder]) " &
            "ORDER BY PrivilegedAccounts.Description OPTION (MAXRECURSION 0)", folderId).CreateDataReader()
    End Function
End Class

''' <summary>The password-information control of the add-password page: the password types and a folder picker that
''' posts back and raises FolderSelectionEvent.</summary>
Public Class AddPasswordInfo
    Inherits UserControl

    Public Event FolderSelectionEvent As EventHandler
    Private ReadOnly PasswordTypes As New RadComboBox With {.ID = "PasswordTypes"}
    Private WithEvents Folders As New RadComboBox With {.ID = "Folders", .AutoPostBack = True}

    Protected Overrides Sub OnInit(ByVal e As EventArgs)
        Controls.Add(New LiteralControl("<div>Password Type "))
        Controls.Add(PasswordTypes)
        Controls.Add(New LiteralControl(" Folder "))
        Controls.Add(Folders)
        Controls.Add(New LiteralControl("</div>"))
        MyBase.OnInit(e)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If Not Page.IsPostBack Then
            Folders.DataSource = Database.Query("SELECT PasswordListID, PasswordList FROM [PasswordLists] WHERE Folder = 1 ORDER BY PasswordList")
            Folders.DataTextField = "PasswordList"
            Folders.DataValueField = "PasswordListID"
            Folders.DataBind()
            Folders.Items.Insert(0, New RadComboBoxItem("-- Select Folder --", "0"))
        End If
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>The chosen folder, or Nothing while none is chosen.</summary>
    Public ReadOnly Property SelectedFolder As Folder
        Get
            Dim id As Integer = CInt(Val(Folders.SelectedValue))
            Return If(id > 0, New Folder With {.FolderID = id}, Nothing)
        End Get
    End Property

    Private Sub Folders_SelectedIndexChanged(ByVal sender As Object, ByVal e As RadComboBoxSelectedIndexChangedEventArgs) Handles Folders.SelectedIndexChanged
        RaiseEvent FolderSelectionEvent(Me, EventArgs.Empty)
    End Sub
End Class
