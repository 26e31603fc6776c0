Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

' Code-behind: the control fields the generated page class assigns.
Partial Public Class upgrades_step1
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' A field whose name or type does not match its control in the markup stops the generated
    ''' class from assigning it.
    ''' </summary>
    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents Image1 As Image
    Protected WithEvents HAInstanceDiv As HtmlGenericControl
    Protected WithEvents Image3 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    ''' <summary>
    ''' UpgradeProgress, BackupFilePath, BackupsToKeep, BackupUserName, BackupFileName,
    ''' ExcludeDBBackup, PerformBackupBeforeUpgrade and UpgradeValid are TextBoxes, so each one,
    ''' counts and flags included, is carried as text.
    ''' </summary>
    Protected WithEvents UpgradeProgress As TextBox
    Protected WithEvents UpgradePage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents StatusLabel As Label
    Protected WithEvents loadingImage1 As Image
    Protected WithEvents CancelButton As LinkButton
    ''' <summary>
    ''' StartUpgradeButton and CancelButton are LinkButtons, so each click is a postback that the
    ''' server sees through the button's Click event.
    ''' </summary>
    Protected WithEvents StartUpgradeButton As LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents BackupFilePath As TextBox
    Protected WithEvents BackupsToKeep As TextBox
    Protected WithEvents BackupUserName As TextBox
    Protected WithEvents BackupFileName As TextBox
    Protected WithEvents ExcludeDBBackup As TextBox
    Protected WithEvents PerformBackupBeforeUpgrade As TextBox
    ''' <summary>
    ''' Eight LinkButtons follow, from DownloadButton to StopWindowsServiceButton. Each raises its
    ''' own postback when clicked, and no handler is attached to any of them here.
    ''' </summary>
    Protected WithEvents DownloadButton As LinkButton
    Protected WithEvents ExtractBuildButton As LinkButton
    Protected WithEvents BackupWebButton As LinkButton
    Protected WithEvents BackupDBButton As LinkButton
    Protected WithEvents RemoveOldFilesButton As LinkButton
    Protected WithEvents DeleteOldBuildButton As LinkButton
    Protected WithEvents CopyNewBuildButton As LinkButton
    Protected WithEvents StopWindowsServiceButton As LinkButton
    Protected WithEvents UpgradeValid As TextBox
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

End Class
