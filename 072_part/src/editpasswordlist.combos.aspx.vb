' Code-behind for the page that edits a password list: it fills the drop-downs used to copy
' settings or permissions from other password lists and templates, fills the strength-policy and
' generator drop-downs, and locks most of the form when the list is linked to a template. Each
' public method takes a DataTable from a query helper and turns its rows into RadComboBoxItems,
' directly or through the shared FillRadComboBox helper. Session carries the current
' PasswordListID, a preselected PasswordGeneratorID and the generator restriction flags read by
' FillRadComboBox. DetermineIfLinkedToTemplate selects a template in CopyTemplate, so
' Populate_PasswordListTemplates_Combo should have filled that combo first for the value to match
' an item.
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Data.SqlClient
Imports System.Drawing
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Widgets
Imports System.Web.ModelBinding
Imports System.Web.UI.WebControls
Imports System.IO
Imports System.Web.UI
Imports System.Web.Security.AntiXss

Partial Class passwords_shared_editpasswordlist
    Inherits System.Web.UI.Page

#Region " Determine which Options have been enabled in the Linked Password List Template, and disable those respective fields "

    ''' <summary>
    ''' Looks up the template linked to the list in Session("PasswordListID"). With no row the list
    ''' is treated as unlinked and the form stays editable; with a row the alert shows the template
    ''' name and every control the template governs is disabled, so those settings cannot be changed
    ''' on this page.
    ''' </summary>
    Public Sub DetermineIfLinkedToTemplate()

        Dim dt_passwordLists As DataTable = New DataTable
        dt_passwordLists = Passwordstate.PasswordListTemplate.QueryLinkedTemplate(Session("PasswordListID"))

        ' An empty result means no linked template. LinkToTemplate is disabled in both branches,
        ' so the user never toggles it here; only its checked state reflects whether a link
        ' exists.
        If dt_passwordLists.Rows.Count = 0 Then

            LinkedTemplateAlert.Visible = False

            LinkToTemplate.Enabled = False
            LinkToTemplate.Checked = False

        Else

            LinkedTemplateAlert.Visible = True
            LinkToTemplate.Enabled = False
            LinkToTemplate.Checked = True

            ' Each row repeats the same work. If more than one row came back, the last row's name
            ' and template ID are the ones left on the page, and the disabling is the same on
            ' every pass.
            For Each dr As DataRow In dt_passwordLists.Rows

                ' InnerHtml renders raw markup, so the list name from the database is HTML-encoded
                ' before display.
                LinkedTemplate.InnerHtml = Server.HtmlEncode(dr("PasswordList").ToString())

                ' Selecting the linked template's ID makes the locked copy drop-down show which
                ' template governs this list. This only matches an item if the template combo was
                ' filled beforehand.
                CopyTemplate.SelectedValue = dr("PasswordListTemplateID")
                CopyTemplate.Enabled = False
                CopyPasswordList.Enabled = False
                ' The image picker is locked only when the template sets an image; an empty
                ' ImageFileName leaves the list free to pick its own image.
                If dr("ImageFileName").ToString() <> "" Then ImageComboBox.Enabled = False
                PasswordStrengthComboBox.Enabled = False
                PasswordGeneratorComboBox.Enabled = False
                CodePage.Enabled = False
                PasswordResetEnabled.Enabled = False
                ForcePasswordGenerator.Enabled = False
                HidePasswords.Enabled = False
                ShowGuide.Enabled = False
                AuthenticationType.Enabled = False
                Password.Enabled = False
                AllowExport.Enabled = False
                TimeBasedAccessRequired.Enabled = False
                HandshakeApprovalRequired.Enabled = False
                PreventPasswordReuseCheckBox.Enabled = False
                ' Both the reuse checkbox and its companion value control are locked, so the pair
                ' stays consistent with the template.
                PreventPasswordReuse.Enabled = False
                PreventDragDrop.Enabled = False
                PreventBadPasswordUse.Enabled = False
                ProvideAccessReason.Enabled = False
                PreventExpiryDateModification.Enabled = False
                SetExpiryDateOption.Enabled = False
                SetExpiryDate.Enabled = False
                ExpiryDateResetOption.Enabled = False
                ResetExpiryDate.Enabled = False
                AuthenticationPerSession.Enabled = False
                ShowActiveDirectoryActions.Enabled = False
                ' The reset schedule switch and its hour and minute pickers are locked together,
                ' so a schedule time can't be edited while the schedule itself is fixed.
                EnablePasswordResetSchedule.Enabled = False
                AG_HourRadComboBox.Enabled = False
                AG_MinuteRadComboBox.Enabled = False
                AddDaysToExpiryDate.Enabled = False

                ' The standard fields each have a show checkbox and, where present, a required
                ' checkbox; both come from the template.
                UserNameCheckBox.Enabled = False
                UserNameRequiredCheckBox.Enabled = False
                DescriptionCheckBox.Enabled = False
                DescriptionRequiredCheckBox.Enabled = False
                AccountTypeCheckBox.Enabled = False
                AccountTypeRequiredCheckBox.Enabled = False
                URLCheckBox.Enabled = False
                URLRequiredCheckBox.Enabled = False
                PasswordCheckBox.Enabled = False
                PasswordRequiredCheckBox.Enabled = False
                PasswordStrengthCheckBox.Enabled = False
                ExpiryDateCheckBox.Enabled = False
                ExpiryDateRequiredCheckBox.Enabled = False
                NotesCheckBox.Enabled = False
                NotesRequiredCheckBox.Enabled = False
                ' Each of the ten generic fields has the same ten controls locked: visibility,
                ' label, default text, required, field type, strength policy, generator, select
                ' values, radio values and encryption. A control added to one generic field needs
                ' a matching line in every block.
                GenericField1CheckBox.Enabled = False
                GenericField1Label.Enabled = False
                GenericField1Textbox.Enabled = False
                GenericField1RequiredCheckBox.Enabled = False
                GenField1FieldType.Enabled = False
                GenField1PasswordStrengthPolicy.Enabled = False
                GenField1PasswordGenerator.Enabled = False
                SelectField1Values.Enabled = False
                RadioField1Values.Enabled = False
                GenericField1EncryptCheckBox.Enabled = False
                GenericField2CheckBox.Enabled = False
                GenericField2Label.Enabled = False
                GenericField2Textbox.Enabled = False
                GenericField2RequiredCheckBox.Enabled = False
                GenField2FieldType.Enabled = False
                GenField2PasswordStrengthPolicy.Enabled = False
                GenField2PasswordGenerator.Enabled = False
                SelectField2Values.Enabled = False
                RadioField2Values.Enabled = False
                GenericField2EncryptCheckBox.Enabled = False
                GenericField3CheckBox.Enabled = False
                GenericField3Label.Enabled = False
                GenericField3Textbox.Enabled = False
                GenericField3RequiredCheckBox.Enabled = False
                GenField3FieldType.Enabled = False
                GenField3PasswordStrengthPolicy.Enabled = False
                GenField3PasswordGenerator.Enabled = False
                SelectField3Values.Enabled = False
                RadioField3Values.Enabled = False
                GenericField3EncryptCheckBox.Enabled = False
                GenericField4CheckBox.Enabled = False
                GenericField4Label.Enabled = False
                GenericField4Textbox.Enabled = False
                GenericField4RequiredCheckBox.Enabled = False
                GenField4FieldType.Enabled = False
                GenField4PasswordStrengthPolicy.Enabled = False
                GenField4PasswordGenerator.Enabled = False
                SelectField4Values.Enabled = False
                RadioField4Values.Enabled = False
                GenericField4EncryptCheckBox.Enabled = False
                GenericField5CheckBox.Enabled = False
                GenericField5Label.Enabled = False
                GenericField5Textbox.Enabled = False
                GenericField5RequiredCheckBox.Enabled = False
                GenField5FieldType.Enabled = False
                GenField5PasswordStrengthPolicy.Enabled = False
                GenField5PasswordGenerator.Enabled = False
                SelectField5Values.Enabled = False
                RadioField5Values.Enabled = False
                GenericField5EncryptCheckBox.Enabled = False
                GenericField6CheckBox.Enabled = False
                GenericField6Label.Enabled = False
                GenericField6Textbox.Enabled = False
                GenericField6RequiredCheckBox.Enabled = False
                GenField6FieldType.Enabled = False
                GenField6PasswordStrengthPolicy.Enabled = False
                GenField6PasswordGenerator.Enabled = False
                SelectField6Values.Enabled = False
                RadioField6Values.Enabled = False
                GenericField6EncryptCheckBox.Enabled = False
                GenericField7CheckBox.Enabled = False
                GenericField7Label.Enabled = False
                GenericField7Textbox.Enabled = False
                GenericField7RequiredCheckBox.Enabled = False
                GenField7FieldType.Enabled = False
                GenField7PasswordStrengthPolicy.Enabled = False
                GenField7PasswordGenerator.Enabled = False
                SelectField7Values.Enabled = False
                RadioField7Values.Enabled = False
                GenericField7EncryptCheckBox.Enabled = False
                GenericField8CheckBox.Enabled = False
                GenericField8Label.Enabled = False
                GenericField8Textbox.Enabled = False
                GenericField8RequiredCheckBox.Enabled = False
                GenField8FieldType.Enabled = False
                GenField8PasswordStrengthPolicy.Enabled = False
                GenField8PasswordGenerator.Enabled = False
                SelectField8Values.Enabled = False
                RadioField8Values.Enabled = False
                GenericField8EncryptCheckBox.Enabled = False
                GenericField9CheckBox.Enabled = False
                GenericField9Label.Enabled = False
                GenericField9Textbox.Enabled = False
                GenericField9RequiredCheckBox.Enabled = False
                GenField9FieldType.Enabled = False
                GenField9PasswordStrengthPolicy.Enabled = False
                GenField9PasswordGenerator.Enabled = False
                SelectField9Values.Enabled = False
                RadioField9Values.Enabled = False
                GenericField9EncryptCheckBox.Enabled = False
                GenericField10CheckBox.Enabled = False
                GenericField10Label.Enabled = False
                GenericField10Textbox.Enabled = False
                GenericField10RequiredCheckBox.Enabled = False
                GenField10FieldType.Enabled = False
                GenField10PasswordStrengthPolicy.Enabled = False
                GenField10PasswordGenerator.Enabled = False
                SelectField10Values.Enabled = False
                RadioField10Values.Enabled = False
                GenericField10EncryptCheckBox.Enabled = False

            Next

        End If

        ' The DataTable is released once all controls have been set, in both the linked and
        ' unlinked cases.
        dt_passwordLists.Dispose()

    End Sub

