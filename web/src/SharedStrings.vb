' The site's shared strings resource (App_GlobalResources/_SharedStrings), as the class ASP.NET generates from it; the
' pages name it as Resources._SharedStrings.X. Its text is not in the project: each string is blank, as the blank
' type-101 resource stands for the compiled pages' markup text.
Namespace Global.Resources
    Public Class _SharedStrings
        Public Shared ReadOnly Property Admin_Status_BackupAutomatedSchedule As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupBeforeUpgrade As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupExcludeDB As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupFilePath As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupHowManyToKeep As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupInterval As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupMachineAccountDetails As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupPassword As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupSettingsTab As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupSettingsTitle As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupStartTime As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupUserName As String = ""
        Public Shared ReadOnly Property Admin_Status_BackupWillRunAsService As String = ""
        Public Shared ReadOnly Property Admin_Status_CheckingPermissionsOnBackupPath As String = ""
        Public Shared ReadOnly Property Admin_Status_InvalidBackupPath As String = ""
    End Class
End Namespace
