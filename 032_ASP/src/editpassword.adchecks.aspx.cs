/*
 * Code-behind for a page that edits a stored password record: it loads a password generator's
 * options into controls, generates a password into the form, audits clipboard copies, and checks
 * or sets an account's password in Active Directory. CheckPasswordButton_Click works out a domain,
 * looks up that domain's FQDN and privileged account, and calls CheckADAccountExists. That method
 * binds with the privileged account to check the account's state, then calls
 * ValidatePasswordsInSync to bind as the user. SynchronizeAccount uses the same privileged bind to
 * set the password. ReturnBadPasswordsArray must fill badPasswordsArray before
 * CheckForBadPasswords can match anything.
 */
using System;
using System.Net.Mail;
using System.Data;
using System.Configuration;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using System.Data.SqlClient;
using System.Data.Sql;
using Microsoft.VisualBasic;
using System.DirectoryServices;
using System.DirectoryServices.AccountManagement;

public partial class passwords_Shared_editpassword : System.Web.UI.Page
{

	/// <summary>
	/// Copies each generator option column into the page's generator controls, where
	/// GeneratePasswordButton_Click later reads them back. If several rows come back, the last
	/// row's values stay in the controls.
	/// </summary>
	private void PopulateHiddenPasswordGeneratorFields (int PasswordGeneratorID)
	{

		DataTable dt = new DataTable();
		dt = Passwordstate.PasswordGenerator.QueryPasswordGeneratorOptions(Convert.ToString(PasswordGeneratorID));
		// With no row, the page path and method name go into Session["FunctionCall"] before the
		// redirect. Passing false keeps the response from ending, so execution still reaches the
		// Dispose below.
		if (dt.Rows.Count == 0 ) {
			Session["FunctionCall"] = "Page = " + this.Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString();
			Response.Redirect ("/error/recordnotfound.aspx", false);
		} else {
			foreach( DataRow dr in dt.Rows)
			{
				PG_IncludeAlphaSpecial.Checked = Convert.ToBoolean(dr["PG_IncludeAlphaSpecial"]);
				PG_IncludeWordPhrases.Checked = Convert.ToBoolean(dr["PG_IncludeWordPhrases"]);
				MinLength.Text = dr["PG_MinLength"].ToString();
				MaxLength.Text = dr["PG_MaxLength"].ToString();
				// These flags go through ToString before Convert.ToBoolean, so the column text
				// must parse as True or False.
				LowerCaseChars.Checked = Convert.ToBoolean(dr["PG_LowerCaseChars"].ToString());
				UpperCaseChars.Checked = Convert.ToBoolean(dr["PG_UpperCaseChars"].ToString());
				NumberChars.Checked = Convert.ToBoolean(dr["PG_NumericChars"].ToString());
				IncludeHigherAlphaRatio.Checked = Convert.ToBoolean(dr["PG_HigherAlphaRatio"].ToString());
				IncludeAmbiguousChars.Checked = Convert.ToBoolean(dr["PG_AmbiguousChars"].ToString());
				IncludeSpecialChars.Checked = Convert.ToBoolean(dr["PG_SpecialChars"].ToString());
				SpecialChars.Text = dr["PG_SpecialCharsText"].ToString();
				IncludeBrackets.Checked = Convert.ToBoolean(dr["PG_BracketChars"].ToString());
				BracketChars.Text = dr["PG_BracketCharsText"].ToString(); 
				PG_GeneratePattern.Checked = Convert.ToBoolean(dr["PG_GeneratePattern"]);
				PG_Pattern.Text = dr["PG_Pattern"].ToString();
				PG_NumberOfWords.Text = dr["PG_NumberOfWords"].ToString();
				PG_MaximumWordLength.Text = dr["PG_MaximumWordLength"].ToString();
				PG_PrefixAppendWords.Text = dr["PG_PrefixAppendWords"].ToString();
				PG_SeparateWordsWith.Text = dr["PG_SeparateWordsWith"].ToString();
				PG_ExcludeChars.Text = dr["PG_ExcludeChars"].ToString();
			}
		}
		dt.Dispose();
	}

