// Page_Load, which no piece of the part holds: on the first load it fills the lists the save reads (account types,
// reset scripts, privileged accounts, the check-in and schedule times), loads the password the home page hands over
// in the session (PasswordListID, PasswordID) into the page's controls, fills the generator's hidden fields from the
// list's generator and sets Session["TreePath"] to the list's tree path, as 035's Page_Load fills its lists. It fills the
// validation scripts and shows the generic fields as the list's column settings have them.
using System;
using System.Data;
using System.Web.UI;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

public partial class passwords_Shared_editpassword
{
    protected void Page_Load(object sender, EventArgs e)
    {
        if (IsPostBack) return;
        FillList(ImageComboBox, PasswordType.ListAll(), "Name", "PasswordTypeID", "-", "-");
        FillList(Scripts, Script.ListAll(Constants.ScriptType.PasswordReset), "Description", "ScriptID", "-- Select Password Reset Script --", "0");
        FillList(PrivilegedAccounts, Passwordstate.PrivilegedAccount.QueryPrivilegedAccount("", "", true), "Description", "PrivilegedAccountID", "-- Select Privileged Account --", "0");
        FillList(ValidationScripts, Passwordstate.Database.Query("SELECT ScriptID FROM [ValidationScripts] ORDER BY ScriptID"), "ScriptID", "ScriptID", "-- Select Validation Script --", "0");
        string listID = Convert.ToString(Session["PasswordListID"]);
        foreach (DataRow dr in Passwordstate.Password.QueryPassword(new[] { listID, Convert.ToString(Session["PasswordID"]) }).Rows)
        {
            Title_Field.Text = dr["Title"].ToString();
            UserName.Text = dr["UserName"].ToString();
            Description.Text = dr["Description"].ToString();
            URL.Text = dr["URL"].ToString();
            Password.Text = ConfirmPassword.Text = OriginalPassword.Text = dr["Password"].ToString();
            Raddatepicker1.DbSelectedDate = dr["ExpiryDate"];
            RadEditor1.Content = dr["Notes"].ToString();
            WebUser_ID.Text = OriginalWebUser_ID.Text = dr["WebUser_ID"].ToString();
            WebPassword_ID.Text = OriginalWebPassword_ID.Text = dr["WebPassword_ID"].ToString();
            RequiresCheckOut.Checked = Equals(dr["RequiresCheckOut"], true);
            ChangeOnCheckin.Checked = Equals(dr["ChangeOnCheckin"], true);
            AllowExport.Checked = Equals(dr["AllowExport"], true);
            PasswordResetEnabled.Checked = Equals(dr["PasswordResetEnabled"], true);
            EnablePasswordResetSchedule.Checked = Equals(dr["EnablePasswordResetSchedule"], true);
            HeartbeatEnabled.Checked = Equals(dr["HeartbeatEnabled"], true);
            AddDaysToExpiryDate.Text = dr["AddDaysToExpiryDate"].ToString();
            ImageComboBox.SelectedValue = dr["AccountTypeID"].ToString();
            Scripts.SelectedValue = dr["ScriptID"].ToString();
            PrivilegedAccounts.SelectedValue = dr["PrivilegedAccountID"].ToString();
            ValidationScripts.SelectedValue = dr["ValidationScriptID"].ToString();
            string[][] genericFieldSettings = Passwordstate.Password.QueryGenericFieldSettings(Convert.ToInt32(dr["PasswordListID"]));
            for (int n = 1; n <= 10; n++)
                LoadGenericField(n, genericFieldSettings[n - 1], Passwordstate.Password.ExtractGenericFieldValue(dr["PasswordID"].ToString(), dr["GenericField" + n], "Generic Field " + n, genericFieldSettings[n - 1][7]));
            // The save reads the first entry as the directory domain (its ID) of an Active Directory account, else as its host.
            foreach (DataRow site in Passwordstate.Database.Query("SELECT ADDomainNetBIOS AS Name, ADDomainID AS ID FROM [ADDomains] WHERE ADDomainID = @p0 UNION ALL SELECT HostName, HostID FROM [Hosts] WHERE HostID = @p1", dr["ADDomainID"], dr["HostID"]).Rows)
                DomainOrHost.Entries.Add(new AutoCompleteBoxEntry(site["Name"].ToString(), site["ID"].ToString()));
            FillTimes(CheckInHour, CheckInMin, 5, dr["CheckInTime"]);
            FillTimes(AG_HourRadComboBox, AG_MinuteRadComboBox, 1, dr["PasswordResetSchedule"]);
            FillTimes(Val_HourRadComboBox, Val_MinuteRadComboBox, 1, dr["HeartbeatSchedule"]);
            Session["TreePath"] = dr["TreePath"].ToString();
        }
        foreach (DataRow list in Passwordstate.PasswordList.QueryPasswordLists(new[] { listID }).Rows)
            PopulateHiddenPasswordGeneratorFields(list["PasswordGeneratorID"] as int? ?? 0);
    }

