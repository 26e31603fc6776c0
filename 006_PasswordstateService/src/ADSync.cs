// Active Directory security-group synchronization, which the ADSync timer handler calls.
using System;
using System.Collections.Generic;
using System.Data;
using System.DirectoryServices;
using System.Linq;

namespace PasswordstateService
{
  public partial class PasswordstateService
  {
    // For each AD security group, reads its members from every AD domain (LDAP on the domain's
    // FQDN, under ADDomainLDAP), adds the user accounts that are missing, and makes the group's
    // membership match.
    public void SynchronizeADSecurityGroups()
    {
      // Any exception, from LDAP or from SQL, ends the whole run in the catch below. Each Execute
      // commits on its own, so groups handled before the failure keep their changes.
      try
      {
        // Domains and accounts are read once per run. Accounts is then kept in step in memory as
        // users are added, so a user met again in a later group is not inserted twice.
        DataTable domains = Query("SELECT ADDomainNetBIOS, ADDomainLDAP, FQDN FROM [ADDomains]");
        DataTable accounts = Query("SELECT UserID FROM [UserAccounts]");
        foreach (DataRow group in Query("SELECT SecurityGroupID, SecurityGroupName FROM [SecurityGroups] WHERE (ADSecurityGroup = 1)").Rows)
        {
          var members = new List<string[]>();   // UserID, first name, surname, e-mail
          bool found = false;
          foreach (DataRow domain in domains.Rows)
            using (var root = new DirectoryEntry("LDAP://" + domain["FQDN"] + "/" + domain["ADDomainLDAP"]))
            using (var searcher = new DirectorySearcher(root, "(&(objectClass=group)(cn=" + EscapeLdapFilterValue(group["SecurityGroupName"].ToString()) + "))", new[] { "distinguishedName" }))
            {
              SearchResult adGroup = searcher.FindOne();
              // The group is not in this domain, so the next domain is tried; found becomes true
              // if any domain has it.
              if (adGroup == null) continue;
              found = true;
              // The same searcher and root are reused. The filter now matches users whose memberOf
              // attribute holds the group's distinguished name, escaped as the group name was.
              searcher.Filter = "(&(objectClass=user)(memberOf=" + EscapeLdapFilterValue(adGroup.Properties["distinguishedName"][0].ToString()) + "))";
              searcher.PropertiesToLoad.Clear();
              searcher.PropertiesToLoad.AddRange(new[] { "sAMAccountName", "givenName", "sn", "mail" });
              foreach (SearchResult user in searcher.FindAll())
                members.Add(new[] { domain["ADDomainNetBIOS"] + "\\" + Property(user, "sAMAccountName"), Property(user, "givenName"), Property(user, "sn"), Property(user, "mail") });
            }
          if (EnableADSyncDebug)
            AddDebugInfoData("AD Synchronization", "Security Group '" + group["SecurityGroupName"] + "': " + (found ? members.Count + " members found." : "not found in any AD domain."), "Information");
          // A group found in no domain keeps its stored membership untouched, so its members are
          // not removed.
          if (!found) continue;

          DataTable membership = Query("SELECT UserID FROM [SecurityGroupsMembership] WHERE (SecurityGroupID = @p0)", group["SecurityGroupID"]);
          foreach (string[] m in members)
          {
            // Built for each member with that member's UserID, and used for both the account test
            // and the membership test below.
            var filter = new CaseInsensitiveUserIdFilter(null) { LowerUserId = m[0] };
            if (!accounts.AsEnumerable().Any(filter.MatchesUserIdIgnoreCase))
            {
              // A new account takes its first name, surname and e-mail from AD and is created
              // enabled.
              Execute("INSERT INTO [UserAccounts] (UserID, FirstName, Surname, EmailAddress, Enabled) VALUES (@p0, @p1, @p2, @p3, 1)", m[0], m[1], m[2], m[3]);
              accounts.Rows.Add(m[0]);
              AddAuditing("User Account Added", "The user account '" + m[0] + "' was added by Active Directory synchronization.", 0, 0, "");
            }
            if (!membership.AsEnumerable().Any(filter.MatchesUserIdIgnoreCase))
              Execute("INSERT INTO [SecurityGroupsMembership] (SecurityGroupID, UserID) VALUES (@p0, @p1)", group["SecurityGroupID"], m[0]);
          }
          // Stored rows whose UserID matches no AD member, compared ignoring case, are deleted.
          // Members inserted just above are not in membership, so they are not touched here.
          foreach (DataRow row in membership.Rows)
            if (!members.Any(m => string.Equals(m[0], row["UserID"].ToString(), StringComparison.OrdinalIgnoreCase)))
              Execute("DELETE FROM [SecurityGroupsMembership] WHERE (SecurityGroupID = @p0) AND (UserID = @p1)", group["SecurityGroupID"], row["UserID"]);
        }
      }
      catch (Exception ex)
      {
        // Errors are logged, and also written to DebugInfo when AD sync debugging is on.
        LogError("SynchronizeADSecurityGroups", ex);
        if (EnableADSyncDebug) AddDebugInfoData("AD Synchronization", ex.Message, "Error");
      }
    }

    /// <summary>
    /// An attribute the entry lacks yields "" rather than an error, e.g. a user with no mail
    /// attribute gets an empty EmailAddress.
    /// </summary>
    private static string Property(SearchResult result, string name) => result.Properties[name].Count == 0 ? "" : result.Properties[name][0].ToString();

    /// <summary>
    /// The backslash is replaced first, so the backslashes the later replacements add are not
    /// escaped again. For example, "a(b)" becomes "a\28b\29", as LDAP filter syntax requires for
    /// these characters.
    /// </summary>
    private static string EscapeLdapFilterValue(string value) =>
      value.Replace("\\", "\\5c").Replace("*", "\\2a").Replace("(", "\\28").Replace(")", "\\29").Replace("\0", "\\00");

    public void SendADSyncInProgressAlert()
    {
      // The alert goes to the mailbox address the service also sends from, and it names this host.
      SendMail(strMB_SMTPAddress, "Active Directory Synchronization In Progress", "An Active Directory synchronization was due on '" + System.Net.Dns.GetHostName() + "', but the previous one is still in progress.");
    }
  }
}