	/// <summary>
	/// Generates a password from the generator controls and the session's PasswordListID. It puts
	/// the result into the password box, the confirm box and the copy button's PasswordValue
	/// attribute. Convert.ToInt32 throws if MinLength, MaxLength, word count or word length is not
	/// an integer. The check icon is reset to the unconfirmed image because the new value has not
	/// been checked against the directory.
	/// </summary>
	protected void GeneratePasswordButton_Click(object sender, ImageClickEventArgs e)
	{

		string script;
		string password = "";
		CheckPasswordButton.ImageUrl = "~/images/black-confirm-16.png";

		password = Passwordstate.RandomPassword.Generate(PG_IncludeAlphaSpecial.Checked, PG_IncludeWordPhrases.Checked, Convert.ToInt32(MinLength.Text), Convert.ToInt32(MaxLength.Text), 
		                                                 LowerCaseChars.Checked, UpperCaseChars.Checked, NumberChars.Checked, IncludeHigherAlphaRatio.Checked, IncludeAmbiguousChars.Checked, 
		                                                 IncludeSpecialChars.Checked, SpecialChars.Text, IncludeBrackets.Checked, BracketChars.Text, Convert.ToInt32(PG_NumberOfWords.Text), 
		                                                 Convert.ToInt32(PG_MaximumWordLength.Text), PG_PrefixAppendWords.Text, PG_SeparateWordsWith.Text, 
		                                                 Convert.ToInt32(Session["PasswordListID"]), PG_ExcludeChars.Text, PG_GeneratePattern.Checked, PG_Pattern.Text);

		// In SingleLine mode, Text is shown as typed. A TextBox in Password mode does not render
		// its Text back to the browser, so the other branch writes the value as an HTML value
		// attribute instead.
		if (Password.TextMode == TextBoxMode.SingleLine) {
			Password.Text = password;
			ConfirmPassword.Text = password;
			CopyClipboard.Attributes["PasswordValue"] = password;
			Password.Focus();
		}
		else
		{
			Password.Attributes.Add ("value", password);
			ConfirmPassword.Attributes.Add ("value", password);
			CopyClipboard.Attributes["PasswordValue"] = password;
			Password.Focus();
		}

		// Starts the client-side compliance check on the new value once the response loads.
		script = "BeginPasswordCheckCompliance();";
        ScriptManager.RegisterStartupScript(this, this.GetType(), "ComplianceCheck", script.ToString(), true);
	}

	/// <summary>
	/// Writes an audit entry when the client reports a clipboard copy. hiddenPasswordField holds a
	/// ¿-separated value whose first part names the copied field. For example,
	/// "GenericField3Password¿…" is audited as "Password Copied to Clipboard" with generic field
	/// 3's label in parentheses. Any first part other than Password or GenericField1Password to
	/// GenericField10Password is audited as a UserName copy.
	/// </summary>
	protected void AddAuditLink_Click(object sender, EventArgs e)
	{
		string[] password;
		string title;
		string description, username;
		string AuditType, TemplateString, FieldLabel, script;
		string FieldNull = "";
		FieldLabel = "";
		title = Title_Field.Text;
		description = Description.Text;
		username = UserName.Text;

		string hiddenFieldID = hiddenPasswordField.Value.ToString();
		// Split always returns at least one element, so password[0] exists even for an empty
		// field. An empty value falls to the default branch.
		password = hiddenPasswordField.Value.ToString().Split('¿');
		FieldNull = password[0];

        switch (FieldNull)
        {
            case "Password":
            case "GenericField1Password":
            case "GenericField2Password":
            case "GenericField3Password":
            case "GenericField4Password":
            case "GenericField5Password":
            case "GenericField6Password":
            case "GenericField7Password":
            case "GenericField8Password":
            case "GenericField9Password":
            case "GenericField10Password":
                AuditType = "Password Copied to Clipboard";
                switch (FieldNull)
                {
                    case "GenericField1Password":
                        FieldLabel = "(" + GenericField1Label.Text + ")";
                        break;
                    case "GenericField2Password":
                        FieldLabel = "(" + GenericField2Label.Text + ")";
                        break;
                    case "GenericField3Password":
                        FieldLabel = "(" + GenericField3Label.Text + ")";
                        break;
                    case "GenericField4Password":
                        FieldLabel = "(" + GenericField4Label.Text + ")";
                        break;
                    case "GenericField5Password":
                        FieldLabel = "(" + GenericField5Label.Text + ")";
                        break;
                    case "GenericField6Password":
                        FieldLabel = "(" + GenericField6Label.Text + ")";
                        break;
                    case "GenericField7Password":
                        FieldLabel = "(" + GenericField7Label.Text + ")";
                        break;
                    case "GenericField8Password":
                        FieldLabel = "(" + GenericField8Label.Text + ")";
                        break;
                    case "GenericField9Password":
                        FieldLabel = "(" + GenericField9Label.Text + ")";
                        break;
                    case "GenericField10Password":
                        FieldLabel = "(" + GenericField10Label.Text + ")";
                        break;
                }

                // FieldLabel stays empty for the main Password field. The parenthesised tail
                // leaves out an empty user name or description. For example, title "Web", user
                // name "admin" and an empty description give "(Title = Web, UserName = admin).".
                TemplateString = Session["FirstName"] + " " + Session["Surname"] +
                    " (" + Session["UserID"] + ") copied the password " + FieldLabel + " for '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") to the clipboard. ";

                title = "(Title = " + title;
                if (username != "")
                {
                    title = title + ", UserName = " + username;
                }
                if (description != "")
                {
                    title = title + ", Description = " + description;
                }
                TemplateString = TemplateString + title + ").";

                // Only a copy of the main Password field sends subscriber email; generic field
                // copies are audited only.
                if (FieldNull == "Password")
                {
                    // Send Email Notifications
                    Passwordstate.Email.NotifySubscribers("Password Copied To Clipboard", Convert.ToInt32(Session["PasswordListID"]), Convert.ToString(Session["PasswordList"]), Convert.ToInt32(Session["PasswordID"]), Title_Field.Text, "");
                }
                break;
            default:
                AuditType = "UserName Copied to Clipboard";
                TemplateString = Session["FirstName"] + " " + Session["Surname"] +
                    " (" + Session["UserID"] + ") copied the UserName for '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") to the clipboard. ";

