// SaveButton_Click: the SaveButton's click handler (the part's AjaxSettings name the SaveButton, but neither
// the button's markup nor its handler is in the part). When the page's validators pass, it stores the edited
// fields of the password, its generic fields among them, then runs QueuePasswordReset, which queues the reset
// task and saves the password's settings, and on success registers the script SaveButtonClicked('Password successfully Saved.', ...).
using System;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

public partial class passwords_Shared_editpassword
{
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!IsValid) return;
        object[] genericFields = new object[10];  // a visible field's value from the control of its type
        for (int n = 1; n <= 10; n++)
        {
            System.Web.UI.Control field = GenericFieldControl(n);
            if (field != null && field.Visible)
                genericFields[n - 1] = field is TextBox text ? text.Text : field is RadComboBox select ? select.SelectedValue : field is RadioButtonList radio ? radio.SelectedValue : ((RadDatePicker)field).DbSelectedDate;
        }
        Passwordstate.Password.UpdatePassword(Convert.ToInt32(Session["PasswordID"]), Convert.ToInt32(Session["PasswordListID"]), Title_Field.Text, UserName.Text, Description.Text,
                                              URL.Text, Password.Text, Convert.ToInt32(Microsoft.VisualBasic.Conversion.Val(ImageComboBox.SelectedValue)), RadEditor1.Content, Raddatepicker1.DbSelectedDate, genericFields);
        QueuePasswordReset();
    }
}
