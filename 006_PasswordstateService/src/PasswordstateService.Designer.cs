using System;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace PasswordstateService
{
    public partial class PasswordstateService : System.ServiceProcess.ServiceBase
    {
        #region Timer Events

        private void Process_Timer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            try
            {
                if (!MainenanceModeEnabled)
                {
                    DateTime ServerTime = System.DateTime.Now;

                    int iHours = 00;
                    int iMinutes = 00;
                    int iMultiplier = 3600000;
                    string[] sBackupStartTime = BackupStartTime.Split(':');
                    iHours = Conversions.ToInteger(sBackupStartTime[0]);
                    iMinutes = Conversions.ToInteger(sBackupStartTime[1]);
                    if (DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == iHours & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == iMinutes)
                        if (BackupsEnabled & Operators.CompareString(BackupFilePath, "", false) != 0 & Operators.CompareString(BackupUserName, "", false) != 0 & Operators.CompareString(BackupPassword, "", false) != 0)
                            if (!BackupTimer.Enabled)
                            {
                                BackupTimer.Interval = checked(BackupInterval * iMultiplier);
                                BackupTimer.Enabled = true;
                                BackupTimer.Stop();
                                BackupTimer.Start();
                                PeformBackup();
                            }

                    if (DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("30") | DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("12") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("30"))
                        CheckIfHeartbeatScheduleNeedsUpdating();

                    QueryExpiringUserAccounts();
                    RemoveTimeBasedAccessToPasswordList();
                    RemoveTimeBasedAccessToPasswords();
                    RemoveExpiredSelfDestructMessages();

                    if (boolExcessive_Activity_Report)
                        SendExcessiveActivityReport();

                    if (DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00") | DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("06") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00") | DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("12") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00") | DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("18") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00"))
                        ProcessHostsOffline();

                    if (DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("14") & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == Conversions.ToDouble("00"))
                        DeleteOldDebugInfoData();

                    if (Operators.CompareString(strMailServer, "", false) != 0)
                        SendAllQueuedEmails();

                    if (Operators.CompareString(strSyslogServer, "", false) != 0)
                        SendPendingSysLogEvents();
                }
            }
            catch (System.Exception EX)
            {
                EventLog.WriteEntry("An error has occurred executing the call 'Process_Timer_Elapsed' - " + EX.Message + "&stacktrace=" + EX.StackTrace, System.Diagnostics.EventLogEntryType.Error);
            }
        }


        private void ScheduledReportsTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            if (!MainenanceModeEnabled)
                QueryScheduledReports();
        }

        private void BackupTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            if (Operators.CompareString(PassiveNode, "false", false) == 0)
                if (!MainenanceModeEnabled)
                    PeformBackup();
        }

        private void MaintenanceModeTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            string SQL = "";
            System.Data.OleDb.OleDbConnection DBConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString);
            DBConnection.Open();
            SQL = "SELECT MaintenanceModeUserID FROM [SystemSettings]";
            System.Data.OleDb.OleDbCommand DBCommand = new System.Data.OleDb.OleDbCommand(SQL, DBConnection);
            System.Data.OleDb.OleDbDataReader DBCommand_Reader = DBCommand.ExecuteReader();
            if (DBCommand_Reader.HasRows)
            {
                while (DBCommand_Reader.Read())
                {
                    if (Operators.CompareString(DBCommand_Reader["MaintenanceModeUserID"].ToString(), "", false) == 0)
                    {
                        if (MainenanceModeEnabled)
                            EventLog.WriteEntry("Passwordstate is no longer in Maintenance Mode. The Passwordstate Windows Service has resumed normal operations.", System.Diagnostics.EventLogEntryType.Information);

                        MainenanceModeEnabled = false;
                    }
                    else
                    {
                        MainenanceModeEnabled = true;
                        EventLog.WriteEntry("Passwordstate is currently in Maintenance Mode. The Passwordstate Windows Service will not be performing normal operations until taken out of Maintenance Mode.", System.Diagnostics.EventLogEntryType.Information);
                    }
                }
            }
            DBCommand_Reader.Dispose();
            DBCommand.Dispose();
            DBConnection.Dispose();
        }

        private void ADSyncTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            if (!MainenanceModeEnabled)
            {
                string strServerName = System.Net.Dns.GetHostName().ToString();
                DateTime ServerTime = System.DateTime.Now;
                int iHours = 00;
                int iMinutes = 00;

                // This is only called if ADSyncInterval = 0
                if (ADSyncInterval == 0)
                {
                    string[] sBackupStartTime = strADSyncSchedule.Split(':');
                    iHours = Conversions.ToInteger(sBackupStartTime[0]);
                    iMinutes = Conversions.ToInteger(sBackupStartTime[1]);
                    if (DateAndTime.DatePart(DateInterval.Hour, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == iHours & DateAndTime.DatePart(DateInterval.Minute, ServerTime, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) == iMinutes)
                        if (!ADSyncInProgress)
                        {
                            ADSyncInProgress = true;
                            if (EnableADSyncDebug)
                                AddDebugInfoData("AD Synchronization", "Setting ADSyncInProgress tracking variable to True for Web Server '" + strServerName + "'.", "Information");
                            SynchronizeADSecurityGroups();
                            ADSyncInProgress = false;
                            if (EnableADSyncDebug)
                                AddDebugInfoData("AD Synchronization", "Setting ADSyncInProgress tracking variable To False for Web Server '" + strServerName + "'.", "Information");
                        }
                        else
                        {
                            SendADSyncInProgressAlert();
                            EventLog.WriteEntry("Cannot perform Passwordstate Active Directory User Accounts And Security Group Synchronization on Web Server '" + strServerName + "', as one is currently In progress.", System.Diagnostics.EventLogEntryType.Warning);
                            if (EnableADSyncDebug)
                                AddDebugInfoData("AD Synchronization", "Cannot perform Passwordstate Active Directory User Accounts And Security Group Synchronization on Web Server '" + strServerName + "', as one is currently In progress.", "Warning");
                        }
                }
                else // ADSyncInterval has a value
                {
                    if (!ADSyncInProgress)
                    {
                        ADSyncInProgress = true;
                        if (EnableADSyncDebug)
                            AddDebugInfoData("AD Synchronization", "Setting ADSyncInProgress tracking variable To True for Web Server '" + strServerName + "'.", "Information");
                        SynchronizeADSecurityGroups();
                        ADSyncInProgress = false;
                        if (EnableADSyncDebug)
                            AddDebugInfoData("AD Synchronization", "Setting ADSyncInProgress tracking variable To False for Web Server '" + strServerName + "'.", "Information");
                    }
                    else
                    {
                        SendADSyncInProgressAlert();
                        EventLog.WriteEntry("Cannot perform Passwordstate Active Directory User Accounts And Security Group Synchronization on Web Server '" + strServerName + "', as one is currently In progress.", System.Diagnostics.EventLogEntryType.Warning);
                        if (EnableADSyncDebug)
                            AddDebugInfoData("AD Synchronization", "Cannot perform Passwordstate Active Directory User Accounts And Security Group Synchronization on Web Server '" + strServerName + "', as one is currently In progress.", "Warning");
                    }
                }
            }
        }

        private void FolderPermissionsTimer_Elapsed(object sender, System.Timers.ElapsedEventArgs e)
        {
            if (!MainenanceModeEnabled)
            {
                string SQL = "";
                string PermissionChanges = "";
                string FoldersToProcess = "";

                using (System.Data.OleDb.OleDbConnection DBConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
                {
                    DBConnection.Open();
                    SQL = "Select COUNT(AuditID) As PermissionChanges, (Select COUNT(PasswordListID) As FoldersToProcess FROM PasswordLists WHERE (Folder = 1) And (ManualFolderPermissions = 0) And (PropagatePermissions = 0)) As FoldersToProcess ";
                    SQL += "FROM [Auditing] ";
                    SQL += "WHERE (Activity = 'Access Updated' OR Activity = 'Access Granted' OR Activity = 'Access Removed' OR Activity = 'Password List Deleted' OR Activity = 'Password Navigation Tree Updated') AND (AuditDate >= DateADD(minute, -2, GETDATE()))";
                    System.Data.OleDb.OleDbCommand DBCommand = new System.Data.OleDb.OleDbCommand(SQL, DBConnection);
                    System.Data.OleDb.OleDbDataReader DBCommand_Reader = DBCommand.ExecuteReader();
                    if (DBCommand_Reader.HasRows)
                        while (DBCommand_Reader.Read())
                            PermissionChanges = DBCommand_Reader["PermissionChanges"].ToString();

                    DBCommand_Reader.Dispose();
                    DBCommand.Dispose();
                }

                if (Operators.CompareString(PermissionChanges, "0", false) != 0 & Operators.CompareString(FoldersToProcess, "0", false) != 0)
                {
                    using (System.Data.OleDb.OleDbConnection DBConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
                    {
                        DBConnection.Open();
                        SQL = "SELECT PasswordListID FROM PasswordLists WHERE (Folder = 1) AND (ManualFolderPermissions = 0) AND (PropagatePermissions = 0) ORDER BY PasswordListID";
                        System.Data.OleDb.OleDbCommand DBCommand = new System.Data.OleDb.OleDbCommand(SQL, DBConnection);
                        System.Data.OleDb.OleDbDataReader DBCommand_Reader = DBCommand.ExecuteReader();
                        if (DBCommand_Reader.HasRows)
                            while (DBCommand_Reader.Read())
                                RemoveGhostedFolderPermissions(Conversions.ToInteger(DBCommand_Reader["PasswordListID"]));

                        DBCommand_Reader.Dispose();
                        DBCommand.Dispose();
                    }
                }
            }
        }

        #endregion

        #region Methods

        public void RemoveGhostedFolderPermissions(int PasswordListID)
        {
            string SQL = "";
            int iResults = 0;
            bool DataExists = false;
            System.Data.DataTable PasswordListPermissions = new System.Data.DataTable();
            PasswordListPermissions.Columns.Add("Permissions");
            PasswordListPermissions.Columns.Add("SecurityGroupID");
            PasswordListPermissions.Columns.Add("UserID");
            System.Data.DataTable ChildPermissions = new System.Data.DataTable();
            ChildPermissions.Columns.Add("Permissions");
            ChildPermissions.Columns.Add("SecurityGroupID");
            ChildPermissions.Columns.Add("UserID");
            try
            {
                System.Data.OleDb.OleDbConnection dbConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString);
                dbConnection.Open();
                SQL = "SELECT DISTINCT PasswordListID, Permissions, UserID, SecurityGroupID ";
                SQL += "FROM [PasswordListsACL] ";
                SQL += "WHERE (PasswordListID = ?)";
                System.Data.OleDb.OleDbCommand dbCommand = new System.Data.OleDb.OleDbCommand(SQL, dbConnection);
                dbCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID);
                System.Data.OleDb.OleDbDataReader dbCommand_Reader = dbCommand.ExecuteReader();
                while (dbCommand_Reader.Read())
                    PasswordListPermissions.Rows.Add(dbCommand_Reader["Permissions"].ToString(), dbCommand_Reader["SecurityGroupID"].ToString(), dbCommand_Reader["UserID"].ToString());

                dbCommand_Reader.Dispose();
                dbCommand.Dispose();
                dbConnection.Dispose();

                System.Data.OleDb.OleDbConnection dbConnection2 = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString);
                dbConnection2.Open();
                SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID) AS ";
                SQL += "( ";
                SQL += "SELECT PasswordListID, ParentListID ";
                SQL += "FROM [TreeViewState] ";
                SQL += "WHERE (TreeViewState.PasswordListID = ?) ";
                SQL += "UNION ALL ";
                SQL += "SELECT n.PasswordListID, n.ParentListID ";
                SQL += "FROM [TreeViewState] AS n ";
                SQL += "INNER JOIN cteTreeViewState AS a ON n.ParentListID = a.PasswordListID  ";
                SQL += ") ";
                SQL += "SELECT DISTINCT PasswordListsACL.Permissions, PasswordListsACL.UserID, PasswordListsACL.SecurityGroupID ";
                SQL += "FROM [cteTreeViewState] ";
                SQL += "LEFT OUTER JOIN [PasswordLists] ON cteTreeViewState.PasswordListID = PasswordLists.PasswordListID ";
                SQL += "INNER JOIN [PasswordListsACL] ON PasswordListsACL.PasswordListID = PasswordLists.PasswordListID ";
                SQL += "WHERE PasswordLists.Folder = 0 ";
                SQL += "OPTION (MAXRECURSION 0);";
                System.Data.OleDb.OleDbCommand dbCommand2 = new System.Data.OleDb.OleDbCommand(SQL, dbConnection2);
                dbCommand2.Parameters.AddWithValue("@PasswordListID", PasswordListID);
                System.Data.OleDb.OleDbDataReader dbCommand2_Reader = dbCommand2.ExecuteReader();
                while (dbCommand2_Reader.Read())
                    ChildPermissions.Rows.Add(dbCommand2_Reader["Permissions"].ToString(), dbCommand2_Reader["SecurityGroupID"].ToString(), dbCommand2_Reader["UserID"].ToString());

                dbCommand2_Reader.Dispose();
                dbCommand2.Dispose();
                dbConnection2.Dispose();


                // Start removing unused permissions
                if (ChildPermissions.Rows.Count != 0)
                {

                    foreach (System.Data.DataRow Row in PasswordListPermissions.Rows)
                    {
                        DataExists = false;
                        DataExists = QueryValueExistsInDataTable(ChildPermissions, "Permissions", Row["Permissions"].ToString(), "SecurityGroupID", Row["SecurityGroupID"].ToString(), "UserID", Row["UserID"].ToString());
                        if (DataExists)
                        {
                        }
                        else // delete it from PasswordListsACL
                        {
                            System.Data.OleDb.OleDbConnection dbConnection3 = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString);
                            SQL = "DELETE FROM [PasswordListsACL] ";
                            if (Operators.CompareString(Row["UserID"].ToString(), "", false) != 0)
                                SQL += "WHERE (PasswordListID = ?) AND (Permissions = ?) AND (UserID = ?)";
                            else
                                SQL += "WHERE (PasswordListID = ?) AND (Permissions = ?) AND (SecurityGroupID = ?)";

                            System.Data.OleDb.OleDbCommand dbCommand3 = new System.Data.OleDb.OleDbCommand(SQL, dbConnection3);
                            dbCommand3.Parameters.AddWithValue("PasswordListID", PasswordListID);
                            dbCommand3.Parameters.AddWithValue("Permissions", Row["Permissions"].ToString());
                            if (Operators.CompareString(Row["UserID"].ToString(), "", false) != 0)
                                dbCommand3.Parameters.AddWithValue("UserID", Row["UserID"].ToString());
                            else
                                dbCommand3.Parameters.AddWithValue("SecurityGroupID", Row["SecurityGroupID"].ToString());

                            dbConnection3.Open();
                            iResults = dbCommand3.ExecuteNonQuery();
                            dbConnection3.Close();
                            dbCommand3.Dispose();
                            dbConnection3.Dispose();
                        }
                    }
                }

                ChildPermissions.Dispose();
                PasswordListPermissions.Dispose();
            }
            catch (System.Exception EX)
            {
                EventLog.WriteEntry("The following error has occurred when executing the process RemoveGhostedFolderPermissions() - " + EX.Message.ToString(), System.Diagnostics.EventLogEntryType.Error);
            }
        }

        public bool QueryValueExistsInDataTable(System.Data.DataTable DataTable, string Field1, string FieldValue1, string Field2, string FieldValue2, string Field3, string FieldValue3)
        {
            bool returnVal = false;
            object loopVar;

            if (DataTable.Columns[Field1].DataType == Type.GetType("System.String"))
                loopVar = DataTable.AsEnumerable().Where(x => x.Field<string>(Field1) == FieldValue1 & x.Field<string>(Field2) == FieldValue2 & x.Field<string>(Field3) == FieldValue3);
            else
                loopVar = DataTable.AsEnumerable().Where(x => x.Field<int>(Field1).ToString() == FieldValue1 & x.Field<int>(Field2).ToString() == FieldValue2 & x.Field<int>(Field3).ToString() == FieldValue3);

            foreach (var loopVar1 in ( System.Collections.IEnumerable)loopVar)
            {
                returnVal = true;
            }
            return returnVal;
        }
        
        public void RemoveExpiredSelfDestructMessages()
        {
            string SQL = "";

            using (System.Data.OleDb.OleDbConnection myConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
            {
                SQL = "DELETE FROM [SelfDestruct] WHERE (ExpiresAt <= GETDATE())";
                int iResults;
                System.Data.OleDb.OleDbCommand objCommand3 = new System.Data.OleDb.OleDbCommand(SQL, myConnection);
                myConnection.Open();
                iResults = objCommand3.ExecuteNonQuery();
                objCommand3.Dispose();
                myConnection.Dispose();
            }
        }

        public string ExtractPasswordValue(string Table, string ControlFieldName, string ControlFieldValue, string PasswordFieldName, string PasswordFieldValue)
        {
            string functionReturnValue;
            int intPasswordLength = 0;
            string returnStr = "";
            string PasswordPhrase = "";
            string[] PasswordSplitter = null;
            string Password = "";
            string Salt = "";
            try
            {
                if (Strings.Len(PasswordFieldValue.ToString()) == 0)
                    PasswordPhrase = "";
                else
                {
                    PasswordSplitter = PasswordFieldValue.Split('¿');
                    Password = PasswordSplitter[0];
                    PasswordPhrase = PasswordSplitter[1];

                    // Add this in to confirm the correct password is being retrieved and logged properly
                    if (Operators.CompareString(ControlFieldValue.ToString(), Password.ToString(), false) == 0)
                    {
                        // This is ok.
                    }
                    else
                    {
                        EventLog.WriteEntry("An error has occurred trying to decrypt the a password using the ExtractPasswordValue() function call. PasswordID = " + ControlFieldValue, System.Diagnostics.EventLogEntryType.Error);
                    }                    
                }
            }
            catch (System.Exception EX)
            {
                EventLog.WriteEntry("An error has occurred trying to decrypt the a password using the ExtractPasswordValue() function call. PasswordID = " + ControlFieldValue, System.Diagnostics.EventLogEntryType.Error);
            }
            finally
            {
                functionReturnValue = PasswordPhrase;
            }
            return functionReturnValue;
        }

        public void NotifySubscribers(string Category, int PasswordListID, string PasswordList, int PasswordID, string Title)
        {
            string SQL = "";
            string strTemp = "";
            bool EmailEnabled = false;

            try
            {
                using (System.Data.OleDb.OleDbConnection myConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
                {
                    myConnection.Open();
                    SQL = "SELECT Enabled From [EmailTemplates] WHERE Category = ?";
                    System.Data.OleDb.OleDbCommand objCommand1 = new System.Data.OleDb.OleDbCommand(SQL, myConnection);
                    objCommand1.Parameters.AddWithValue("@Category", Category);
                    System.Data.OleDb.OleDbDataReader objCommand1_Reader = objCommand1.ExecuteReader();
                    if (objCommand1_Reader.HasRows)
                        while (objCommand1_Reader.Read())
                            EmailEnabled = Conversions.ToBoolean(objCommand1_Reader["Enabled"]);


                    objCommand1_Reader.Dispose();
                    objCommand1.Dispose();
                    myConnection.Dispose();
                }



                if (EmailEnabled)
                {
                    using (System.Data.OleDb.OleDbConnection myConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
                    {
                        myConnection.Open();
                        SQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress ";
                        SQL += "FROM [SecurityGroupsMembership] ";
                        SQL += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID ";
                        SQL += "RIGHT OUTER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID ";
                        SQL += "WHERE (PasswordListsACL.SecurityGroupID Is Not NULL) AND (PasswordListsACL.PasswordListID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G') ";
                        SQL += "UNION ";
                        SQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress ";
                        SQL += "FROM [PasswordLists] INNER JOIN [PasswordListsACL] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID INNER JOIN ";
                        SQL += "[UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID ";
                        SQL += "WHERE (PasswordLists.PasswordListID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G')";

                        System.Data.OleDb.OleDbCommand objCommand3 = new System.Data.OleDb.OleDbCommand(SQL, myConnection);
                        objCommand3.Parameters.AddWithValue("PasswordListID", PasswordListID);
                        objCommand3.Parameters.AddWithValue("PasswordListID", PasswordListID);
                        System.Data.OleDb.OleDbDataReader objCommand3_Reader = objCommand3.ExecuteReader();
                        if (objCommand3_Reader.HasRows)
                            while (objCommand3_Reader.Read())
                                if (Operators.CompareString(Category, "Password Deleted", false) == 0)
                                    QueueEmail(Category, Conversions.ToString(objCommand3_Reader["UserID"]), objCommand3_Reader["EmailAddress"].ToString(), objCommand3_Reader["FirstName"].ToString(), PasswordList, Title, "", "", "", "", Conversions.ToString(PasswordListID), "");
                                else
                                {
                                    QueueEmail(Category, Conversions.ToString(objCommand3_Reader["UserID"]), objCommand3_Reader["EmailAddress"].ToString(), objCommand3_Reader["FirstName"].ToString(), PasswordList, Title, "", "", "", "", Conversions.ToString(PasswordListID), Conversions.ToString(PasswordID));
                                }

                        objCommand3_Reader.Dispose();
                        objCommand3.Dispose();
                        myConnection.Dispose();
                    }


                    using (System.Data.OleDb.OleDbConnection myConnection = new System.Data.OleDb.OleDbConnection("Provider=SQLOLEDB;" + strDBConnectionString))
                    {
                        myConnection.Open();
                        SQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress ";
                        SQL += "FROM [SecurityGroupsMembership] ";
                        SQL += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID ";
                        SQL += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID ";
                        SQL += "WHERE (PasswordsACL.SecurityGroupID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') ";
                        SQL += "UNION ";
                        SQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress ";
                        SQL += "FROM [UserAccounts] ";
                        SQL += "INNER JOIN [PasswordsACL] ON UserAccounts.UserID = PasswordsACL.UserID ";
                        SQL += "WHERE (PasswordsACL.UserID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '')";

                        System.Data.OleDb.OleDbCommand objCommand4 = new System.Data.OleDb.OleDbCommand(SQL, myConnection);
                        objCommand4.Parameters.AddWithValue("PasswordID", PasswordID);
                        objCommand4.Parameters.AddWithValue("PasswordID", PasswordID);
                        System.Data.OleDb.OleDbDataReader objCommand4_Reader = objCommand4.ExecuteReader();
                        if (objCommand4_Reader.HasRows)
                            while (objCommand4_Reader.Read())
                                if (Operators.CompareString(Category, "Password Deleted", false) == 0)
                                    QueueEmail(Category, Conversions.ToString(objCommand4_Reader["UserID"]), objCommand4_Reader["EmailAddress"].ToString(), objCommand4_Reader["FirstName"].ToString(), PasswordList, Title, "", "", "", "", Conversions.ToString(PasswordListID), "");
                                else
                                {
                                    QueueEmail(Category, Conversions.ToString(objCommand4_Reader["UserID"]), objCommand4_Reader["EmailAddress"].ToString(), objCommand4_Reader["FirstName"].ToString(), PasswordList, Title, "", "", "", "", Conversions.ToString(PasswordListID), Conversions.ToString(PasswordID));
                                }

                        objCommand4_Reader.Dispose();
                        objCommand4.Dispose();
                        myConnection.Dispose();
                    }
                }
            }
            catch (System.Exception EX)
            {
                EventLog.WriteEntry("The following error has occurred when executing the process NotifySubscribers() - " + EX.Message.ToString(), System.Diagnostics.EventLogEntryType.Error);
            }
        }
        #endregion
    }
}
