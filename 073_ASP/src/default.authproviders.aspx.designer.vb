Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoPopSecurIDUserID() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AutoPopSecurIDUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoPopSecurIDUserID"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control204(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Selected = true
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control207(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control208()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control209()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDUserIDReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SecurIDUserIDReadOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurIDUserIDReadOnly"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control207(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Selected = true
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control210(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control211()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control212()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFormsSecurIDOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FormsSecurIDOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FormsSecurIDOnly"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control210(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.AuthAnvilURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilURL"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSiteID() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.AuthAnvilSiteID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilSiteID"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = true
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control213(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control214()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control215()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameAutoPop() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AuthAnvilUsernameAutoPop = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsernameAutoPop"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control213(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Selected = true
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control216(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control217()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control218()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AuthAnvilUsernameReadOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsernameReadOnly"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control216(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoIntegrationKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoIntegrationKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoIntegrationKey"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoSecretKey"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.Text = ""
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlToggleDuoSecretKeyButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        Me.ToggleDuoSecretKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleDuoSecretKeyButton"
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle visibility"
        ctrl.CausesValidation = false
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoAPIHostName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.DuoAPIHostName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoAPIHostName"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = true
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control219(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control220()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control221()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.DuoUsernameReadOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DuoUsernameReadOnly"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control219(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = true
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control222(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control223()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control224()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameAutoPop() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SafeNetUsernameAutoPop = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUsernameAutoPop"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control222(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Selected = true
        ctrl.Text = "No"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control225(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control226()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control227()
        __ctrl.Add(listItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SafeNetUsernameReadOnly = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SafeNetUsernameReadOnly"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control225(ctrl.Items)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.TempPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeLength"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeExpires() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.TempPinCodeExpires = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TempPinCodeExpires"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox
        ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.ScramblePadMinPinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadMinPinLength"
        ctrl.MaxLength = CType(100,Short)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(70, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = "4"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.AuthenticationPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationPage"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32354, 1463, true))
        Dim authenticationOptionCombo As Global.Telerik.Web.UI.RadComboBox
        authenticationOptionCombo = Me.__BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationOptionCombo)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33817, 504, true))
        Dim autoPopManualList As Global.System.Web.UI.WebControls.RadioButtonList
        autoPopManualList = Me.__BuildControlAutoPopManualUserID()
        parser.AddParsedSubObject(autoPopManualList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34321, 326, true))
        Dim showDomainsList As Global.System.Web.UI.WebControls.RadioButtonList
        showDomainsList = Me.__BuildControlShowDomainsLoginScreens()
        parser.AddParsedSubObject(showDomainsList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34647, 477, true))
        Dim twoStepList As Global.System.Web.UI.WebControls.RadioButtonList
        twoStepList = Me.__BuildControlTwoStepADAuthentication()
        parser.AddParsedSubObject(twoStepList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35124, 343, true))
        Dim disableResetsList As Global.System.Web.UI.WebControls.RadioButtonList
        disableResetsList = Me.__BuildControlDisableFormsPasswordResets()
        parser.AddParsedSubObject(disableResetsList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35467, 393, true))
        Dim bruteForceBox As Global.System.Web.UI.WebControls.TextBox
        bruteForceBox = Me.__BuildControlBruteForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35860, 1772, true))
        Dim clockDriftBox As Global.System.Web.UI.WebControls.TextBox
        clockDriftBox = Me.__BuildControlTOTPMaxClockDrift()
        parser.AddParsedSubObject(clockDriftBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37632, 289, true))
        Dim timeStepBox As Global.System.Web.UI.WebControls.TextBox
        timeStepBox = Me.__BuildControlTOTPDefaultTimeStep()
        parser.AddParsedSubObject(timeStepBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37921, 738, true))
        Dim lookAheadBox As Global.System.Web.UI.WebControls.TextBox
        lookAheadBox = Me.__BuildControlHOTPLookAheadWindowSize()
        parser.AddParsedSubObject(lookAheadBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38659, 279, true))
        Dim otpDigitsBox As Global.System.Web.UI.WebControls.TextBox
        otpDigitsBox = Me.__BuildControlHOTPDefaultOTPDigits()
        parser.AddParsedSubObject(otpDigitsBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38938, 807, true))
        Dim samlCertificateBox As Global.System.Web.UI.WebControls.TextBox
        samlCertificateBox = Me.__BuildControlSAMLCertificate()
        parser.AddParsedSubObject(samlCertificateBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                "))
        Dim targetUrlBox As Global.System.Web.UI.WebControls.TextBox
        targetUrlBox = Me.__BuildControlSAMLIDPTargetURL()
        parser.AddParsedSubObject(targetUrlBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                "))
        Dim issuerUrlBox As Global.System.Web.UI.WebControls.TextBox
        issuerUrlBox = Me.__BuildControlSAMLIDPIssuerURL()
        parser.AddParsedSubObject(issuerUrlBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39745, 867, true))
        Dim radiusIPBox As Global.System.Web.UI.WebControls.TextBox
        radiusIPBox = Me.__BuildControlRADIUSServerIP()
        parser.AddParsedSubObject(radiusIPBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40612, 374, true))
        Dim radiusPortBox As Global.System.Web.UI.WebControls.TextBox
        radiusPortBox = Me.__BuildControlRADIUSServerPort()
        parser.AddParsedSubObject(radiusPortBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40986, 335, true))
        Dim radiusSecretBox As Global.System.Web.UI.WebControls.TextBox
        radiusSecretBox = Me.__BuildControlRADIUSSecret()
        parser.AddParsedSubObject(radiusSecretBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41321, 339, true))
        Dim radiusRetriesBox As Global.System.Web.UI.WebControls.TextBox
        radiusRetriesBox = Me.__BuildControlRADIUSRetries()
        parser.AddParsedSubObject(radiusRetriesBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41660, 334, true))
        Dim sendTimeoutBox As Global.System.Web.UI.WebControls.TextBox
        sendTimeoutBox = Me.__BuildControlRADIUSSendTimeout()
        parser.AddParsedSubObject(sendTimeoutBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41994, 348, true))
        Dim receiveTimeoutBox As Global.System.Web.UI.WebControls.TextBox
        receiveTimeoutBox = Me.__BuildControlRADIUSReceiveTimeout()
        parser.AddParsedSubObject(receiveTimeoutBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42342, 351, true))
        Dim radiusTtlBox As Global.System.Web.UI.WebControls.TextBox
        radiusTtlBox = Me.__BuildControlRADIUSTTL()
        parser.AddParsedSubObject(radiusTtlBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42693, 597, true))
        Dim autoPopSecurIDList As Global.System.Web.UI.WebControls.RadioButtonList
        autoPopSecurIDList = Me.__BuildControlAutoPopSecurIDUserID()
        parser.AddParsedSubObject(autoPopSecurIDList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SecurID UserID field on the login screen is read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                "))
        Dim securIDReadOnlyList As Global.System.Web.UI.WebControls.RadioButtonList
        securIDReadOnlyList = Me.__BuildControlSecurIDUserIDReadOnly()
        parser.AddParsedSubObject(securIDReadOnlyList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43290, 502, true))
        Dim formsSecurIDList As Global.System.Web.UI.WebControls.RadioButtonList
        formsSecurIDList = Me.__BuildControlFormsSecurIDOnly()
        parser.AddParsedSubObject(formsSecurIDList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43792, 814, true))
        Dim authAnvilUrlBox As Global.System.Web.UI.WebControls.TextBox
        authAnvilUrlBox = Me.__BuildControlAuthAnvilURL()
        parser.AddParsedSubObject(authAnvilUrlBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>"))
        Dim authAnvilSiteBox As Global.System.Web.UI.WebControls.TextBox
        authAnvilSiteBox = Me.__BuildControlAuthAnvilSiteID()
        parser.AddParsedSubObject(authAnvilSiteBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44606, 331, true))
        Dim authAnvilAutoPopList As Global.System.Web.UI.WebControls.RadioButtonList
        authAnvilAutoPopList = Me.__BuildControlAuthAnvilUsernameAutoPop()
        parser.AddParsedSubObject(authAnvilAutoPopList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                "))
        Dim authAnvilReadOnlyList As Global.System.Web.UI.WebControls.RadioButtonList
        authAnvilReadOnlyList = Me.__BuildControlAuthAnvilUsernameReadOnly()
        parser.AddParsedSubObject(authAnvilReadOnlyList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44937, 732, true))
        Dim duoIntegrationKeyBox As Global.System.Web.UI.WebControls.TextBox
        duoIntegrationKeyBox = Me.__BuildControlDuoIntegrationKey()
        parser.AddParsedSubObject(duoIntegrationKeyBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>"))
        Dim duoSecretKeyBox As Global.System.Web.UI.WebControls.TextBox
        duoSecretKeyBox = Me.__BuildControlDuoSecretKey()
        parser.AddParsedSubObject(duoSecretKeyBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim toggleButton As Global.System.Web.UI.WebControls.ImageButton
        toggleButton = Me.__BuildControlToggleDuoSecretKeyButton()
        parser.AddParsedSubObject(toggleButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45669, 273, true))
        Dim duoHostBox As Global.System.Web.UI.WebControls.TextBox
        duoHostBox = Me.__BuildControlDuoAPIHostName()
        parser.AddParsedSubObject(duoHostBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45942, 343, true))
        Dim duoReadOnlyList As Global.System.Web.UI.WebControls.RadioButtonList
        duoReadOnlyList = Me.__BuildControlDuoUsernameReadOnly()
        parser.AddParsedSubObject(duoReadOnlyList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46285, 509, true))
        Dim safeNetAutoPopList As Global.System.Web.UI.WebControls.RadioButtonList
        safeNetAutoPopList = Me.__BuildControlSafeNetUsernameAutoPop()
        parser.AddParsedSubObject(safeNetAutoPopList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SafeNet UserName field on the login screen is read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                "))
        Dim safeNetReadOnlyList As Global.System.Web.UI.WebControls.RadioButtonList
        safeNetReadOnlyList = Me.__BuildControlSafeNetUsernameReadOnly()
        parser.AddParsedSubObject(safeNetReadOnlyList)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46794, 617, true))
        Dim pinLengthBox As Global.System.Web.UI.WebControls.TextBox
        pinLengthBox = Me.__BuildControlTempPinCodeLength()
        parser.AddParsedSubObject(pinLengthBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf & "                        "))
        Dim pinExpiresBox As Global.System.Web.UI.WebControls.TextBox
        pinExpiresBox = Me.__BuildControlTempPinCodeExpires()
        parser.AddParsedSubObject(pinExpiresBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(47411, 658, true))
        Dim scramblePadBox As Global.System.Web.UI.WebControls.TextBox
        scramblePadBox = Me.__BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(scramblePadBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br />                   " & vbCrLf & "" & vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Selected = true
        ctrl.Text = "All Users"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "Only Security Administrators"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control228(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control229()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control230()
        __ctrl.Add(listItem)
    End Sub

End Class
End Namespace
