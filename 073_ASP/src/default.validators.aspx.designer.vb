Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator20() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator20 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator20"
        ctrl.ControlToValidate = "PasswordMaskingLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = True
        ctrl.ErrorMessage = "Password Masking Length is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator13() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator13 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator13"
        ctrl.ControlToValidate = "LengthValue1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password Length 1 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator14() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator14 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator14"
        ctrl.ControlToValidate = "HideIn1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 1 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator15() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator15 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator15"
        ctrl.ControlToValidate = "LengthValue2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password Length 2 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator16() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator16 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator16"
        ctrl.ControlToValidate = "HideIn2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 2 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator17() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator17 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator17"
        ctrl.ControlToValidate = "LengthValue3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password Length 3 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator18() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator18 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator18"
        ctrl.ControlToValidate = "HideIn3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 3 is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator19() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        RequiredFieldValidator19 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RequiredFieldValidator19"
        ctrl.ControlToValidate = "HACheckForImages"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "High Availability Image Check is a required field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "InactivityTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator2"
        ctrl.ControlToValidate = "RemoteInactivityTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Allowed IP Ranges Inactivity Time Out setting"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator3"
        ctrl.ControlToValidate = "ScramblePadMinPinLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator4"
        ctrl.ControlToValidate = "AutoClearClipboard"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator5"
        ctrl.ControlToValidate = "AutoHidePasswords"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Set Time field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator6"
        ctrl.ControlToValidate = "VeryPoorComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator7() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator7 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator7"
        ctrl.ControlToValidate = "WeakComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator8() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator8 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator8"
        ctrl.ControlToValidate = "AverageComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator9() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator9 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator9"
        ctrl.ControlToValidate = "StrongComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator10() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator10 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator10"
        ctrl.ControlToValidate = "ExcellentComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator18() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator18 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator18"
        ctrl.ControlToValidate = "PasswordMaskingLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = True
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator11() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator11 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator11"
        ctrl.ControlToValidate = "LengthValue1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 1"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator12() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator12 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator12"
        ctrl.ControlToValidate = "HideIn1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 1"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator13() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator13 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator13"
        ctrl.ControlToValidate = "LengthValue2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 2"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator14() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator14 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator14"
        ctrl.ControlToValidate = "HideIn2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 2"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator15() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator15 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator15"
        ctrl.ControlToValidate = "LengthValue3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 3"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator16() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator16 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator16"
        ctrl.ControlToValidate = "HideIn3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 3"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator17() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator17 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator17"
        ctrl.ControlToValidate = "HACheckForImages"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator19() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator19 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator19"
        ctrl.ControlToValidate = "ExcessiveEvents"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator20() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator20 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator20"
        ctrl.ControlToValidate = "ExcessiveMinutes"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator21() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator21"
        ctrl.ControlToValidate = "SyslogServerPort"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator22() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator22"
        ctrl.ControlToValidate = "FailedLoginThresholdCount"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts count"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator23() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator23"
        ctrl.ControlToValidate = "FailedLoginThresholdTime"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts minutes"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator24() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator24"
        ctrl.ControlToValidate = "NodeAnimationCount"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Tree Node Animation count on the Miscellaneous tab"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator25() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator25 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator25"
        ctrl.ControlToValidate = "TempPinCodeLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Length field on the Authentication Options tab"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator26() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator26 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator26"
        ctrl.ControlToValidate = "TempPinCodeExpires"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Expires field on the Authentication Options tab"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator27() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator27 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator27"
        ctrl.ControlToValidate = "MobileBrutForceAttempts"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Mobile Client Brute Force field on the Mobile Access Options tab"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator28() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator28 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator28"
        ctrl.ControlToValidate = "PasswordGenComplianceRetries"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Password Generator Compliance Retries field on the Miscellaneous tab"
        builtControl = ctrl
        Return builtControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator29() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim builtControl As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator29 = ctrl
        ctrl.ApplyStyleSheetSkin(DirectCast(Me, Global.System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator29"
        ctrl.ControlToValidate = "DelayPasswordResetTasks"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Delay Password Reset Tasks field on the Password Reset Options tab"
        builtControl = ctrl
        Return builtControl
    End Function

End Class
End Namespace
