Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator30() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator30"
        ctrl.ControlToValidate = "SecurityGroupSyncPause"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the pause between synchronizing Security Groups"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator31() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator31"
        ctrl.ControlToValidate = "PingPacketSize"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Ping Packet Size field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator37() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator37"
        ctrl.ControlToValidate = "OpenTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the establishing a connection to Host field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator38() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator38"
        ctrl.ControlToValidate = "OperationTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the maximum time that any operation can run field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Managed Host Offline Days is a required field - found on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Unmanaged Host Offline Days is a required field - found on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator21() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator21"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Requests is a required field - found on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator22() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator22"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Timeout is a required field - found on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator23() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator23"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Open Port Timeout is a required field - found on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator24() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator24"
        ctrl.ControlToValidate = "PrivatePasswordListTitle"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Private Password List Title is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator32() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator32"
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Managed Host Offline Days field on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator33() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator33"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Unmanaged Host Offline Days field on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator34() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator34"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Requests field on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator35() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator35 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator35"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Timeout field on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator36() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator36 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator36"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Open Port Timeout field on the Hosts tab"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator39() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator39 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator39"
        ctrl.ControlToValidate = "BruteForceAttempts"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Brute Force Attempts authentiation setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator40() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator40 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator40"
        ctrl.ControlToValidate = "TOTPMaxClockDrift"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator41() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator41 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator41"
        ctrl.ControlToValidate = "TOTPDefaultTimeStep"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b0*[1-9]\d*\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator42() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator42 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator42"
        ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Look Ahead Window setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator43() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator43 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator43"
        ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator44() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator44 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator44"
        ctrl.ControlToValidate = "RADIUSServerPort"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Server Port setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator45() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator45 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator45"
        ctrl.ControlToValidate = "RADIUSRetries"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Retries setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator46() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator46 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator46"
        ctrl.ControlToValidate = "RADIUSSendTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Send Timeout setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator47() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator47 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator47"
        ctrl.ControlToValidate = "RADIUSReceiveTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Receive Timeout setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator48() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator48 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator48"
        ctrl.ControlToValidate = "RADIUSTTL"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS TTL setting"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "BruteForceAttempts"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Brute Force Attempts authentiation is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator25() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator25 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator25"
        ctrl.ControlToValidate = "TOTPMaxClockDrift"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "TOTP Clock Drift is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator26() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator26 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator26"
        ctrl.ControlToValidate = "TOTPDefaultTimeStep"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "TOTP Time Step is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator27() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator27 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator27"
        ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "HOTP Look Ahead Window is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator28() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator28"
        ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "HOTP Number of Digits is a required field"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As Global.System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As New Global.System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(67.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenTitleLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.HiddenTitleLogoFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenTitleLogoFileName"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTitleLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.TitleLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLogoChanged"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenDialogLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.HiddenDialogLogoFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenDialogLogoFileName"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.DialogLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogLogoChanged"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenMobileLogoFileName() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.HiddenMobileLogoFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenMobileLogoFileName"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileLogoChanged() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileLogoChanged"
        ctrl.CausesValidation = False
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenUsageTrackingCode() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.HiddenUsageTrackingCode = ctrl
        ctrl.ID = "HiddenUsageTrackingCode"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim ctrl As New Global.Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock2 = ctrl
        DirectCast(ctrl, Global.System.Web.UI.Control).ID = "RadCodeBlock2"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86301, 451, True))
        Return ctrl
    End Function
End Class
End Namespace