#End Region

#Region " Query and Populate PasswordStrengthPolicy RadComboBox "

    ''' <summary>
    ''' Builds the two "copy from another list" drop-downs from the password lists the query
    ''' returns. Folder rows are skipped, and each remaining list gets one item in CopyPasswordList
    ''' and a separately built, identical item in CopyPermissionsPasswordList.
    ''' </summary>
    Public Sub Populate_PasswordList_Combos()

        Dim dt_passwordList As DataTable
        dt_passwordList = Passwordstate.PasswordList.QueryPasswordListAccess(New String() {""})

        Dim rcbi_passwordList As RadComboBoxItem
        Dim rcbi_securePasswordList As RadComboBoxItem
        ' Inserting from index 1 leaves the item at position 0 in place. This assumes each combo
        ' already holds at least one item, because inserting at index 1 needs an item before it.
        Dim i As Integer = 1
        For Each dr As DataRow In dt_passwordList.Rows

            ' The Folder column is compared as text, so only rows whose value prints as "False" (a
            ' Boolean False) become items; folders and any other value are left out.
            If dr("Folder").ToString = "False" Then

                rcbi_passwordList = New RadComboBoxItem
                Dim treePath As String = ""
                ' Building the path avoids a doubled separator at the root. TreePath "\" with list
                ' "Web" gives "\Web", while TreePath "\IT" with list "Web" gives "\IT\Web".
                If dr("TreePath").ToString = "\" Then
                    treePath = dr("TreePath").ToString & dr("PasswordList")
                Else
                    treePath = dr("TreePath").ToString & "\" & dr("PasswordList")
                End If
                rcbi_passwordList.Text = treePath
                rcbi_passwordList.Value = dr("PasswordListID")
                ' Chr(13) is a carriage return, so the tooltip shows the description with the
                ' parent tree path on a second line.
                rcbi_passwordList.ToolTip = dr("Description") & Chr(13) & "(Tree Path = " & dr("TreePath").ToString & ")"

                rcbi_securePasswordList = New RadComboBoxItem
                rcbi_securePasswordList.Text = treePath
                rcbi_securePasswordList.Value = dr("PasswordListID")
                rcbi_securePasswordList.ToolTip = dr("Description") & Chr(13) & "(Tree Path = " & dr("TreePath").ToString & ")"

                ' With no image name the item uses the default key bullet (an app-relative "~"
                ' path); otherwise it points at the named file under the site-root lookup images
                ' folder.
                If dr("ImageFileName").ToString = "" Then
                    rcbi_passwordList.ImageUrl = "~/images/bullet_key.png"
                    rcbi_securePasswordList.ImageUrl = "~/images/bullet_key.png"
                Else
                    rcbi_passwordList.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
                    rcbi_securePasswordList.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
                End If

                ' The list being edited is still listed but disabled in both combos, so settings
                ' or permissions cannot be copied from the list onto itself.
                If dr("PasswordListID") = Session("PasswordListID") Then
                    rcbi_passwordList.Enabled = False
                    rcbi_securePasswordList.Enabled = False
                End If

                CopyPasswordList.Items.Insert(i, rcbi_passwordList)
                CopyPermissionsPasswordList.Items.Insert(i, rcbi_securePasswordList)
                i = i + 1

            End If
        Next

        ' SortItems reorders the items after binding, so the insert positions only control where
        ' the new items sit before the sort.
        CopyPasswordList.DataBind()
        CopyPasswordList.SortItems()
        CopyPermissionsPasswordList.DataBind()
        CopyPermissionsPasswordList.SortItems()

    End Sub

    ''' <summary>
    ''' Fills the two "copy from template" drop-downs, one item per template row for each. Unlike
    ''' the list version, no rows are filtered and none are disabled, and the display text comes
    ''' from the template's PasswordList column.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()

        Dim dt_passwordListTemplate As DataTable
        dt_passwordListTemplate = Passwordstate.PasswordListTemplate.QueryAllPasswordListTemplates(New String() {""})

        Dim rcbi_passwordListTemplate As RadComboBoxItem
        Dim rcbi_securePasswordListTemplate As RadComboBoxItem
        Dim i As Integer = 1
        For Each dr As DataRow In dt_passwordListTemplate.Rows

            rcbi_passwordListTemplate = New RadComboBoxItem
            rcbi_passwordListTemplate.Text = dr("PasswordList")
            rcbi_passwordListTemplate.Value = dr("PasswordListTemplateID")
            rcbi_passwordListTemplate.ToolTip = dr("Description")

            rcbi_securePasswordListTemplate = New RadComboBoxItem
            rcbi_securePasswordListTemplate.Text = dr("PasswordList")
            rcbi_securePasswordListTemplate.Value = dr("PasswordListTemplateID")
            rcbi_securePasswordListTemplate.ToolTip = dr("Description")

            ' The image rule matches the password-list combos: default key bullet for an empty
            ' ImageFileName, otherwise the lookup image file. It is applied separately to each of
            ' the two items.
            If dr("ImageFileName").ToString = "" Then
                rcbi_passwordListTemplate.ImageUrl = "~/images/bullet_key.png"
            Else
                rcbi_passwordListTemplate.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
            End If

            If dr("ImageFileName").ToString = "" Then
                rcbi_securePasswordListTemplate.ImageUrl = "~/images/bullet_key.png"
            Else
                rcbi_securePasswordListTemplate.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
            End If

            ' As with the list combos, insertion starts at index 1 and needs an existing first
            ' item in each combo.
            CopyTemplate.Items.Insert(i, rcbi_passwordListTemplate)
            CopyPermissionsTemplate.Items.Insert(i, rcbi_securePasswordListTemplate)
            i = i + 1

        Next

        CopyTemplate.DataBind()
        CopyTemplate.SortItems()
        CopyPermissionsTemplate.DataBind()
        CopyPermissionsTemplate.SortItems()

    End Sub

    ''' <summary>
    ''' Loads all password strength policies and feeds the same table into the list's own policy
    ''' combo and the ten generic-field policy combos.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicies()

        Dim dt_PasswordPolicies As New DataTable
        dt_PasswordPolicies = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(New String() {""})

        ' No policies is treated as an error. The page path and method name are stored in
        ' Session("FunctionCall") for the error page, then the browser is redirected. Passing
        ' False to Redirect does not end the response, so execution continues to the Dispose
        ' below.
        If dt_PasswordPolicies.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' Text, value and tooltip come from the PolicyName, PasswordStrengthPolicyID and
            ' PolicyDescription columns. FillRadComboBox adds nothing extra for these combos,
            ' because their IDs are not in its generator list.
            FillRadComboBox(PasswordStrengthComboBox, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")

            FillRadComboBox(GenField1PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField2PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField3PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField4PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField5PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField6PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField7PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField8PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField9PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
            FillRadComboBox(GenField10PasswordStrengthPolicy, dt_PasswordPolicies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription")
        End If

        dt_PasswordPolicies.Dispose()

    End Sub

#End Region

#Region " Query and Populate PasswordGenerators RadComboBox "

    ''' <summary>
    ''' Loads password generators into the list's generator combo and the ten generic-field
    ''' generator combos. It uses the same redirect-on-empty rule as the policies.
    ''' </summary>
    Public Sub QueryPasswordGenerators()

        Dim dt_PasswordGenerators As New DataTable
        dt_PasswordGenerators = Passwordstate.PasswordGenerator.QueryPasswordGenerators(New String() {""})

        If dt_PasswordGenerators.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' The control IDs passed here are the ones FillRadComboBox recognises, so each of
            ' these combos may also get the personal-generator item ahead of the generator rows.
            FillRadComboBox(PasswordGeneratorComboBox, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")

            FillRadComboBox(GenField1PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField2PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField3PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField4PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField5PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField6PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField7PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField8PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField9PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
            FillRadComboBox(GenField10PasswordGenerator, dt_PasswordGenerators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription")
        End If

        dt_PasswordGenerators.Dispose()

        ' The preselection runs after the combos are filled, so the stored generator ID can match
        ' an existing item. An empty session value leaves the combo's default selection alone.
        If Session("PasswordGeneratorID") <> "" Then
            PasswordGeneratorComboBox.SelectedValue = Session("PasswordGeneratorID")
        End If

    End Sub

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Appends items to radComboBox and never clears it, so calling it twice on the same combo
    ''' duplicates entries. The column names passed in pick which DataTable columns supply each
    ''' item's text, value and tooltip. For generator combos, chosen by control ID, it may first add
    ''' a "personal options" item.
    ''' </summary>
    Private Sub FillRadComboBox(ByVal radComboBox As RadComboBox, ByVal dataTable As DataTable, ByVal myText As String, ByVal myValue As String, ByVal myToolTip As String)

        'If we have a list of options to always show at the top of the PasswordGeneratorComboBox ComboBox populate them here
        If (radComboBox.ID = "PasswordGeneratorComboBox" Or radComboBox.ID = "GenField1PasswordGenerator" Or radComboBox.ID = "GenField2PasswordGenerator" Or radComboBox.ID = "GenField3PasswordGenerator" Or radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField4PasswordGenerator" Or radComboBox.ID = "GenField5PasswordGenerator" Or radComboBox.ID = "GenField6PasswordGenerator" Or radComboBox.ID = "GenField7PasswordGenerator" Or radComboBox.ID = "GenField8PasswordGenerator" Or radComboBox.ID = "GenField9PasswordGenerator" Or radComboBox.ID = "GenField10PasswordGenerator") AndAlso Session("PreventPersonalGenerator") = "False" Then
            ' The leading item is added only for generator combos and only when
            ' Session("PreventPersonalGenerator") equals the text "False"; any other value,
            ' including a missing one, leaves it out.
            Dim rcbi_TopItem As RadComboBoxItem
            rcbi_TopItem = New RadComboBoxItem
            rcbi_TopItem.Text = "My Personal Generator Options"
            ' Value "0" stands for the user's personal generator options rather than a stored
            ' generator ID, so callers must keep "0" free of real generator IDs.
            rcbi_TopItem.Value = "0"
            rcbi_TopItem.ToolTip = "Allow the user to use their own Password Generator options for this Password List"

            ' When generator changes are prevented and the default generator is not "0", the
            ' personal item stays visible but is disabled with an explanatory tooltip. And
            ' evaluates both session comparisons either way.
            If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                rcbi_TopItem.Enabled = False
                rcbi_TopItem.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
            End If

            ' Added before the data rows and never sorted afterwards, so the personal item stays
            ' first in the list.
            radComboBox.Items.Add(rcbi_TopItem)
        End If

        ' Walks the rows by index, so an empty table leaves the combo with at most the personal
        ' item.
        Dim i As Integer = 0
        While i < dataTable.Rows.Count
            ' The display text is converted to a string, while the value cell is passed to the
            ' item constructor as it is.
            Dim rcbi_Item As New RadComboBoxItem(dataTable.Rows(i).Item(myText).ToString(), dataTable.Rows(i).Item(myValue))
            rcbi_Item.ToolTip = dataTable.Rows(i).Item(myToolTip)
            radComboBox.Items.Add(rcbi_Item)
            ' Advances the row index by one. The increment inside the call is what moves the loop
            ' forward; the Math.Max result is not stored.
            Math.Max(Threading.Interlocked.Increment(i), i - 1)
        End While

    End Sub

#End Region

End Class