    /// <summary>Shows generic field n as the list's settings have it: its label, its field type, and its value in the control of
    /// that type (a select or radio field lists the settings' values), the field's other controls hidden, all of them when it is not visible.</summary>
    private void LoadGenericField(int n, string[] settings, string value)
    {
        ((Label)FindControl("GenericField" + n + "Label")).Text = settings[2];
        ((TextBox)FindControl("GenericField" + n + "FieldType")).Text = settings[3];
        Control field = GenericFieldControl(n);
        foreach (string part in new[] { "Label", "", "FreeText", "Password", "Select", "Radio", "Date" })
        {
            Control control = FindControl("GenericField" + n + part);
            control.Visible = settings[0] == "True" && (part == "Label" || control == field);
        }
        if (field is TextBox text) text.Text = value;
        else if (field is RadDatePicker date) date.DbSelectedDate = value;
        else if (field is RadComboBox select)
        {
            foreach (string item in settings[6].Split(',')) select.Items.Add(new RadComboBoxItem(item, item));
            select.SelectedValue = value;
        }
        else if (field is RadioButtonList radio)
        {
            foreach (string item in settings[6].Split(',')) radio.Items.Add(item);
            radio.SelectedIndex = radio.Items.IndexOf(radio.Items.FindByValue(value ?? ""));
        }
    }

    /// <summary>The control that holds generic field n's value for the type in its FieldType box, as QueuePasswordReset reads it:
    /// 1 and 7 text, 2 free text, 3 password, 4 select, 5 radio, 6 date; null for any other type.</summary>
    private Control GenericFieldControl(int n)
    {
        int type = Array.IndexOf(new[] { "1", "2", "3", "4", "5", "6", "7" }, ((TextBox)FindControl("GenericField" + n + "FieldType")).Text);
        return type < 0 ? null : FindControl("GenericField" + n + new[] { "", "FreeText", "Password", "Select", "Radio", "Date", "" }[type]);
    }

    private static void FillList(RadComboBox list, object source, string text, string value, string firstText, string firstValue)
    {
        list.DataSource = source;
        list.DataTextField = text;
        list.DataValueField = value;
        list.DataBind();
        list.Items.Insert(0, new RadComboBoxItem(firstText, firstValue));
    }

    /// <summary>Fills an hour list (00-23) and a minute list (00-59, in steps) and selects the stored "H:M" time.</summary>
    private static void FillTimes(RadComboBox hours, RadComboBox minutes, int step, object time)
    {
        for (int i = 0; i < 60; i++)
        {
            if (i < 24) hours.Items.Add(new RadComboBoxItem(i.ToString("00"), i.ToString("00")));
            if (i % step == 0) minutes.Items.Add(new RadComboBoxItem(i.ToString("00"), i.ToString("00")));
        }
        string[] parts = (time + ":").Split(':');
        hours.SelectedValue = parts[0].PadLeft(2, '0');
        minutes.SelectedValue = parts[1].PadLeft(2, '0');
    }
}
