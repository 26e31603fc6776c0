/*
 * Saves an edited password record from a web form and queues a reset task for it, all inside one
 * postback handler. For a record marked as Active Directory, QueuePasswordReset first resolves the
 * domain's FQDN, LDAP path and NetBIOS name and loads the chosen privileged account's credentials.
 * For any other record it later loads the selected host's connection details instead. It then
 * collects the ten generic field values by each field's type code, chooses which password value to
 * store, and hands everything to QueueNewResetTask before saving the security, browser-extension
 * and reset/heartbeat settings. Session values such as PasswordID and PasswordListID are read
 * throughout, some are cleared at the end, and any exception is recorded in session and debug data
 * rather than rethrown.
 */
using System;
using System.Data;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using System.Data.Sql;
using System.Security.Cryptography;
using System.Web.Configuration;
using System.DirectoryServices;
using System.DirectoryServices.AccountManagement;
using Microsoft.VisualBasic;
using Telerik.Web.UI;


public partial class passwords_Shared_editpassword : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    /// <summary>
    /// Runs the save as one fixed sequence: resolve directory or host details, build the field
    /// values, queue the reset task, persist the other settings, then register the confirmation
    /// script. An exception at any step skips every later step, so a failing QueueNewResetTask
    /// leaves the security and reset settings untouched, while a failure after it leaves the task
    /// already queued.
    /// </summary>
    public void QueuePasswordReset()
    {
        bool IsValid = true;
        // Not changed anywhere in this method; it is passed through to QueueNewResetTask as-is.
        bool reset = false;
        bool IsActiveDirectory = false;
        string PrivilegedAccountPassword = "";
        string PrivilegedAccountUserName = "";
        // Defaults to "0" and only receives the dropdown value when the record is Active
        // Directory, so non-directory records still pass a string rather than null.
        string PrivilegedAccountLDAPPrefix = "0";
        // These stay empty unless a matching domain row is found, yet all three are still passed
        // to QueueNewResetTask for non-directory records.
        string DomainFQDN = ""; string DomainLDAP = ""; string DomainNetBIOS = "";

        try
        {
            // A record counts as Active Directory only when the account-type panel is shown, an
            // image is selected and its text is exactly "Active Directory"; every later
            // directory-only step keys off IsActiveDirectory set here.
            if (AccountTypeDiv.Visible == true && ImageComboBox.SelectedValue != "" && ImageComboBox.SelectedItem.Text == "Active Directory")
            {
                IsActiveDirectory = true;

                // The privileged-accounts dropdown value is the key used below to look up the
                // account's user name and password.
                PrivilegedAccountLDAPPrefix = PrivilegedAccounts.SelectedValue.ToString();
                DataTable dt1 = new DataTable();
                string ADusername = "";

                if (DomainOrHost.Entries.Count == 0)
                {
                    if (UserName.Text.Contains("@"))
                    {
                        // A name holding several "@" signs splits into more parts, and only the
                        // first two are used, so "a@b@c" yields the domain "b".
                        string[] ADDetails = UserName.Text.Split(new char[] { '@' });
                        ADusername = ADDetails[0];
                        DomainFQDN = ADDetails[1];
                        dt1 = Passwordstate.ActiveDirectory.QueryADDomainByFQDN(DomainFQDN);
                        // The lookup replaces the parsed values with the stored ones, and with
                        // several rows the last row wins. With no rows, DomainFQDN keeps the text
                        // after "@" while the LDAP and NetBIOS values stay empty.
                        foreach (DataRow dr in dt1.Rows)
                        {
                            DomainFQDN = dr["FQDN"].ToString();
                            DomainLDAP = dr["ADDomainLDAP"].ToString();
                            DomainNetBIOS = dr["ADDomainNetBIOS"].ToString();
                        }
                    }
                }
                else
                {
                    // Here the entry's display Text is used as the NetBIOS name, whereas its Value
                    // is used further down as the LDAP prefix; if the lookup returns no rows,
                    // DomainNetBIOS keeps this text.
                    DomainNetBIOS = DomainOrHost.Entries[0].Text.ToString();
                    dt1 = Passwordstate.ActiveDirectory.QueryADDomainByNetBIOSName(DomainNetBIOS);
                    foreach (DataRow dr in dt1.Rows)
                    {
                        DomainFQDN = dr["FQDN"].ToString();
                        DomainLDAP = dr["ADDomainLDAP"].ToString();
                        DomainNetBIOS = dr["ADDomainNetBIOS"].ToString();
                    }
                }

                // The credentials read from this lookup are used only by
                // ProcessActiveDirectoryActions below; if several rows come back, the last one's
                // values are kept.
                dt1 = Passwordstate.PrivilegedAccount.QueryPrivilegedAccount(PrivilegedAccountLDAPPrefix, "", true);
                foreach (DataRow dr in dt1.Rows) // Should end up with just 1 row here !!
                {
                    PrivilegedAccountUserName = dr["UserName"].ToString();
                    PrivilegedAccountPassword = dr["Password"].ToString();
                }
                dt1.Dispose();
            }

            // ResetExpiryDate holds a number of days; a session value of 30 sets the expiry picker
            // to today plus 30 days, and that date then reaches QueueNewResetTask through
            // DbSelectedDate. A missing session value converts to 0, so the picker is left as the
            // user set it.
            if (IsValid && Convert.ToDouble(Session["ResetExpiryDate"]) != 0)
            {
                Raddatepicker1.DbSelectedDate = DateAndTime.Now.Date.AddDays(Convert.ToDouble(Session["ResetExpiryDate"]));
            }

            
                // Each value starts as null, and a field whose type code matches no case is passed
                // to QueueNewResetTask still null.
                object GenericField1Value = null;
                object GenericField2Value = null;
                object GenericField3Value = null;
                object GenericField4Value = null;
                object GenericField5Value = null;
                object GenericField6Value = null;
                object GenericField7Value = null;
                object GenericField8Value = null;
                object GenericField9Value = null;
                object GenericField10Value = null;

                object GF = null;

                // Type codes pick which control supplies the value: 1 and 7 the plain text box, 2
                // free text, 3 the password box, 4 the select list, 5 the radio list and 6 the
                // date picker. The same mapping is repeated for fields 2 to 10, so a change to one
                // code has to be made in all ten switches.
                switch (GenericField1FieldType.Text)
                {
                    case "1":
                        GenericField1Value = GenericField1.Text;
                        break;
                    case "2":
                        GenericField1Value = GenericField1FreeText.Text;
                        break;
                    case "3":
                        GenericField1Value = GenericField1Password.Text;
                        break;
                    case "4":
                        GenericField1Value = GenericField1Select.SelectedValue;
                        break;
                    case "5":
                        GenericField1Value = GenericField1Radio.SelectedValue;
                        break;
                    case "6":
                        // The date is kept as the picker's object value rather than converted to
                        // text, so the queued task receives the value exactly as the picker stores
                        // it.
                        GenericField1Value = GenericField1Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField1Value = GenericField1.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                // Same type-code mapping as field 1, reading the field 2 controls.
                switch (GenericField2FieldType.Text)
                {
                    case "1":
                        GenericField2Value = GenericField2.Text;
                        break;
                    case "2":
                        GenericField2Value = GenericField2FreeText.Text;
                        break;
                    case "3":
                        GenericField2Value = GenericField2Password.Text;
                        break;
                    case "4":
                        GenericField2Value = GenericField2Select.SelectedValue;
                        break;
                    case "5":
                        GenericField2Value = GenericField2Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField2Value = GenericField2Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField2Value = GenericField2.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField3FieldType.Text)
                {
                    case "1":
                        GenericField3Value = GenericField3.Text;
                        break;
                    case "2":
                        GenericField3Value = GenericField3FreeText.Text;
                        break;
                    case "3":
                        GenericField3Value = GenericField3Password.Text;
                        break;
                    case "4":
                        GenericField3Value = GenericField3Select.SelectedValue;
                        break;
                    case "5":
                        GenericField3Value = GenericField3Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField3Value = GenericField3Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField3Value = GenericField3.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField4FieldType.Text)
                {
                    case "1":
                        GenericField4Value = GenericField4.Text;
                        break;
                    case "2":
                        GenericField4Value = GenericField4FreeText.Text;
                        break;
                    case "3":
                        GenericField4Value = GenericField4Password.Text;
                        break;
                    case "4":
                        GenericField4Value = GenericField4Select.SelectedValue;
                        break;
                    case "5":
                        GenericField4Value = GenericField4Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField4Value = GenericField4Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField4Value = GenericField4.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField5FieldType.Text)
                {
                    case "1":
                        GenericField5Value = GenericField5.Text;
                        break;
                    case "2":
                        GenericField5Value = GenericField5FreeText.Text;
                        break;
                    case "3":
                        GenericField5Value = GenericField5Password.Text;
                        break;
                    case "4":
                        GenericField5Value = GenericField5Select.SelectedValue;
                        break;
                    case "5":
                        GenericField5Value = GenericField5Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField5Value = GenericField5Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField5Value = GenericField5.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField6FieldType.Text)
                {
                    case "1":
                        GenericField6Value = GenericField6.Text;
                        break;
                    case "2":
                        GenericField6Value = GenericField6FreeText.Text;
                        break;
                    case "3":
                        GenericField6Value = GenericField6Password.Text;
                        break;
                    case "4":
                        GenericField6Value = GenericField6Select.SelectedValue;
                        break;
                    case "5":
                        GenericField6Value = GenericField6Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField6Value = GenericField6Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField6Value = GenericField6.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField7FieldType.Text)
                {
                    case "1":
                        GenericField7Value = GenericField7.Text;
                        break;
                    case "2":
                        GenericField7Value = GenericField7FreeText.Text;
                        break;
                    case "3":
                        GenericField7Value = GenericField7Password.Text;
                        break;
                    case "4":
                        GenericField7Value = GenericField7Select.SelectedValue;
                        break;
                    case "5":
                        GenericField7Value = GenericField7Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField7Value = GenericField7Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField7Value = GenericField7.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField8FieldType.Text)
                {
                    case "1":
                        GenericField8Value = GenericField8.Text;
                        break;
                    case "2":
                        GenericField8Value = GenericField8FreeText.Text;
                        break;
                    case "3":
                        GenericField8Value = GenericField8Password.Text;
                        break;
                    case "4":
                        GenericField8Value = GenericField8Select.SelectedValue;
                        break;
                    case "5":
                        GenericField8Value = GenericField8Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField8Value = GenericField8Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField8Value = GenericField8.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                switch (GenericField9FieldType.Text)
                {
                    case "1":
                        GenericField9Value = GenericField9.Text;
                        break;
                    case "2":
                        GenericField9Value = GenericField9FreeText.Text;
                        break;
                    case "3":
                        GenericField9Value = GenericField9Password.Text;
                        break;
                    case "4":
                        GenericField9Value = GenericField9Select.SelectedValue;
                        break;
                    case "5":
                        GenericField9Value = GenericField9Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField9Value = GenericField9Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField9Value = GenericField9.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }
                // Field 10 follows the same mapping as the other nine switches; a value of 0 or an
                // unknown code leaves GenericField10Value null.
                switch (GenericField10FieldType.Text)
                {
                    case "1":
                        GenericField10Value = GenericField10.Text;
                        break;
                    case "2":
                        GenericField10Value = GenericField10FreeText.Text;
                        break;
                    case "3":
                        GenericField10Value = GenericField10Password.Text;
                        break;
                    case "4":
                        GenericField10Value = GenericField10Select.SelectedValue;
                        break;
                    case "5":
                        GenericField10Value = GenericField10Radio.SelectedValue;
                        break;
                    case "6":
                        GenericField10Value = GenericField10Date.DbSelectedDate;
                        break;
                    case "7":
                        GenericField10Value = GenericField10.Text;  // hyperlink field
                        break;
                    default:
                        break;
                }


                // If I have the enterprise permissions, then we just need to check if the orignal password has been changed before we pull out and use Password.Text
                string EnteredPassword = "";
                // When passwords are hidden and the user's permission is not "A", the form text is
                // used only if it differs from OriginalPassword. If the two boxes match, the
                // stored value is fetched by PasswordID, so saving without editing keeps the
                // current password rather than the text shown in the form.
                if (Convert.ToBoolean(Session["HidePasswords"]) == true && Convert.ToString(Session["Permission"]) != "A")  // not an Admin
                {
                    if (OriginalPassword.Text != Password.Text)
                    {
                        EnteredPassword = Password.Text;
                    }
                    else
                    {
                        EnteredPassword = Passwordstate.Password.QueryPasswordValue(Session["PasswordID"].ToString());
                    }
                }
                else
                {
                    // With passwords shown, or for permission "A", the box text is always taken as
                    // the new password.
                    EnteredPassword = Password.Text;
                }

                // Get Image ID
                if (ImageComboBox.SelectedValue != "-" && ImageComboBox.SelectedValue != "")
                {
                    // A non-numeric selected value makes Convert.ToInt32 throw; the catch below
                    // then records it and nothing is queued. The "-" placeholder and an empty
                    // value both become 0.
                    GF = Convert.ToInt32(ImageComboBox.SelectedValue);
                }
                else
                {
                    GF = 0;
                }


                // Both default to "0", and at most one of them is replaced, taken from the first
                // domain-or-host entry's Value: the LDAP prefix for a directory record, the site
                // ID for anything else.
                string SiteID = "0";
                string HostLDAPPrefix = "0";
                if (DomainOrHost.Entries.Count != 0)
                {
                    // SelectedItem is null-checked here because this branch runs for every record
                    // type, not only inside the directory block above.
                    if (ImageComboBox.SelectedItem != null && ImageComboBox.SelectedItem.Text == "Active Directory")
                        HostLDAPPrefix = DomainOrHost.Entries[0].Value.ToString();       // Active Directory Domain
                    else
                        SiteID = DomainOrHost.Entries[0].Value.ToString();        // desktop/Server/Device
                }

                string HostName = "";
                string HostType = "";
                string SQLInstanceName = "";
                string DatabasePortNumber = "";
                int RemoteConnectionPortNumber = 0;
                string OperatingSystem = "";

                // Host details are loaded only for non-directory records and only by SiteID, which
                // is still "0" when no entry was picked. With several rows, the last one's values
                // win.
                if (IsActiveDirectory == false)
                {
                    DataTable dt2 = new DataTable();
                    dt2 = Passwordstate.Host.QueryHosts(SiteID, "", "", "", "", "", "", "");
                    foreach (DataRow dr in dt2.Rows)
                    {
                        HostName = dr["HostName"].ToString();
                        HostType = dr["HostType"].ToString();
                        SQLInstanceName = dr["SQLInstanceName"].ToString();
                        DatabasePortNumber = Convert.ToString(dr["DatabasePortNumber"]);
                        // Convert.ToInt32 throws on a DBNull port, which ends the save through the
                        // catch below, while the database port becomes an empty string through
                        // Convert.ToString.
                        RemoteConnectionPortNumber = Convert.ToInt32(dr["RemoteConnectionPortNumber"]);
                        OperatingSystem = dr["OperatingSystem"].ToString();
                    }
                    dt2.Dispose();
                }

                // Passes the whole record in one call. Strings.Left cuts the editor content to at
                // most 8000 characters and returns shorter content unchanged. Each Session value
                // here is read with ToString(), so a missing PasswordListID, PasswordList,
                // TreePath or DelayPasswordResetTasks throws and the later steps are skipped.
                Passwordstate.ResetTask.QueueNewResetTask(Session["PasswordID"].ToString(), Title_Field.Text, UserName.Text, Description.Text, Raddatepicker1.DbSelectedDate, URL.Text, EnteredPassword, OriginalPassword.Text,
                                                            GenericField1Value, GenericField2Value, GenericField3Value, GenericField4Value, GenericField5Value, GenericField6Value, GenericField7Value, GenericField8Value,
                                                            GenericField9Value, GenericField10Value, GF.ToString(), ImageComboBox.SelectedItem != null ? ImageComboBox.SelectedItem.Text : "", Strings.Left(RadEditor1.Content, 8000), Session["PasswordListID"].ToString(), Session["PasswordList"].ToString(),
                                                            Session["TreePath"].ToString(), IsActiveDirectory, DomainNetBIOS, DomainFQDN, DomainLDAP, reset, Scripts.SelectedValue, PrivilegedAccounts.SelectedValue, SiteID, HostName, HostType, OperatingSystem,
                                                            SQLInstanceName, DatabasePortNumber, RemoteConnectionPortNumber.ToString(), Session["DelayPasswordResetTasks"].ToString());

                

                // Update Security Settings for this password
                Passwordstate.Password.UpdatePasswordSecuritySettings(Convert.ToInt32(Session["PasswordID"]), Convert.ToInt32(Session["PasswordListID"]), RequiresCheckOut.Checked, ChangeOnCheckin.Checked, CheckInHour.SelectedValue + ":" + CheckInMin.SelectedValue, AllowExport.Checked);


                // Quick check to see if any of the password status change checkboxes have been checked and reset them accordingly
                if (IsActiveDirectory == true && ((RadTab)RadTabStrip1.FindTabByText("Active Directory Actions")).Visible == true && (UnlockAccountCheckbox.Checked == true || ChangePasswordFirstLoginCheckbox.Checked == true || DisableAccountCheckbox.Checked == true || EnableAccountCheckbox.Checked == true) )
                {
                    // Runs only for directory records when the "Active Directory Actions" tab is
                    // visible and at least one of the unlock, change-at-first-login, disable or
                    // enable boxes is checked. It uses the FQDN and privileged credentials
                    // resolved above and runs after the reset task is queued.
                    IsValid = ProcessActiveDirectoryActions(DomainFQDN, PrivilegedAccountUserName, PrivilegedAccountPassword);
                }


                // Update Browser Extension field values that are to be auto completed
                if (WebUser_ID.Text != OriginalWebUser_ID.Text || WebPassword_ID.Text != OriginalWebPassword_ID.Text)
                {
                    // Written only when either web field ID differs from its original hidden
                    // value, so an unchanged pair causes no update call.
                    Passwordstate.Password.UpdateBrowserExtensionFormFields(Convert.ToInt32(Session["PasswordID"]), "", WebUser_ID.Text, WebPassword_ID.Text);
                }


                string HeartbeatTime;
                string RuleTime;

                // Each time is built by joining the hour and minute selections with a colon, so
                // hour "09" and minute "30" give "09:30".
                HeartbeatTime = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
                RuleTime = Val_HourRadComboBox.SelectedValue + ":" + Val_MinuteRadComboBox.SelectedValue;


                // AddDaysToExpiryDate must hold an integer; non-numeric text throws here, which
                // skips clearing AccessReason and showing the confirmation, even though the reset
                // task was already queued.
                Passwordstate.Password.UpdateResetAndHeartbeatOptions(Convert.ToInt32(Session["PasswordID"]), EnablePasswordResetSchedule.Checked, HeartbeatTime,
                                                                    Convert.ToInt32(AddDaysToExpiryDate.Text), PasswordResetEnabled.Checked, Scripts.SelectedValue,
                                                                    PrivilegedAccounts.SelectedValue, RuleTime, HeartbeatEnabled.Checked, ValidationScripts.SelectedValue, SiteID, HostLDAPPrefix);

                // reset AccessReason for next time I open this password
                Session["AccessReason"] = null;


                // Checks incase we're saving a password from the 'All Passwords' part of the application and nav back to the Password List that was selected. 
                if (Request.QueryString["NavFrom"] == "PasswordsHome")
                {
                    // When the save started from the all-passwords view, the list ID is restored
                    // from the folder ID; after Remove, any later read of Session["PasswordID"]
                    // gets null.
                    Session["PasswordListID"] = Session["PasswordFolderID"];
                    Session.Remove("PasswordID");
                }


                // Show the 'Update' Dialog box
                string Scripts2 = "SaveButtonClicked('Password successfully Saved.', 'Password Reset Tasks Have Been Queued');";
                // The script is registered with addScriptTags true and runs in the browser once
                // this postback's response loads; it is reached only when every step above
                // succeeded.
                ScriptManager.RegisterStartupScript(this, this.GetType(), "CloseWindow", Scripts2.ToString(), true);

                // Reaching this return means every step completed; any earlier exception jumps
                // straight to the catch instead.
                return;
        }
        catch (Exception Ex)
        {
            // The message and stack trace are kept in session for another page to read, and are
            // also written to debug data. Steps that finished before the failure are not undone,
            // and no confirmation script is registered.
            Session["ErrorCode"] = Ex.Message.ToString();
            Session["stacktrace"] = Ex.StackTrace.ToString();
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " + Ex.Message.ToString() + ", StackTrace = " + Ex.StackTrace.ToString(), "Error");
        }
    }
}
