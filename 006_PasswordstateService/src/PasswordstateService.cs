/*
 * Holds nested helper types for the service. Some are row predicates that test a DataRow's columns
 * against strings captured in their fields. Two are senders that fill an HTML email template from
 * a DataRow and send it over SMTP, reading mail settings from the PasswordstateService held by a
 * context object. PasswordEmailSender mails the row's single recipient and writes an audit entry.
 * RecipientNotificationSender mails every generic mailbox in the row, with a header listing the
 * recipients. Each copy constructor copies only some fields, so the caller must assign a sender's
 * context and a context's Service before calling a send method.
 */
#pragma warning disable IDE0079
#pragma warning disable CS0162 // Unreachable code detected
#pragma warning disable CA1416 // This call site is reachable on all platforms

using System;
using System.Collections.Generic;
using System.IO;
using System.ServiceProcess;
using System.Net;
using System.Net.Mail;
using System.Data;
using System.Data.SQLite;
using System.Data.SqlClient;
using System.DirectoryServices;
using System.Linq;
using System.Globalization;
using System.ServiceProcess.Design;
using Moserware.Security.Cryptography;
using System.Management.Automation;
using System.Management.Automation.Runspaces;
using Microsoft.VisualBasic;
using Newtonsoft.Json;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace PasswordstateService
{
  public partial class PasswordstateService : ServiceBase
  {
    /// <summary>
    /// Matches a row only when all three column/value pairs agree; the fields must be set before
    /// use because every pair is always tested.
    /// </summary>
    internal sealed class ColumnValueMatcher
    {
      public string FirstColumn;

      public string FirstValue;

      public string SecondColumn;

      public string SecondValue;

      public string ThirdColumn;

      public string ThirdValue;

      /// <summary>
      /// Copies all six column and value fields when other is non-null; with null every field stays
      /// null and any later match call fails.
      /// </summary>
      public ColumnValueMatcher(PasswordstateService.ColumnValueMatcher other)
      {
        if (other != null)
        {
          this.FirstColumn = other.FirstColumn;
          this.FirstValue = other.FirstValue;
          this.SecondColumn = other.SecondColumn;
          this.SecondValue = other.SecondValue;
          this.ThirdColumn = other.ThirdColumn;
          this.ThirdValue = other.ThirdValue;
        }
      }

      /// <summary>
      /// Compares each pair case-insensitively by lowering both sides and then doing a binary
      /// comparison, so a row value "Admin" matches "ADMIN". The non-short-circuit &amp; evaluates
      /// all three pairs, so a null cell or null value in any pair throws NullReferenceException at
      /// ToLower even when an earlier pair already failed.
      /// </summary>
      [SpecialName]
      internal bool MatchesStringKeys(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>(this.FirstColumn).ToLower(), this.FirstValue.ToLower(), false) == 0 & Operators.CompareString(myRow.Field<string>(this.SecondColumn).ToLower(), this.SecondValue.ToLower(), false) == 0 & Operators.CompareString(myRow.Field<string>(this.ThirdColumn).ToLower(), this.ThirdValue.ToLower(), false) == 0;
      }

      [SpecialName]
      internal bool MatchesIntKeys(DataRow myRow)
      {
        return myRow.Field<int>(this.FirstColumn) == Conversions.ToDouble(this.FirstValue) & myRow.Field<int>(this.SecondColumn) == Conversions.ToDouble(this.SecondValue) & myRow.Field<int>(this.ThirdColumn) == Conversions.ToDouble(this.ThirdValue);
      }
    }

    /// <summary>
    /// Predicate over the "UserID" column with an exact, case-sensitive value.
    /// </summary>
    internal sealed class UserIdFilter
    {
      public string UserId;

      public UserIdFilter(PasswordstateService.UserIdFilter other)
      {
        if (other != null)
        {
          this.UserId = other.UserId;
        }
      }

      /// <summary>
      /// Uses a binary CompareString, so "jsmith" does not match "JSmith"; the VB runtime treats a
      /// null string as empty, so a null cell matches an empty UserId.
      /// </summary>
      [SpecialName]
      internal bool MatchesUserId(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("UserID"), this.UserId, false) == 0;
      }
    }

    /// <summary>
    /// Same exact, case-sensitive "UserID" test as UserIdFilter, holding its value in
    /// ExpectedUserId.
    /// </summary>
    internal sealed class UserIdMatchFilter
    {
      public string ExpectedUserId;

      public UserIdMatchFilter(PasswordstateService.UserIdMatchFilter other)
      {
        if (other != null)
        {
          this.ExpectedUserId = other.ExpectedUserId;
        }
      }

      [SpecialName]
      internal bool MatchesExpectedUserId(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("UserID"), this.ExpectedUserId, false) == 0;
      }
    }

    /// <summary>
    /// Case-insensitive variant of the "UserID" predicate.
    /// </summary>
    internal sealed class CaseInsensitiveUserIdFilter
    {
      public string LowerUserId;

      public CaseInsensitiveUserIdFilter(PasswordstateService.CaseInsensitiveUserIdFilter other)
      {
        if (other != null)
        {
          this.LowerUserId = other.LowerUserId;
        }
      }

      /// <summary>
      /// Lowers both the cell and LowerUserId before a binary compare, so the field need not be
      /// pre-lowered; a null cell or null field throws at ToLower.
      /// </summary>
      [SpecialName]
      internal bool MatchesUserIdIgnoreCase(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("UserID").ToLower(), this.LowerUserId.ToLower(), false) == 0;
      }
    }

    /// <summary>
    /// Exact, case-sensitive "UserID" predicate keyed by LookupUserId.
    /// </summary>
    internal sealed class UserIdLookupFilter
    {
      public string LookupUserId;

      public UserIdLookupFilter(PasswordstateService.UserIdLookupFilter other)
      {
        if (other != null)
        {
          this.LookupUserId = other.LookupUserId;
        }
      }

      [SpecialName]
      internal bool MatchesLookupUserId(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("UserID"), this.LookupUserId, false) == 0;
      }
    }

    /// <summary>
    /// Exact, case-sensitive "UserID" predicate keyed by CheckUserId.
    /// </summary>
    internal sealed class UserIdCheckFilter
    {
      public string CheckUserId;

      public UserIdCheckFilter(PasswordstateService.UserIdCheckFilter other)
      {
        if (other != null)
        {
          this.CheckUserId = other.CheckUserId;
        }
      }

      [SpecialName]
      internal bool MatchesCheckUserId(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("UserID"), this.CheckUserId, false) == 0;
      }
    }

    /// <summary>
    /// Builds and sends one notification email from EmailRow, using EmailContext for settings and
    /// for reporting the recipient back.
    /// </summary>
    internal sealed class PasswordEmailSender
    {
      public DataRow EmailRow;

      public PasswordEmailContext EmailContext;

      /// <summary>
      /// Copies only EmailRow; EmailContext stays null and must be assigned before
      /// SendPasswordEmail runs.
      /// </summary>
      public PasswordEmailSender(PasswordstateService.PasswordEmailSender other)
      {
        if (other != null)
        {
          this.EmailRow = other.EmailRow;
        }
      }

      /// <summary>
      /// Sets up the SMTP client from the service settings and substitutes each placeholder in the
      /// row's EmailBody template. It adds one recipient and sender, writes an audit line, then
      /// sends.
      /// </summary>
      [SpecialName]
      internal void SendPasswordEmail()
      {
        SmtpClient smtpClient = new SmtpClient();
        // Timeout is in milliseconds, so 300000 waits up to five minutes for the send.
        smtpClient.Timeout = 300000;
        smtpClient.Host = this.EmailContext.Service.strMailServer;
        smtpClient.Port = this.EmailContext.Service.strMailServerPort;
        // The flag variable is reused as the scratch holder for every later condition in this
        // method, not only the TLS setting.
        bool boolMailTLS = this.EmailContext.Service.boolMailTLS;
        if (boolMailTLS)
        {
          smtpClient.EnableSsl = true;
        }
        boolMailTLS = (this.EmailContext.Service.boolMB_SendViaMB == Conversions.ToBoolean("True"));
        if (boolMailTLS)
        {
          boolMailTLS = (Operators.CompareString(this.EmailContext.Service.strMB_DomainName, "", false) != 0);
          if (boolMailTLS)
          {
            smtpClient.UseDefaultCredentials = false;
            smtpClient.Credentials = new NetworkCredential(this.EmailContext.Service.strMB_DomainName + "\\" + this.EmailContext.Service.strMB_UserName, this.EmailContext.Service.strMB_Password);
          }
          else
          {
            smtpClient.UseDefaultCredentials = false;
            smtpClient.Credentials = new NetworkCredential(this.EmailContext.Service.strMB_UserName, this.EmailContext.Service.strMB_Password);
          }
        }
        smtpClient.DeliveryMethod = SmtpDeliveryMethod.Network;
        MailMessage mailMessage = new MailMessage();
        // Each Strings.Replace starts at position 1 with count -1, so every occurrence is
        // replaced, case-sensitively. Row values are HTML-encoded because the body is sent as
        // HTML, while the site URL and version are inserted as they are.
        string body = this.EmailRow["EmailBody"].ToString();
        string address = "";
        body = Strings.Replace(body, "[ToFirstName]", WebUtility.HtmlEncode(this.EmailRow["ToFirstName"].ToString()), 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[FromFirstName]", WebUtility.HtmlEncode(this.EmailRow["FromFirstName"].ToString()), 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[FromSurname]", WebUtility.HtmlEncode(this.EmailRow["FromSurname"].ToString()), 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[SiteURL]", this.EmailContext.Service.strSiteURL, 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[PermissionType]", WebUtility.HtmlEncode(this.EmailRow["PermissionType"].ToString()), 1, -1, CompareMethod.Binary);
        // By default the list placeholder gets only the encoded list name; a PasswordListID other
        // than "0" switches it to a tree-path prefix plus a link.
        string text = WebUtility.HtmlEncode(this.EmailRow["PasswordList"].ToString());
        boolMailTLS = (Operators.CompareString(this.EmailRow["PasswordListID"].ToString(), "0", false) != 0);
        if (boolMailTLS)
        {
          string text2 = "";
          // A root path of "\" is used as it is, and any other path gets a trailing backslash. For
          // example, TreePath "\Infra" with ID 12 and list "Servers" gives "\Infra\" followed by a
          // link to SiteURL/plid=12 labelled "Servers".
          boolMailTLS = (Operators.CompareString(this.EmailRow["TreePath"].ToString(), "\\", false) != 0);
          if (boolMailTLS)
          {
            text2 = this.EmailRow["TreePath"].ToString() + "\\";
          }
          else
          {
            text2 = this.EmailRow["TreePath"].ToString();
          }
          text = string.Concat(new string[]
          {
            WebUtility.HtmlEncode(text2), "<a href='", this.EmailContext.Service.strSiteURL, "/plid=", WebUtility.HtmlEncode(this.EmailRow["PasswordListID"].ToString()), "' title=\"\">", WebUtility.HtmlEncode(this.EmailRow["PasswordList"].ToString()), "</a> "
          });
        }
        body = Strings.Replace(body, "[PasswordList]", text, 1, -1, CompareMethod.Binary);
        string text3 = WebUtility.HtmlEncode(this.EmailRow["PasswordTitle"].ToString());
        // A PasswordID other than "0" turns the encoded title into a link to SiteURL/pid=ID; "0"
        // leaves plain text.
        boolMailTLS = (Operators.CompareString(this.EmailRow["PasswordID"].ToString(), "0", false) != 0);
        if (boolMailTLS)
        {
          text3 = string.Concat(new string[]
          {
            "<a href='", this.EmailContext.Service.strSiteURL, "/pid=", WebUtility.HtmlEncode(this.EmailRow["PasswordID"].ToString()), "' title=\"\">", WebUtility.HtmlEncode(this.EmailRow["PasswordTitle"].ToString()), "</a>"
          });
        }
        body = Strings.Replace(body, "[Password]", text3, 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[Version]", this.EmailContext.Service.strVersion, 1, -1, CompareMethod.Binary);
        // The user-name placeholder is built from the sender's first name and surname joined by a
        // space, then encoded.
        body = Strings.Replace(body, "[UserName]", WebUtility.HtmlEncode(this.EmailRow["FromFirstName"].ToString() + " " + this.EmailRow["FromSurname"].ToString()), 1, -1, CompareMethod.Binary);
        body = Strings.Replace(body, "[AdditionalBodyText]", WebUtility.HtmlEncode(this.EmailRow["AdditionalBodyText"].ToString()), 1, -1, CompareMethod.Binary);
        string text4 = "";
        // A non-empty AccessExpiresAt is parsed with Conversions.ToDate and printed with the
        // short-date and long-time patterns of the service culture, or of UserCultureInfo when
        // that is non-empty. With en-US this yields a pattern like "M/d/yyyy h:mm:ss tt".
        boolMailTLS = (Operators.CompareString(this.EmailRow["AccessExpiresAt"].ToString(), "", false) != 0);
        if (boolMailTLS)
        {
          DateTimeFormatInfo dateTimeFormat = new CultureInfo(this.EmailContext.Service.CultureInfo, false).DateTimeFormat;
          boolMailTLS = (Operators.CompareString(this.EmailContext.Service.UserCultureInfo, "", false) != 0);
          if (boolMailTLS)
          {
            dateTimeFormat = new CultureInfo(this.EmailContext.Service.UserCultureInfo, false).DateTimeFormat;
          }
          text4 = string.Format(dateTimeFormat, "{0:" + dateTimeFormat.ShortDatePattern + " " + dateTimeFormat.LongTimePattern + "}", Conversions.ToDate(this.EmailRow["AccessExpiresAt"].ToString()));
          // This branch appends the password-change clause only when the flag text is exactly
          // "True", compared case-sensitively.
          boolMailTLS = (Operators.CompareString(this.EmailRow["AccessExpiresOnPasswordChange"].ToString(), "True", false) == 0);
          if (boolMailTLS)
          {
            text4 += " and/or On Next Password Change.";
          }
        }
        else
        {
          text4 = "No Expiry Set";
          // Without an expiry date the flag is parsed with Conversions.ToBoolean, so text that
          // isn't a boolean throws here.
          boolMailTLS = Conversions.ToBoolean(this.EmailRow["AccessExpiresOnPasswordChange"].ToString());
          if (boolMailTLS)
          {
            text4 = "On Next Password Change.";
          }
        }
        body = Strings.Replace(body, "[ExpiresAt]", text4, 1, -1, CompareMethod.Binary);
        // Forms-based authentication takes precedence. Otherwise a backslash in ToUserID means a
        // domain account, and any other non-empty ID means a local login. An empty ToUserID leaves
        // the placeholder unreplaced.
        boolMailTLS = this.EmailContext.Service.boolFormsBasedAuthentication;
        if (boolMailTLS)
        {
          body = Strings.Replace(body, "[AuthenticationMethod]", "Forms Based", 1, -1, CompareMethod.Binary);
        }
        else
        {
          boolMailTLS = this.EmailRow["ToUserID"].ToString().Contains("\\");
          if (boolMailTLS)
          {
            body = Strings.Replace(body, "[AuthenticationMethod]", "Active Directory", 1, -1, CompareMethod.Binary);
          }
          else
          {
            boolMailTLS = (Operators.CompareString(this.EmailRow["ToUserID"].ToString(), "", false) != 0);
            if (boolMailTLS)
            {
              body = Strings.Replace(body, "[AuthenticationMethod]", "Local Login", 1, -1, CompareMethod.Binary);
            }
          }
        }
        body = Strings.Replace(body, "[ToUserID]", WebUtility.HtmlEncode(this.EmailRow["ToUserID"].ToString()), 1, -1, CompareMethod.Binary);
        mailMessage.To.Clear();
        mailMessage.IsBodyHtml = true;
        // The sender address comes from the mailbox SMTP setting, not from the row.
        address = this.EmailContext.Service.strMB_SMTPAddress;
        // The recipient is written back onto the shared context, so it remains available there
        // after the call.
        this.EmailContext.RecipientAddress = this.EmailRow["ToEmailAddress"].ToString();
        mailMessage.To.Add(new MailAddress(this.EmailContext.RecipientAddress));
        mailMessage.From = new MailAddress(address);
        mailMessage.Subject = this.EmailRow["EmailSubject"].ToString();
        mailMessage.Body = body;
        // Builds the audit text. When ToFirstName is present it reads "An email was sent to A B
        // (a@x) of Type = 'C'."; otherwise only the address is named. Each of list and title then
        // appends its value or "NA".
        string linefeed = "";
        boolMailTLS = (Operators.CompareString(this.EmailRow["ToFirstName"].ToString(), "", false) != 0);
        if (boolMailTLS)
        {
          linefeed = string.Concat(new string[]
          {
            "An email was sent to ",
            this.EmailRow["ToFirstName"].ToString(),
            " ",
            this.EmailRow["ToSurname"].ToString(),
            " (",
            this.EmailRow["ToEmailAddress"].ToString(),
            ") of Type = '",
            this.EmailRow["Category"].ToString(),
            "'."
          });
        }
        else
        {
          linefeed = string.Concat(new string[]
          {
            "An email was sent to ",
            this.EmailRow["ToEmailAddress"].ToString(),
            " of Type = '",
            this.EmailRow["Category"].ToString(),
            "'."
          });
        }
        boolMailTLS = (Operators.CompareString(this.EmailRow["PasswordList"].ToString(), "", false) != 0);
        if (boolMailTLS)
        {
          linefeed = string.Concat(new string[]
          {
            linefeed,
            " Password List = ",
            this.EmailRow["PasswordList"].ToString(),
            "."
          });
        }
        else
        {
          linefeed += " Password List = NA.";
        }
        boolMailTLS = (Operators.CompareString(this.EmailRow["PasswordTitle"].ToString(), "", false) != 0);
        if (boolMailTLS)
        {
          linefeed = string.Concat(new string[]
          {
            linefeed,
            " Password = ",
            this.EmailRow["PasswordTitle"].ToString(),
            "."
          });
        }
        else
        {
          linefeed += " Password = NA.";
        }
        // The audit entry is written before Send, so it is recorded even if sending throws
        // afterwards.
        this.EmailContext.Service.AddAuditing("Email Sent", linefeed, 0, 0, "");
        smtpClient.Send(mailMessage);
        smtpClient.Dispose();
        smtpClient = null;
      }
    }

    /// <summary>
    /// Shares state between a PasswordEmailSender and its caller: Service supplies mail settings
    /// and RecipientAddress receives the address actually used.
    /// </summary>
    internal sealed class PasswordEmailContext
    {
      public string RecipientAddress;

      public PasswordstateService Service;

      /// <summary>
      /// Copies only RecipientAddress; Service must be set separately before any sender uses this
      /// context.
      /// </summary>
      public PasswordEmailContext(PasswordstateService.PasswordEmailContext other)
      {
        if (other != null)
        {
          this.RecipientAddress = other.RecipientAddress;
        }
      }
    }

    /// <summary>
    /// Predicate matching the "Category" column exactly and case-sensitively against CategoryName.
    /// </summary>
    internal sealed class CategoryFilter
    {
      public string CategoryName;

      public CategoryFilter(PasswordstateService.CategoryFilter other)
      {
        if (other != null)
        {
          this.CategoryName = other.CategoryName;
        }
      }

      [SpecialName]
      internal bool MatchesCategory(DataRow myRow)
      {
        return Operators.CompareString(myRow.Field<string>("Category"), this.CategoryName, false) == 0;
      }
    }

    /// <summary>
    /// Carries the service reference and the recipient text that a RecipientNotificationSender
    /// places in its notification header.
    /// </summary>
    internal sealed class RecipientNotificationContext
    {
      /// <summary>
      /// Inserted into the HTML header without encoding, so any markup it contains is sent as it
      /// is.
      /// </summary>
      public string RecipientList;

      public PasswordstateService Service;

      public RecipientNotificationContext(PasswordstateService.RecipientNotificationContext other)
      {
        if (other != null)
        {
          this.RecipientList = other.RecipientList;
        }
      }
    }

    /// <summary>
    /// Sends a copy of a row's email to the generic mailboxes named in NotificationRow, prefixed by
    /// a header listing the original recipients.
    /// </summary>
    internal sealed class RecipientNotificationSender
    {
      public DataRow NotificationRow;

      public RecipientNotificationContext NotificationContext;

      /// <summary>
      /// Copies only NotificationRow; NotificationContext must be assigned before
      /// SendRecipientNotification runs.
      /// </summary>
      public RecipientNotificationSender(PasswordstateService.RecipientNotificationSender other)
      {
        if (other != null)
        {
          this.NotificationRow = other.NotificationRow;
        }
      }

      /// <summary>
      /// Uses the same SMTP setup and placeholder substitution as SendPasswordEmail, but writes no
      /// audit entry and does not record a recipient on the context.
      /// </summary>
      [SpecialName]
      internal void SendRecipientNotification()
      {
        SmtpClient smtpClient = new SmtpClient();
        smtpClient.Timeout = 300000;
        smtpClient.Host = this.NotificationContext.Service.strMailServer;
        smtpClient.Port = this.NotificationContext.Service.strMailServerPort;
        bool boolMailTLS = this.NotificationContext.Service.boolMailTLS;
        if (boolMailTLS)
        {
          smtpClient.EnableSsl = true;
        }
        boolMailTLS = (this.NotificationContext.Service.boolMB_SendViaMB == Conversions.ToBoolean("True"));
        if (boolMailTLS)
        {
          boolMailTLS = (Operators.CompareString(this.NotificationContext.Service.strMB_DomainName, "", false) != 0);
          if (boolMailTLS)
          {
            smtpClient.UseDefaultCredentials = false;
            smtpClient.Credentials = new NetworkCredential(this.NotificationContext.Service.strMB_DomainName + "\\" + this.NotificationContext.Service.strMB_UserName, this.NotificationContext.Service.strMB_Password);
          }
          else
          {
            smtpClient.UseDefaultCredentials = false;
            smtpClient.Credentials = new NetworkCredential(this.NotificationContext.Service.strMB_UserName, this.NotificationContext.Service.strMB_Password);
          }
        }
        smtpClient.DeliveryMethod = SmtpDeliveryMethod.Network;
        MailMessage mailMessage = new MailMessage();
        string text = "";
        // The recipient-list header is prepended before substitution, so any placeholder text
        // inside RecipientList is replaced along with the template's placeholders.
        text = "<span style=\"font-size: 10pt; font-family: verdana, sans-serif;\">";
        text += "Please be aware the email content below was sent to the following recipients:<br><br>";
        text = text + this.NotificationContext.RecipientList + "</span><br><br><br>";
        text += this.NotificationRow["EmailBody"].ToString();
        string address = "";
        text = Strings.Replace(text, "[ToFirstName]", WebUtility.HtmlEncode(this.NotificationRow["ToFirstName"].ToString()), 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[FromFirstName]", WebUtility.HtmlEncode(this.NotificationRow["FromFirstName"].ToString()), 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[FromSurname]", WebUtility.HtmlEncode(this.NotificationRow["FromSurname"].ToString()), 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[SiteURL]", this.NotificationContext.Service.strSiteURL, 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[PermissionType]", WebUtility.HtmlEncode(this.NotificationRow["PermissionType"].ToString()), 1, -1, CompareMethod.Binary);
        string text2 = WebUtility.HtmlEncode(this.NotificationRow["PasswordList"].ToString());
        boolMailTLS = (Operators.CompareString(this.NotificationRow["PasswordListID"].ToString(), "0", false) != 0);
        if (boolMailTLS)
        {
          string text3 = "";
          boolMailTLS = (Operators.CompareString(this.NotificationRow["TreePath"].ToString(), "\\", false) != 0);
          if (boolMailTLS)
          {
            text3 = this.NotificationRow["TreePath"].ToString() + "\\";
          }
          else
          {
            text3 = this.NotificationRow["TreePath"].ToString();
          }
          // Unlike the single-recipient email, a space separates the tree path from the list link
          // here.
          text2 = string.Concat(new string[]
          {
            WebUtility.HtmlEncode(text3),
            " <a href='",
            this.NotificationContext.Service.strSiteURL,
            "/plid=",
            WebUtility.HtmlEncode(this.NotificationRow["PasswordListID"].ToString()),
            "' title=\"\">",
            WebUtility.HtmlEncode(this.NotificationRow["PasswordList"].ToString()),
            "</a> "
          });
        }
        text = Strings.Replace(text, "[PasswordList]", text2, 1, -1, CompareMethod.Binary);
        string text4 = WebUtility.HtmlEncode(this.NotificationRow["PasswordTitle"].ToString());
        boolMailTLS = (Operators.CompareString(this.NotificationRow["PasswordID"].ToString(), "0", false) != 0);
        if (boolMailTLS)
        {
          text4 = string.Concat(new string[]
          {
            "<a href='",
            this.NotificationContext.Service.strSiteURL,
            "/pid=",
            WebUtility.HtmlEncode(this.NotificationRow["PasswordID"].ToString()),
            "' title=\"\">",
            WebUtility.HtmlEncode(this.NotificationRow["PasswordTitle"].ToString()),
            "</a>"
          });
        }
        text = Strings.Replace(text, "[Password]", text4, 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[Version]", this.NotificationContext.Service.strVersion, 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[UserName]", WebUtility.HtmlEncode(this.NotificationRow["FromFirstName"].ToString() + " " + this.NotificationRow["FromSurname"].ToString()), 1, -1, CompareMethod.Binary);
        text = Strings.Replace(text, "[AdditionalBodyText]", WebUtility.HtmlEncode(this.NotificationRow["AdditionalBodyText"].ToString()), 1, -1, CompareMethod.Binary);
        string text5 = "";
        boolMailTLS = (Operators.CompareString(this.NotificationRow["AccessExpiresAt"].ToString(), "", false) != 0);
        if (boolMailTLS)
        {
          DateTimeFormatInfo dateTimeFormat = new CultureInfo(this.NotificationContext.Service.CultureInfo, false).DateTimeFormat;
          boolMailTLS = (Operators.CompareString(this.NotificationContext.Service.UserCultureInfo, "", false) != 0);
          if (boolMailTLS)
          {
            dateTimeFormat = new CultureInfo(this.NotificationContext.Service.UserCultureInfo, false).DateTimeFormat;
          }
          text5 = string.Format(dateTimeFormat, "{0:" + dateTimeFormat.ShortDatePattern + " " + dateTimeFormat.LongTimePattern + "}", Conversions.ToDate(this.NotificationRow["AccessExpiresAt"].ToString()));
          boolMailTLS = (Operators.CompareString(this.NotificationRow["AccessExpiresOnPasswordChange"].ToString(), "True", false) == 0);
          if (boolMailTLS)
          {
            text5 += " and/or On Next Password Change.";
          }
        }
        else
        {
          text5 = "No Expiry Set";
          boolMailTLS = Conversions.ToBoolean(this.NotificationRow["AccessExpiresOnPasswordChange"].ToString());
          if (boolMailTLS)
          {
            text5 = "On Next Password Change.";
          }
        }
        text = Strings.Replace(text, "[ExpiresAt]", text5, 1, -1, CompareMethod.Binary);
        // There is no empty-ID check here, so a blank ToUserID is reported as "Local Login".
        boolMailTLS = this.NotificationContext.Service.boolFormsBasedAuthentication;
        if (boolMailTLS)
        {
          text = Strings.Replace(text, "[AuthenticationMethod]", "Forms Based", 1, -1, CompareMethod.Binary);
        }
        else
        {
          boolMailTLS = this.NotificationRow["ToUserID"].ToString().Contains("\\");
          if (boolMailTLS)
          {
            text = Strings.Replace(text, "[AuthenticationMethod]", "Active Directory", 1, -1, CompareMethod.Binary);
          }
          else
          {
            text = Strings.Replace(text, "[AuthenticationMethod]", "Local Login", 1, -1, CompareMethod.Binary);
          }
        }
        text = Strings.Replace(text, "[ToUserID]", WebUtility.HtmlEncode(this.NotificationRow["ToUserID"].ToString()), 1, -1, CompareMethod.Binary);
        mailMessage.To.Clear();
        mailMessage.IsBodyHtml = true;
        address = this.NotificationContext.Service.strMB_SMTPAddress;
        // GenericMailboxes is split on ';' and blank pieces are skipped. For example, "a@x; ;b@x"
        // yields three pieces, and the middle one is dropped because it trims to empty. The kept
        // pieces are added untrimmed, and a malformed address makes MailAddress throw before
        // anything is sent.
        string[] array = this.NotificationRow["GenericMailboxes"].ToString().Split(new char[]
        {
          ';'
        });
        string[] array2 = array;
        foreach (string text6 in array2)
        {
          if (text6.Trim() != "")
          {
            mailMessage.To.Add(new MailAddress(text6));
          }
        }
        mailMessage.From = new MailAddress(address);
        mailMessage.Subject = this.NotificationRow["EmailSubject"].ToString();
        mailMessage.Body = text;
        smtpClient.Send(mailMessage);
        smtpClient.Dispose();
        smtpClient = null;
      }
    }

    internal sealed partial class AccessEmailContext
    {
      /// <summary>
      /// Row supplying the data for an access-related email.
      /// </summary>
      public DataRow AccessRow;

      /// <summary>
      /// Shared report-level context paired with the row.
      /// </summary>
      public ReportContext AccessContext;

      /// <summary>
      /// Copies only AccessRow; AccessContext stays null and must be assigned separately.
      /// </summary>
      public AccessEmailContext(PasswordstateService.AccessEmailContext other)
      {
        if (other != null)
        {
          this.AccessRow = other.AccessRow;
        }
      }
    }
  }
}
