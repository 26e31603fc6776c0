Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlHostsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView

		Dim __ctrl As Global.Telerik.Web.UI.RadPageView

		__ctrl = New Global.Telerik.Web.UI.RadPageView()
		Me.HostsPage = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "HostsPage"
		Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

		__parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60970, 591, True))

		Dim __ctrl1 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowAllHostsHomeScreen
		__parser.AddParsedSubObject(__ctrl1)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                            <strong>On the 'Remote Session Launcher' screen, either 'Show All Hosts' the user has access to, or make them search for the Hosts:</strong><br />" & vbCrLf & "                            "))

		Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowAllHostsLauncherScreen
		__parser.AddParsedSubObject(__ctrl2)

		__parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61561, 264, True))

		Dim __ctrl3 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlHostPermissionsButton
		__parser.AddParsedSubObject(__ctrl3)

		__parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61825, 689, True))

		Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlManagedHostOfflineDays
		__parser.AddParsedSubObject(__ctrl4)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        "))

		Dim __ctrl5 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlManagedHostOfflineProcess
		__parser.AddParsedSubObject(__ctrl5)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;"))

		Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlUnmanagedHostOfflineDays
		__parser.AddParsedSubObject(__ctrl6)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>" & vbCrLf & "                        "))

		Dim __ctrl7 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlUnmanagedHostOfflineProcess
		__parser.AddParsedSubObject(__ctrl7)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, use a Packet Size of "))

		Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPingPacketSize
		__parser.AddParsedSubObject(__ctrl8)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" bytes</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Heartbeat Ping Test, send "))

		Dim __ctrl9 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHBPingRequests
		__parser.AddParsedSubObject(__ctrl9)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" echo requests, with a timeout of "))

		Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHBPingTimeout
		__parser.AddParsedSubObject(__ctrl10)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" milliseconds</strong>" & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>For the Heartbeat Open Port Test, use a timeout of "))

		Dim __ctrl11 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHBOpenPortTimeout
		__parser.AddParsedSubObject(__ctrl11)

		__parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(62514, 577, True))

		Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlOpenTimeout
		__parser.AddParsedSubObject(__ctrl12)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" milliseconds" & vbCrLf & "                        <br />   <br />    " & vbCrLf & vbCrLf & "                        <strong>Specify the the maximum time that any operation can run:</strong>&nbsp;"))

		Dim __ctrl13 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlOperationTimeout
		__parser.AddParsedSubObject(__ctrl13)

		__parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" milliseconds" & vbCrLf & "                        <br /> " & vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & "                                                             " & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                "))

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlLocaleComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

		__ctrl = New Global.Telerik.Web.UI.RadComboBox()
		Me.LocaleComboBox = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "LocaleComboBox"
		__ctrl.Skin = "Metro"
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		__ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		__ctrl.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlInactivityTimeout control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox

		Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

		__ctrl = New Global.System.Web.UI.WebControls.TextBox()
		Me.InactivityTimeout = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "InactivityTimeout"
		__ctrl.MaxLength = 100
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		__ctrl.Text = "0"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlSiteURL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSiteURL() As Global.System.Web.UI.WebControls.TextBox

		Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

		__ctrl = New Global.System.Web.UI.WebControls.TextBox()
		Me.SiteURL = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "SiteURL"
		__ctrl.MaxLength = 200
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlForceSSL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlForceSSL() As Global.System.Web.UI.WebControls.RadioButtonList

		Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

		__ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
		Me.ForceSSL = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "ForceSSL"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control386(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control386(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control387
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control388
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control387() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Yes"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control388() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "False"
		__ctrl.Text = "No"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlNavigationMenuType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNavigationMenuType() As Global.System.Web.UI.WebControls.RadioButtonList

		Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

		__ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
		Me.NavigationMenuType = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "NavigationMenuType"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control389(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control389(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control390
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control391
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control390() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "V"
		__ctrl.Text = "Vertical Menu System on left-hand side of screen"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control391() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "H"
		__ctrl.Text = "Horizontal Menu System on bottom of screen"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlShowRecentActivityGridTo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowRecentActivityGridTo() As Global.System.Web.UI.WebControls.CheckBoxList

		Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList

		__ctrl = New Global.System.Web.UI.WebControls.CheckBoxList()
		Me.ShowRecentActivityGridTo = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "ShowRecentActivityGridTo"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control392(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control392(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control393
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control394
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control395
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control396
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control397
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control393() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "List Administrator"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control394() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Modify"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control395() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "View"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control396() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Guest"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control397() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Security Administrator"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlNodeAnimationCount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNodeAnimationCount() As Global.System.Web.UI.WebControls.TextBox

		Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

		__ctrl = New Global.System.Web.UI.WebControls.TextBox()
		Me.NodeAnimationCount = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "NodeAnimationCount"
		__ctrl.MaxLength = 100
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		__ctrl.Text = "0"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlPasswordGenComplianceRetries control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordGenComplianceRetries() As Global.System.Web.UI.WebControls.TextBox

		Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

		__ctrl = New Global.System.Web.UI.WebControls.TextBox()
		Me.PasswordGenComplianceRetries = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "PasswordGenComplianceRetries"
		__ctrl.MaxLength = 100
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		__ctrl.Text = "50"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlMaxReportSize control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMaxReportSize() As Global.Telerik.Web.UI.RadComboBox

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBox

		__ctrl = New Global.Telerik.Web.UI.RadComboBox()
		Me.MaxReportSize = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "MaxReportSize"
		__ctrl.Skin = "Metro"
		__ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
		CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")

        __BuildControl__control398(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control398(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

		Dim radComboBoxItem As Global.Telerik.Web.UI.RadComboBoxItem

		radComboBoxItem = Me.__BuildControl__control399
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control400
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control401
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control402
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control403
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control404
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control405
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control406
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control407
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control408
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control409
		__ctrl.Add(radComboBoxItem)
		radComboBoxItem = Me.__BuildControl__control410
		__ctrl.Add(radComboBoxItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control399() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "256 KB"
		__ctrl.Value = "256"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "512 KB"
		__ctrl.Value = "512"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control401() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "768 KB"
		__ctrl.Value = "768"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control402() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "1.0 MB"
		__ctrl.Value = "1024"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control403() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "1.5 MB"
		__ctrl.Value = "1536"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control404() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "2.0 MB"
		__ctrl.Value = "2048"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control405() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "2.5 MB"
		__ctrl.Value = "2560"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control406() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "3.0 MB"
		__ctrl.Value = "3072"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control407() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "3.5 MB"
		__ctrl.Value = "3584"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control408() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "4.0 MB"
		__ctrl.Value = "4096"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control409() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "4.5 MB"
		__ctrl.Value = "4608"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control410() As Global.Telerik.Web.UI.RadComboBoxItem

		Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem

		__ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.Text = "5.0 MB"
		__ctrl.Value = "5120"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlImage1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image

		Dim __ctrl As Global.System.Web.UI.WebControls.Image

		__ctrl = New Global.System.Web.UI.WebControls.Image()
		Me.Image1 = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "Image1"
		__ctrl.ImageUrl = "~/images/comment.png"
		__ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
		__ctrl.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed" &
    " to be bad"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlUseRegExMatchingBadPasswords control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As Global.System.Web.UI.WebControls.RadioButtonList

		Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

		__ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
		Me.UseRegExMatchingBadPasswords = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "UseRegExMatchingBadPasswords"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control411(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control411(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control412
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control413
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control412() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Yes"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control413() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "False"
		__ctrl.Text = "No"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlAllowAuditPurging control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowAuditPurging() As Global.System.Web.UI.WebControls.RadioButtonList

		Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

		__ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
		Me.AllowAuditPurging = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "AllowAuditPurging"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control414(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control414(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control415
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control416
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control415() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Yes"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "False"
		__ctrl.Text = "No"

		Return __ctrl

	End Function

    '''<summary>
    '''__BuildControlShowIconForURLFields control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowIconForURLFields() As Global.System.Web.UI.WebControls.RadioButtonList

		Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

		__ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
		Me.ShowIconForURLFields = __ctrl
		__ctrl.ApplyStyleSheetSkin(Me.Page)
		__ctrl.ID = "ShowIconForURLFields"
		__ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal

        __BuildControl__control417(__ctrl.Items)

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control417(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control418
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control419
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control418() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Icon Hyperlink"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control419() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "False"
		__ctrl.Text = "Text Hyperlink"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control420(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

		Dim listItem As Global.System.Web.UI.WebControls.ListItem

		listItem = Me.__BuildControl__control421
		__ctrl.Add(listItem)
		listItem = Me.__BuildControl__control422
		__ctrl.Add(listItem)

	End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control421() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "True"
		__ctrl.Text = "Yes"

		Return __ctrl

	End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control422() As Global.System.Web.UI.WebControls.ListItem

		Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

		__ctrl = New Global.System.Web.UI.WebControls.ListItem()
		__ctrl.Value = "False"
		__ctrl.Text = "No"

		Return __ctrl

	End Function

End Class
End Namespace
