// SaveButton_Click: the SaveButton's click handler (the part's AjaxSettings name the SaveButton, but neither
// the button's markup nor its handler is in the part). When the page's validators pass, it stores the edited
// fields of the password, then runs QueuePasswordReset, which queues the reset task and saves the password's
// settings, and on success registers the script SaveButtonClicked('Password successfully Saved.', ...).
using System;

public partial class passwords_Shared_editpassword
{
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!IsValid) return;
        Passwordstate.Password.UpdatePassword(Convert.ToInt32(Session["PasswordID"]), Convert.ToInt32(Session["PasswordListID"]), Title_Field.Text, UserName.Text, Description.Text,
                                              URL.Text, Password.Text, Convert.ToInt32(Microsoft.VisualBasic.Conversion.Val(ImageComboBox.SelectedValue)), RadEditor1.Content, Raddatepicker1.DbSelectedDate);
        QueuePasswordReset();
    }
}
