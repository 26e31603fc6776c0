Partial Public Class reports_edit

    '''<summary>
    '''litHead control.
    '''</summary>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''RadCodeBlock1 control.
    '''</summary>
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''Head1 control.
    '''</summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    '''<summary>
    '''Image2 control.
    '''</summary>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''RadTabStrip1 control.
    '''</summary>
    Protected WithEvents RadTabStrip1 As Global.Telerik.Web.UI.RadTabStrip

    '''<summary>
    '''ReportName control.
    '''</summary>
    Protected WithEvents ReportName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ReportDescription control.
    '''</summary>
    Protected WithEvents ReportDescription As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''CCEmailAddresses control.
    '''</summary>
    Protected WithEvents CCEmailAddresses As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''EmailReportAs control.
    '''</summary>
    Protected WithEvents EmailReportAs As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''FileName control.
    '''</summary>
    Protected WithEvents FileName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''AppendDate control.
    '''</summary>
    Protected WithEvents AppendDate As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''DoNotSendEmailNoResults control.
    '''</summary>
    Protected WithEvents DoNotSendEmailNoResults As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''WarningImage control.
    '''</summary>
    Protected WithEvents WarningImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''WarningLabel control.
    '''</summary>
    Protected WithEvents WarningLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''WarningDiv control.
    '''</summary>
    Protected WithEvents WarningDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GeneralUsersReports control.
    '''</summary>
    Protected WithEvents GeneralUsersReports As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''SecurityAdminsReports control.
    '''</summary>
    Protected WithEvents SecurityAdminsReports As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''ReportDescriptionHelp control.
    '''</summary>
    Protected WithEvents ReportDescriptionHelp As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ReportSettingsPage control.
    '''</summary>
    Protected WithEvents ReportSettingsPage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''ReportHour control.
    '''</summary>
    Protected WithEvents ReportHour As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''ReportMinute control.
    '''</summary>
    Protected WithEvents ReportMinute As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''Interval control.
    '''</summary>
    Protected WithEvents Interval As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''RepeatReport control.
    '''</summary>
    Protected WithEvents RepeatReport As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''RepeatReportHour control.
    '''</summary>
    Protected WithEvents RepeatReportHour As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''RepeatReportMinute control.
    '''</summary>
    Protected WithEvents RepeatReportMinute As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''OneTimeDiv control.
    '''</summary>
    Protected WithEvents OneTimeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DailyDiv control.
    '''</summary>
    Protected WithEvents DailyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DayOfWeek control.
    '''</summary>
    Protected WithEvents DayOfWeek As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''WeeklyDiv control.
    '''</summary>
    Protected WithEvents WeeklyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DayOfMonth control.
    '''</summary>
    Protected WithEvents DayOfMonth As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''MonthlyDiv control.
    '''</summary>
    Protected WithEvents MonthlyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''SchedulePage control.
    '''</summary>
    Protected WithEvents SchedulePage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''ExpiringPasswordsPeriod control.
    '''</summary>
    Protected WithEvents ExpiringPasswordsPeriod As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''QueryExpiredPasswords control.
    '''</summary>
    Protected WithEvents QueryExpiredPasswords As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''ExpiringPasswordsPage control.
    '''</summary>
    Protected WithEvents ExpiringPasswordsPage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''Platform control.
    '''</summary>
    Protected WithEvents Platform As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''Instance control.
    '''</summary>
    Protected WithEvents Instance As Global.System.Web.UI.WebControls.RadioButtonList

    '''<summary>
    '''PasswordListComboBox control.
    '''</summary>
    Protected WithEvents PasswordListComboBox As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''ActivityTypeComboBox control.
    '''</summary>
    Protected WithEvents ActivityTypeComboBox As Global.Telerik.Web.UI.RadComboBox

    '''<summary>
    '''AuditingQueryLastDays control.
    '''</summary>
    Protected WithEvents AuditingQueryLastDays As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''AuditingQueryLastHours control.
    '''</summary>
    Protected WithEvents AuditingQueryLastHours As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''AuditingQueryLastMins control.
    '''</summary>
    Protected WithEvents AuditingQueryLastMins As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''AuditingPage control.
    '''</summary>
    Protected WithEvents AuditingPage As Global.Telerik.Web.UI.RadPageView

    '''<summary>
    '''RadMultiPage1 control.
    '''</summary>
    Protected WithEvents RadMultiPage1 As Global.Telerik.Web.UI.RadMultiPage

    '''<summary>
    '''SaveButton control.
    '''</summary>
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CancelButton control.
    '''</summary>
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MainPanel control.
    '''</summary>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''RequiredFieldValidator1 control.
    '''</summary>
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator

    '''<summary>
    '''RegularExpressionValidator1 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator1 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''RegularExpressionValidator3 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator3 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''RegularExpressionValidator4 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator4 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''RegularExpressionValidator2 control.
    '''</summary>
    Protected WithEvents RegularExpressionValidator2 As Global.System.Web.UI.WebControls.RegularExpressionValidator

    '''<summary>
    '''ValidationSummary1 control.
    '''</summary>
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary

    '''<summary>
    '''PopUpMessage control.
    '''</summary>
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
