// SaveButton_Click: the SaveButton's click handler (the part's AjaxSettings name the SaveButton, but neither
// the button's markup nor its handler is in the part). QueuePasswordReset is the save itself: its own doc
// says it saves the edited credential, and on success it registers the script SaveButtonClicked('Password successfully Saved.', ...).
using System;

public partial class passwords_Shared_editpassword
{
    protected void SaveButton_Click(object sender, EventArgs e) { QueuePasswordReset(); }
}
