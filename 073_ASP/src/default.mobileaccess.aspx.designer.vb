Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowDocuments() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        AllowDocuments = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowDocuments"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control420(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control423(ByVal collection As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control424()
        collection.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control425()
        collection.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDisableGuidedTour() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        DisableGuidedTour = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DisableGuidedTour"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control423(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "All Users"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Just Security Administrators"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control426(ByVal collection As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim allUsersItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control427()
        collection.Add(allUsersItem)
        Dim adminsItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control428()
        collection.Add(adminsItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideEmailsInPermalinks() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        HideEmailsInPermalinks = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideEmailsInPermalinks"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control426(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
        Dim result As Global.Telerik.Web.UI.RadPageView
        Dim page As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        MiscellaneousPage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "MiscellaneousPage"
        Dim parser As Global.System.Web.UI.IParserAccessor = page
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63091, 454, True))
        Dim localeCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlLocaleComboBox()
        parser.AddParsedSubObject(localeCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63545, 359, True))
        Dim inactivityTimeoutBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlInactivityTimeout()
        parser.AddParsedSubObject(inactivityTimeoutBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63904, 308, True))
        Dim siteUrlBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlSiteURL()
        parser.AddParsedSubObject(siteUrlBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64212, 257, True))
        Dim forceSslList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlForceSSL()
        parser.AddParsedSubObject(forceSslList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Use the following type of Navigation Menu system:</strong><br />" & vbCrLf & "                    "))
        Dim navigationMenuList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlNavigationMenuType()
        parser.AddParsedSubObject(navigationMenuList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Show Password List Auditing data to users with the following permissions:</strong>&nbsp;" & vbCrLf & "                    "))
        Dim recentActivityList As Global.System.Web.UI.WebControls.CheckBoxList = __BuildControlShowRecentActivityGridTo()
        parser.AddParsedSubObject(recentActivityList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />" & vbCrLf & "                    "))
        Dim nodeAnimationBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlNodeAnimationCount()
        parser.AddParsedSubObject(nodeAnimationBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64469, 420, True))
        Dim complianceRetriesBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlPasswordGenComplianceRetries()
        parser.AddParsedSubObject(complianceRetriesBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64889, 311, True))
        Dim maxReportSizeCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMaxReportSize()
        parser.AddParsedSubObject(maxReportSizeCombo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;"))
        Dim helpImage As Global.System.Web.UI.WebControls.Image = __BuildControlImage1()
        parser.AddParsedSubObject(helpImage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                    "))
        Dim regExMatchingList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlUseRegExMatchingBadPasswords()
        parser.AddParsedSubObject(regExMatchingList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Enable option for purging of Auditing records:</strong><br />" & vbCrLf & "                    "))
        Dim auditPurgingList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowAuditPurging()
        parser.AddParsedSubObject(auditPurgingList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                           " & vbCrLf & "                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />" & vbCrLf & "                    "))
        Dim urlIconList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlShowIconForURLFields()
        parser.AddParsedSubObject(urlIconList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />     " & vbCrLf & vbCrLf & "                    <strong>Allow documents to be uploaded into Passwordstate:</strong><br />" & vbCrLf & "                    "))
        Dim allowDocumentsList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlAllowDocuments()
        parser.AddParsedSubObject(allowDocumentsList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                            " & vbCrLf & "                    <strong>Disable the popup Guided Tour for new user accounts (this is still available under the Help menu):</strong><br />" & vbCrLf & "                    "))
        Dim guidedTourList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlDisableGuidedTour()
        parser.AddParsedSubObject(guidedTourList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65200, 271, True))
        Dim hideEmailsList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlHideEmailsInPermalinks()
        parser.AddParsedSubObject(hideEmailsList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        result = page
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control429(ByVal collection As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control430()
        collection.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control431()
        collection.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessEnabled() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        MobileAccessEnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessEnabled"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
        __BuildControl__control429(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal collection As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control433()
        collection.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control434()
        collection.Add(noItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPermissionsDefault() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        MobileAccessPermissionsDefault = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPermissionsDefault"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control432(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Mobile Pin Number"
        item.Value = "0"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Authentication"
        item.Value = "1"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "2"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "3"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control440() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "4"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Push Authentication"
        item.Value = "5"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "6"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "7"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "8"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control445() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SecurID Authentication"
        item.Value = "9"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control435(ByVal collection As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim pinNumberItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control436()
        collection.Add(pinNumberItem)
        Dim activeDirectoryItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control437()
        collection.Add(activeDirectoryItem)
        Dim emailPinItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control438()
        collection.Add(emailPinItem)
        Dim authAnvilItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control439()
        collection.Add(authAnvilItem)
        Dim googleItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control440()
        collection.Add(googleItem)
        Dim duoItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control441()
        collection.Add(duoItem)
        Dim safeNetItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control442()
        collection.Add(safeNetItem)
        Dim oneTimePasswordItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control443()
        collection.Add(oneTimePasswordItem)
        Dim radiusItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control444()
        collection.Add(radiusItem)
        Dim securIdItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control445()
        collection.Add(securIdItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        MobileAuthenticationOption = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAuthenticationOption"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control435(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4"
        item.Value = "4"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5"
        item.Value = "5"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control449() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6"
        item.Value = "6"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7"
        item.Value = "7"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8"
        item.Value = "8"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9"
        item.Value = "9"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control446(ByVal collection As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim length4Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control447()
        collection.Add(length4Item)
        Dim length5Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control448()
        collection.Add(length5Item)
        Dim length6Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control449()
        collection.Add(length6Item)
        Dim length7Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control450()
        collection.Add(length7Item)
        Dim length8Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control451()
        collection.Add(length8Item)
        Dim length9Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control452()
        collection.Add(length9Item)
        Dim length10Item As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control453()
        collection.Add(length10Item)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPinCodeLength() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        MobileAccessPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPinCodeLength"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control446(ctrl.Items)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        MobileTimeout = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTimeout"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileBrutForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        MobileBrutForceAttempts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileBrutForceAttempts"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        result = ctrl
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPage() As Global.Telerik.Web.UI.RadPageView
        Dim result As Global.Telerik.Web.UI.RadPageView
        Dim page As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        MobileAccessPage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "MobileAccessPage"
        Dim parser As Global.System.Web.UI.IParserAccessor = page
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65471, 446, True))
        Dim accessEnabledList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlMobileAccessEnabled()
        parser.AddParsedSubObject(accessEnabledList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65917, 281, True))
        Dim permissionsDefaultList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlMobileAccessPermissionsDefault()
        parser.AddParsedSubObject(permissionsDefaultList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use the following authentication method for the Mobile Client:</strong><br />" & vbCrLf & "                    "))
        Dim authenticationCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMobileAuthenticationOption()
        parser.AddParsedSubObject(authenticationCombo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Mobile Access Pin Number for user authentication must be a minimum length of:</strong>&nbsp;<br />" & vbCrLf & "                        "))
        Dim pinLengthCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlMobileAccessPinCodeLength()
        parser.AddParsedSubObject(pinLengthCombo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Inactivity Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & vbCrLf & "                    "))
        Dim timeoutBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlMobileTimeout()
        parser.AddParsedSubObject(timeoutBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66198, 279, True))
        Dim bruteForceBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlMobileBrutForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        result = page
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control455() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control456() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control454(ByVal collection As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control455()
        collection.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control456()
        collection.Add(noItem)
    End Sub
End Class
End Namespace