                title = "(Title = " + title;
                if (username != "")
                {
                    title = title + ", UserName = " + username;
                }
                if (description != "")
                {
                    title = title + ", Description = " + description;
                }
                TemplateString = TemplateString + title + ").";

                break;
        }

		// The session's access reason is appended. Strings.Right(…, 1) tests the last character,
		// so a reason already ending in "." does not get a second one.
		if (Convert.ToString(Session["AccessReason"]) != "")
		{
			TemplateString += " Reason: " + Session["AccessReason"];
			if (Strings.Right(Convert.ToString(Session["AccessReason"]), 1) != ".")
			{
				TemplateString += ".";
			}
		}

		Passwordstate.Audit.AddAuditing(AuditType, TemplateString, Convert.ToInt32(Session["PasswordListID"]), Convert.ToInt32(Session["PasswordID"]));

		// The script runs in the top-level window after the postback so the copied value can be
		// cleared from the clipboard.
		script = "top.initiateClipboardClear();";
		ScriptManager.RegisterStartupScript(this, this.GetType(), "ClearClipboard", script.ToString(), true);
	}

	/// <summary>
	/// Returns the text "True" for a listed password and an empty string otherwise, so callers
	/// compare strings rather than a bool. The password is lowercased first.
	/// </summary>
	protected string CheckForBadPasswords(string strPassword)
	{
		string ReturnString;
		string strConfigured = "";

		strPassword = Strings.LCase(strPassword);

		// Without the session flag, the whole password must equal a list entry. With it, a hit is
		// any lowercased entry occurring inside the password, so "summer99" matches an entry
		// "summer".
		if (Convert.ToBoolean(Session["UseRegExMatchingBadPasswords"]) == false)
		{
			if (badPasswordsArray.IndexOf(strPassword) != -1)
			{
				strConfigured = "True";
			}
		}
		else
		{
			foreach (string result in badPasswordsArray)
			{
				if (strPassword.Contains(Strings.LCase(result)))
                {
					strConfigured = "True";
					break;
				}
			}
		}

		ReturnString = strConfigured;

		return ReturnString;
	}

	/// <summary>
	/// Reads every bad password into badPasswordsArray and into BadPasswords.Text. In the text,
	/// each entry is followed by ¿, so the text always ends with a separator, e.g. "abcd¿ab¿".
	/// </summary>
	public void ReturnBadPasswordsArray ()
	{
		BadPasswords.Text = "";
		using (SqlConnection connection = new SqlConnection(ConfigurationManager.ConnectionStrings["PasswordstateConnectionString"].ConnectionString))
		{
			connection.Open();
			SqlCommand cmd;
			SqlDataReader dr;

			// Longest entries come first, and both collections receive them in that order.
			string strSQL = "SELECT BadPassword FROM [BadPasswords] ORDER BY LEN(BadPassword) DESC";
			cmd = new SqlCommand(strSQL, connection);

			dr = cmd.ExecuteReader();

			if (dr.HasRows)
			{
				while (dr.Read())
				{
					badPasswordsArray.Add(dr["BadPassword"].ToString());
					BadPasswords.Text += dr["BadPassword"].ToString() + "¿";
				}
			}
		}
	}


	/// <summary>
	/// Validates the UserName and Password fields against Active Directory. When the domain picker
	/// is visible, the domain is its first entry, and an empty picker stops with an alert.
	/// Otherwise the domain is the text before a backslash in UserName.
	/// </summary>
	protected void CheckPasswordButton_Click(object sender, ImageClickEventArgs e)
	{
		string strDomain = "";
		string FQDN="";
		string privilegedADAccount, privilegedADAccountPassword;
		privilegedADAccount = "";
		privilegedADAccountPassword = "";
		string ReturnString;
		string script;
		ReturnString = "";
		script = "";
		bool execute = true;

		if (DomainHostDiv.Visible)
		{
			if (DomainOrHost.Entries.Count == Convert.ToDouble("0")) 
			{
				execute = false;
				RadAjaxManager1.Alert("You must first select an Active Directory Domain");
			}
			else
			{
				strDomain = DomainOrHost.Entries[0].Text;
			}
		}
		else if (UserName.Text.Contains("\\"))
		{
			string[] accountdetails = UserName.Text.Split('\\');
			strDomain = accountdetails[0];
		}

		if (execute) 
		{
			if (UserName.Text.Contains ("@")) {
				DataTable dt = new DataTable ();
				string[] accountdetails = UserName.Text.Split ('@');
				FQDN = accountdetails [1];

				dt = Passwordstate.ActiveDirectory.QueryADDomainByFQDN (FQDN);
				foreach (DataRow dr in dt.Rows) {
					strDomain = dr ["ADDomainNetBIOS"].ToString ();
				}
				dt.Dispose ();
			}

			DataTable dtADDomains = new DataTable ();
			dtADDomains = Passwordstate.ActiveDirectory.QueryDomainFQDNAndPrivilegedAccountDetails (strDomain);
			// The last row supplies the FQDN and privileged credentials. With no row, FQDN keeps
			// the UPN suffix or stays empty, and the credentials stay empty.
			foreach (DataRow dr in dtADDomains.Rows) {
				FQDN = dr ["FQDN"].ToString ();
				privilegedADAccount = dr ["UserName"].ToString (); 
				privilegedADAccountPassword = dr ["Password"].ToString (); 
			}
			dtADDomains = null;

			// An empty domain means the picker, a backslash prefix and a UPN suffix all failed to
			// give one.
			if (strDomain != "")
			{
				if (UserName.Text == "")
				{
					RadAjaxManager1.Alert("'UserName' field is blank, so account validation cannot occur.");
					CheckPasswordButton.ImageUrl = "~/images/black-confirm-16.png";
				}
				else
				{
					// The result is "True" on success and otherwise a readable reason. The reason
					// goes inside a single-quoted JavaScript string for PasswordDoesNotMatch,
					// together with the reset-enabled flag rendered as True or False.
					ReturnString = CheckADAccountExists(FQDN, UserName.Text, Password.Text, privilegedADAccount, privilegedADAccountPassword, true);

					if (ReturnString == "True")
					{
						CheckPasswordButton.ImageUrl = "~/images/checkpassword_ok.png";
						script = "ShowVerifyStatus('UserName and Password matches');";
						ScriptManager.RegisterStartupScript(this, this.GetType(), "ShowMessage", script.ToString(), true);
					}
					else
					{
						CheckPasswordButton.ImageUrl = "~/images/black-confirm-16.png";
						script = "PasswordDoesNotMatch('" + ReturnString + "', '" + PasswordResetEnabled.Checked + "');";
						ScriptManager.RegisterStartupScript(this, this.GetType(), "ShowMessage", script.ToString(), true);
					}
				}
			}
			else
			{
				RadAjaxManager1.Alert("A valid Account Type is not selected to allow account validation to occur.");
				CheckPasswordButton.ImageUrl = "~/images/black-confirm-16.png";
			}
		}
	}

	/// <summary>
	/// Escapes characters that are special in LDAP search filters as a backslash plus two hex
	/// digits. The backslash (5c) is replaced first, so the backslashes added by later replacements
	/// are not escaped again. For example, "a*b" becomes "a\2ab". A null value becomes empty.
	/// </summary>
	private static string EscapeLdapFilterValue(string value)
	{
		if (value == null)
		{
			return "";
		}
		return value.Replace("\\", "\\5c").Replace("*", "\\2a").Replace("(", "\\28").Replace(")", "\\29").Replace("\0", "\\00");
	}

	/// <summary>
	/// Returns true only when binding with the user's own name and password succeeds and the search
	/// then finds that account. Any exception, including a rejected bind, yields false. A name
	/// containing @ is searched as userPrincipalName and anything else as sAMAccountName, so a
	/// domain\ prefix must already be stripped, as CheckADAccountExists does.
	/// </summary>
	public bool ValidatePasswordsInSync(string FQDN, string UserName, string Password)
	{
		bool ReturnValue;
		string AuditFriendlyTemplate;
		string DisplayMessageFriendlyTemplate;
		ReturnValue = false;
		try
		{
            // DirectoryEntry binds lazily, so a wrong password surfaces as an exception at
            // FindOne, not on this line.
            using (DirectoryEntry entry = new DirectoryEntry("LDAP://" + FQDN, UserName, Password, AuthenticationTypes.Secure))
            {
                DirectorySearcher search = new DirectorySearcher(entry);
                using (search) // closed even when the bind fails
                {

                if (UserName.Contains("@"))
                {
                    search.Filter = "(userPrincipalName=" + EscapeLdapFilterValue(UserName) + ")";
                }
                else
                {
                    search.Filter = "(SAMAccountName=" + EscapeLdapFilterValue(UserName) + ")";
                }

                search.PropertiesToLoad.Add("cn");
                SearchResult result = search.FindOne();

                if (result == null)
                {
                    ReturnValue = false;
                }
                else
                {
                    ReturnValue = true;
                }
                result = null;
                search.Dispose();
                search = null;
                }
            }
		}
		catch (Exception ex)
		{
			ReturnValue = false;
		}
		return ReturnValue;
	}

	public bool SynchronizeAccount (string FQDN, string PrivilegedAccountUserName, string PrivilegedAccountPassword)
	{
		bool ReturnValue = false;
		ReturnValue = false;
		string AuditFriendlyTemplate = "";
		string DisplayMessageFriendlyTemplate;
		bool bReturnValue;
		string script;
		string UsernameToSearchFor = UserName.Text;
		string[] accountdetails;

		try
		{
			if (UserName.Text.Contains("\\"))
			{
				accountdetails = UserName.Text.Split('\\');
				UsernameToSearchFor = accountdetails[1];
			}

			DirectoryEntry entry = new DirectoryEntry("LDAP://" + FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword, AuthenticationTypes.Secure);
			using (entry)
			{
				DirectorySearcher search = new DirectorySearcher(entry);

				if (UserName.Text.Contains("@"))
				{
					search.Filter = "(userPrincipalName=" + EscapeLdapFilterValue(UserName.Text) + ")";
				}
				else
				{
					search.Filter = "(SAMAccountName=" + EscapeLdapFilterValue(UsernameToSearchFor) + ")";
				}
				search.PropertiesToLoad.Add("cn");

				SearchResult result = search.FindOne();

				DirectoryEntry obDirEntry = result.GetDirectoryEntry();
				obDirEntry.AuthenticationType = AuthenticationTypes.Secure;

				// SetPassword takes the new password as its single argument and does not need the
				// old one.
				object[] oPassword = new object[] { Password.Text };

				obDirEntry.Invoke("SetPassword", oPassword);

				ReturnValue = true;

				AuditFriendlyTemplate = Session["FirstName"] + " " + Session["Surname"] +
						" (" + Session["UserID"] + ") successfully reset the password for '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") with the Active Directory domain '" +
						FQDN + "'.";

				Passwordstate.Audit.AddAuditing("Password Reset Successful", AuditFriendlyTemplate, Convert.ToInt32(Session["PasswordListID"]), Convert.ToInt32(Session["PasswordID"]));

				obDirEntry.Close();
				obDirEntry = null;
				result = null;
				search.Dispose();
				search = null;
			}
		}
		catch (Exception ex)
		{
			AuditFriendlyTemplate = Session["FirstName"] + " " + Session["Surname"] +
						" (" + Session["UserID"] + ") failed to reset the password '" + Title_Field.Text + "' (" + Session["PasswordList"] + ") with the Active Directory domain '" +
						FQDN + "'. Error = " + ex.Message.ToString();

			Passwordstate.Audit.AddAuditing("Password Reset Failed", AuditFriendlyTemplate, Convert.ToInt32(Session["PasswordListID"]), Convert.ToInt32(Session["PasswordID"]));

			ReturnValue = false;
		}

		if (ReturnValue == false)
		{
			DisplayMessageFriendlyTemplate = "ShowVerifyStatus('Error Occurred - Please check Auditing data for more information.');";
			ScriptManager.RegisterStartupScript(this, this.GetType(), "ShowMessage", DisplayMessageFriendlyTemplate.ToString(), true);
		}

		bReturnValue = ReturnValue;

		return bReturnValue;
	}

	/// <summary>
	/// Returns "True" or a reason, checking in order: account not found, then disabled
	/// (userAccountControl bit 0x0002, ACCOUNTDISABLE), then locked, then the password. The lockout
	/// check runs only when lockoutTime is present, and asks AccountManagement's IsAccountLockedOut
	/// for the actual state. If ValidateCurrentPassword is false, an enabled and unlocked account
	/// keeps the initial "True".
	/// </summary>
	public string CheckADAccountExists(string FQDN, string UserName, string Password, string PrivilegedAccountUserName, string PrivilegedAccountPassword, bool ValidateCurrentPassword)
	{
		// UserName can be a UPN or an NT 4.0 account name (domain\user)

		string ReturnValue = "True";
		string bReturnValue;
		string DomainDN="";
		string[] accountdetails;

		try
		{
			if (UserName.Contains("\\"))
			{
				accountdetails = UserName.Split('\\');
				UserName = accountdetails[1];
			}

			DirectoryEntry entry = new DirectoryEntry("LDAP://" + FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword, AuthenticationTypes.Secure);
			using (entry)
			{
				DirectorySearcher search = new DirectorySearcher(entry);
				using (search) // closed even when the bind fails
				{

				if (UserName.Contains("@"))
				{
					search.Filter = "(&(objectClass=user)(userPrincipalName=" + EscapeLdapFilterValue(UserName) + "))";
                }
                else
                {
                    search.Filter = "(&(objectClass=user)(SAMAccountName=" + EscapeLdapFilterValue(UserName) + "))";
                }

                SearchResult result = search.FindOne();
				if (result == null)
				{
					ReturnValue = "Account cannot be found";
				}
				else
				{
					DirectoryEntry userProperties = result.GetDirectoryEntry();
					int val = Convert.ToInt32(userProperties.Properties["userAccountControl"].Value);
					if (!Convert.ToBoolean(val & 0x0002))
					{
						if (userProperties.Properties.Contains("lockoutTime"))
						{
							System.DirectoryServices.AccountManagement.PrincipalContext ctx = new System.DirectoryServices.AccountManagement.PrincipalContext(System.DirectoryServices.AccountManagement.ContextType.Domain, FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword);
							System.DirectoryServices.AccountManagement.UserPrincipal storedUser = System.DirectoryServices.AccountManagement.UserPrincipal.FindByIdentity(ctx, UserName);

							if (storedUser.IsAccountLockedOut())
							{
								ReturnValue = "Account is locked preventing validation";
							}
							else if (ValidateCurrentPassword)
							{
								// The bool becomes "True" or "False", and "False" is replaced by a
								// readable message.
								ReturnValue = ValidatePasswordsInSync(FQDN, UserName, Password).ToString();
								if (!Convert.ToBoolean(ReturnValue))
								{
									ReturnValue = "Password does not match";
								}
							}

						}
						else if (ValidateCurrentPassword)
						{
							ReturnValue = ValidatePasswordsInSync(FQDN, UserName, Password).ToString();
							if (!Convert.ToBoolean(ReturnValue))
							{
								ReturnValue = "Password does not match";
							}
						}
					}
					else
					{
						ReturnValue = "Account is disabled preventing validation";
					}
				}

				result = null;
				search.Dispose();
				search = null;
				}
			}

		}
		catch (Exception ex)
		{
			// Errors are classified by message text. An unreachable domain controller gets a
			// clearer message, and any other exception's message is returned as the reason.
			if (ex.Message.ToString().Contains("The server is not operational"))
			{
				ReturnValue = "Could not contact Domain Controller for domain " + FQDN;
			}
			else
			{
				ReturnValue = ex.Message.ToString();
			}
		}

		// ValidatePasswordsInSync catches its own exceptions, so a rejected user bind becomes
		// "Password does not match". This case-insensitive match therefore reflects a rejected
		// privileged bind.
		if (ReturnValue.ToLower().Contains("the user name or password is incorrect"))
		{
			ReturnValue = "Password for Privileged Account for domain appears to be incorrect";
		}

		bReturnValue = ReturnValue;
		return bReturnValue;
	}
}
