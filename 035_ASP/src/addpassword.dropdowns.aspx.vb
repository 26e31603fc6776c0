' Fills the add-password page's combo boxes from data readers: password types into the combo
' inside ucInfo, reset scripts into SecurityPage's Scripts combo, and the chosen folder's
' privileged accounts whenever ucInfo raises FolderSelectionEvent. Each loader binds inside a
' Using block, so the reader is disposed once binding ends, and then inserts a placeholder with
' value "0" at index 0.
Imports Telerik.Web.UI
Imports System.Data
Imports System.DirectoryServices
Imports System.Web
Imports Settings = Zendedex.Logic.Settings
Imports Arrow.Shared.Enumerations
Imports Zendedex.Licensing

Partial Class passwords_shared_addpassword
    Inherits BaseSecuredPage


#Region "Methods"
    Private Sub LoadPasswordTypes()
        ' Load password type.
        Dim dr As IDataReader = PasswordType.ListAll

        ' FindControl searches only ucInfo's naming container. If the control is missing, it
        ' returns Nothing and the DataSource assignment then throws.
        Dim rcbPwdTypes As RadComboBox = CType(ucInfo.FindControl("PasswordTypes"), RadComboBox)

        Using dr
            rcbPwdTypes.DataSource = dr

            rcbPwdTypes.DataTextField = "Name"
            rcbPwdTypes.DataValueField = "PasswordTypeID"
            rcbPwdTypes.DataBind()

            ' add a default item 
            Dim rcbItem As New RadComboBoxItem("-- Please select password type --", "0")
            rcbItem.Font.Italic = True
            ' The placeholder is inserted after DataBind so that it ends up first, above the bound
            ' rows.
            rcbPwdTypes.Items.Insert(0, rcbItem)
        End Using
    End Sub

    Private Sub LoadScripts()
        ' Load generic scripts.
        Dim dr As IDataReader = Script.ListAll(Constants.ScriptType.PasswordReset)

        Dim rcbScripts As RadComboBox = CType(SecurityPage.FindControl("Scripts"), RadComboBox)

        Using dr
            rcbScripts.DataSource = dr

            rcbScripts.DataTextField = "Description"
            rcbScripts.DataValueField = "ScriptID"
            rcbScripts.DataBind()

            ' add a default item 
            Dim rcbItem As New RadComboBoxItem("-- Select Password Reset Script --", "0")
            rcbItem.Font.Italic = True
            rcbScripts.Items.Insert(0, rcbItem)
        End Using

    End Sub

    'filter drop downs on folder
    Private Sub FilterFolderDropDowns(ByVal folderId As Integer)


        'get the privileged accounts
        Dim dr As IDataReader = Credential.ListAllByFolder(folderId)
        Dim rcb As RadComboBox = CType(SecurityPage.FindControl("PrivilegedAccounts"), RadComboBox)

        ' If the reader is Nothing, the combo is left as it was and gets no placeholder.
        If dr IsNot Nothing Then
            Using dr
                rcb.DataSource = dr
                rcb.DataTextField = "CredentialLabel"
                rcb.DataValueField = "CredentialID"
                rcb.DataBind()

                ' add a default item 
                rcb.Items.Insert(0, New RadComboBoxItem("-- Select Privileged Account --", "0"))
            End Using
        End If

    End Sub
    'when a folder is selected filter the dropdowns to only show items in the folder
    Protected Sub HandleFolderSelectionEvent(ByVal sender As Object, ByVal e As EventArgs) Handles ucInfo.FolderSelectionEvent

        Dim folder As Folder = ucInfo.SelectedFolder
        ' With no folder selected there is nothing to filter by, so the account list is left
        ' unchanged.
        If folder Is Nothing Then Exit Sub

        FilterFolderDropDowns(folder.FolderID)
    End Sub

#End Region

End Class
