// ProcessActiveDirectoryActions, which QueuePasswordReset calls and no piece of the part holds: applies the
// ticked account-status boxes (unlock, change password at next logon, disable, enable) to the account in
// UserName, found and changed under the privileged account as SynchronizeAccount does.
using System;
using System.DirectoryServices;

public partial class passwords_Shared_editpassword
{
    public bool ProcessActiveDirectoryActions(string FQDN, string PrivilegedAccountUserName, string PrivilegedAccountPassword)
    {
        try
        {
            string name = UserName.Text.Contains("\\") ? UserName.Text.Split('\\')[1] : UserName.Text;
            using (DirectoryEntry entry = new DirectoryEntry("LDAP://" + FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword, AuthenticationTypes.Secure))
            using (DirectorySearcher search = new DirectorySearcher(entry))
            {
                search.Filter = name.Contains("@") ? "(userPrincipalName=" + EscapeLdapFilterValue(name) + ")" : "(SAMAccountName=" + EscapeLdapFilterValue(name) + ")";
                DirectoryEntry account = search.FindOne().GetDirectoryEntry();
                int control = Convert.ToInt32(account.Properties["userAccountControl"].Value);
                if (UnlockAccountCheckbox.Checked) account.Properties["lockoutTime"].Value = 0;
                if (ChangePasswordFirstLoginCheckbox.Checked) account.Properties["pwdLastSet"].Value = 0;
                if (DisableAccountCheckbox.Checked) control |= 0x0002;
                if (EnableAccountCheckbox.Checked) control &= ~0x0002;
                account.Properties["userAccountControl"].Value = control;
                account.CommitChanges();
                return true;
            }
        }
        catch (Exception ex)
        {
            Passwordstate.Common.AddDebugInfoData("Active Directory Actions", ex.Message, "Error");
            return false;
        }
    }
}
