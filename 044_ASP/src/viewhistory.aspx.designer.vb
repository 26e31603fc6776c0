Partial Public Class passwords_Shared_viewhistory

    '''<summary>
    '''litHead control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal

    '''<summary>
    '''RadCodeBlock2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''RadScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager

    '''<summary>
    '''RadAjaxManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager

    '''<summary>
    '''Image2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''DateChanged1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DateChanged1 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''DateChanged2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DateChanged2 As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''HeaderDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HeaderDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Image4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image4 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''TopHorizLine control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TopHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ChangedByLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangedByLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ChangedBy1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangedBy1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ChangedByImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangedByImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''ChangedBy2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangedBy2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ChangedByDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangedByDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''TitleLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Title1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Title1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''TitleImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Title2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Title2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''TitleDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TitleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UserNameLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''UserName1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserName1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UserNameImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''UserName2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserName2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''UserNameDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UserNameDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DescriptionLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Description1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Description1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DescriptionImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Description2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Description2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''DescriptionDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DescriptionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField1Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField1_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField1Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField1_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField1Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField2_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField2_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField2Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField3_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField3_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField3Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField4Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField4_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField4Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField4_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField4Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField5Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField5_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField5Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField5_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField5Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField6_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField6_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField6Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField7_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField7_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField7Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField8Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField8_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField8Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField8_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField8Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField9Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField9_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField9Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField9_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField9Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField10Label control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Label As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''GenericField10_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField10Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''GenericField10_2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10_2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''GenericField10Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10Div As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AccountTypeLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''AccountType1Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountType1Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AccountType1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountType1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AccountTypeImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AccountType2Image control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountType2Image As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''AccountType2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountType2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''AccountTypeDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents AccountTypeDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''URLLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''URL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URL1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''URLImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''URL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URL2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''URLDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents URLDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PasswordLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Password1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Password1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PasswordImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Password2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Password2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''PasswordDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ExpiryDateLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ExpiryDate1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDate1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ExpiryDateImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''ExpiryDate2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDate2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ExpiryDateDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ExpiryDateDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''NotesLabel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesLabel As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''Notes1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Notes1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''NotesImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesImage As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''Notes2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Notes2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''NotesDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NotesDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image

    '''<summary>
    '''BottomHorizLine control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BottomHorizLine As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''bottomPositionDiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents bottomPositionDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''RadAjaxPanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RadAjaxPanel1 As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''PreviousButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents PreviousButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''NextButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''UnmaskButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UnmaskButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''CloseButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CloseButton As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''MainPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel

    '''<summary>
    '''GenericField1FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField1FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField2FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField2FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField3FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField3FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField4FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField4FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField5FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField5FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField6FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField6FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField7FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField7FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField8FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField8FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField9FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField9FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GenericField10FieldType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents GenericField10FieldType As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''LeftPasswordHistoryID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents LeftPasswordHistoryID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''RightPasswordHistoryID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents RightPasswordHistoryID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Password1HID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Password1HID As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''Password2HID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Password2HID As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
