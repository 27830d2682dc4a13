' Builds the validator controls for a system settings page, each tied by ID to one input for
' heartbeat timeouts, brute-force and one-time-password limits, RADIUS client settings, discovery
' history purging, syslog date format or an encryption key. Each validator builder creates its
' control, stores it in the matching page field, applies the page's stylesheet skin, sets ID,
' target, display mode, pattern and message, then registers it with __PageInspector_SetTraceData
' and returns it. Between the validators, literal builders return the whitespace that sits between
' them in the markup. Regular expression validators let an empty field pass, so the required field
' validators near the end are what reject blank input for the fields they cover.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Format check for the heartbeat ping timeout. The pattern allows an optional plus sign, a
    ''' first digit from 1 to 9, more digits, then an optional dot followed only by zeros. So "5",
    ''' "+12" and "10.00" pass, while "0", "007" and "3.5" fail. The validator requires the match to
    ''' cover the whole value, and it skips the check when the field is empty.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator35() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        ' Storing the instance in the page field lets page code read or change this validator
        ' after the control tree is built.
        Me.RegularExpressionValidator35 = __ctrl
        ' The skin is applied before the explicit assignments below, so those assignments win over
        ' any matching skin values. Moving this call later would let the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator35"
        ' The ID is resolved against a control in the same naming container when validation runs.
        ' Renaming the HBPingTimeout input without updating this string makes validation throw
        ' instead of quietly skipping the field.
        __ctrl.ControlToValidate = "HBPingTimeout"
        ' Display None renders no inline text next to the field, so ErrorMessage, which points the
        ' user to the Hosts tab, is the only text this validator carries.
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Timeout field on the Hosts tab"
        ' Registers the finished control with the page inspector hook before returning it. The
        ' array values are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265062, 315, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a line break plus eight spaces of markup whitespace, placed between two validators.
    ''' It is not stored in any page field and has no behaviour beyond rendering verbatim.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1234() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265377, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same strict positive pattern as the ping timeout, applied to HBOpenPortTimeout, so
    ''' both heartbeat timeouts accept the same inputs, such as "30" or "30.0". Change the two
    ''' patterns together if the accepted form should change.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator36() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator36 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator36"
        __ctrl.ControlToValidate = "HBOpenPortTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Open Port Timeout field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265387, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Two line breaks give a blank line in the page source between the heartbeat validators and
    ''' the next group. Whitespace literals render verbatim, so editing them changes only the source
    ''' layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1235() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265711, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Format check for BruteForceAttempts. RequiredFieldValidator2 targets the same field and
    ''' rejects it when blank, because this validator lets an empty value through. Both validators
    ''' run independently, and each contributes its own message when it fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator39() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator39 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator39"
        __ctrl.ControlToValidate = "BruteForceAttempts"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Brute Force Attempts authentiation setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265723, 317, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace separator between the brute-force validator and the one-time-password validators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1236() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266040, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The strict positive pattern means a clock drift of "0" or "-1" fails here, while "2" and
    ''' "2.0" pass. RequiredFieldValidator25 covers the empty case that this validator skips.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator40() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator40 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator40"
        __ctrl.ControlToValidate = "TOTPMaxClockDrift"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266050, 298, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1237() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266348, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Switches to the looser pattern for TOTPDefaultTimeStep. Because the validator demands that
    ''' the match span the entire value, the field must consist of digits only: "30" and "030" pass,
    ''' while "+30", "30.0" and "-30" fail. RequiredFieldValidator26 handles the blank case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator41() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator41 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator41"
        __ctrl.ControlToValidate = "TOTPDefaultTimeStep"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The \b markers only mark word boundaries; the whole-value requirement comes from the
        ' validator itself rather than from ^ and $ anchors, which this pattern omits.
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266358, 284, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1238() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266642, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for the HOTP look-ahead window, with the same whole-value matching as the
    ''' time step. RequiredFieldValidator27 rejects a blank window size.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator42() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator42 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator42"
        __ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Look Ahead Window setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266652, 296, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1239() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266948, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for the HOTP digit count. "6" passes, but "6 digits" fails, because the
    ''' digits found cover only part of the value. RequiredFieldValidator28 handles blank input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator43() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator43 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator43"
        __ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266958, 292, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Blank-line separator between the one-time-password validators and the RADIUS validators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1240() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267250, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check on the RADIUS server port. It restricts characters, not magnitude, so
    ''' "1812" and "99999" both match the pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator44() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator44 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator44"
        __ctrl.ControlToValidate = "RADIUSServerPort"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Server Port setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267262, 285, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1241() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267547, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for the RADIUS retry count. None of the required field validators built
    ''' here targets RADIUSRetries, so an empty value passes this page's validation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator45() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator45 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator45"
        __ctrl.ControlToValidate = "RADIUSRetries"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Retries setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267557, 278, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1242() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267835, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for the RADIUS send timeout, with the same whole-value matching and the
    ''' same empty-value pass-through as the other RADIUS fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator46() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator46 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator46"
        __ctrl.ControlToValidate = "RADIUSSendTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Send Timeout setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 267845, 287, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1243() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268132, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for the RADIUS receive timeout. Inputs like "5s" or "5.5" fail, because
    ''' the matched digits do not cover the whole value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator47() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator47 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator47"
        __ctrl.ControlToValidate = "RADIUSReceiveTimeout"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Receive Timeout setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268142, 293, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1244() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268435, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Digits-only check for RADIUS TTL, which completes the group of RADIUS fields that use the
    ''' looser pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator48() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator48 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator48"
        __ctrl.ControlToValidate = "RADIUSTTL"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "\b\d+\b"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS TTL setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268445, 270, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1245() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268715, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns to the strict positive pattern for PurgeDiscoveryHistory, so "7" or "7.0" passes and
    ''' "0" fails. This differs from the digits-only RADIUS fields above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator52() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator52 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RegularExpressionValidator52"
        __ctrl.ControlToValidate = "PurgeDiscoveryHistory"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        __ctrl.ErrorMessage = "Please enter a positive integer value for the Purge Discovery Job History setting"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 268725, 313, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Blank-line separator between the format validators and the required field validators that
    ''' follow.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1246() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269038, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fails when the trimmed value of BruteForceAttempts equals InitialValue, which keeps its
    ''' empty default, so blank or whitespace-only input is rejected. Malformed numbers are left to
    ''' RegularExpressionValidator39.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator2"
        __ctrl.ControlToValidate = "BruteForceAttempts"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Brute Force Attempts authentiation is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269050, 225, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1247() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269275, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pairs with RegularExpressionValidator40: this validator rejects a blank TOTPMaxClockDrift,
    ''' and the other rejects malformed or non-positive values. A user who enters nothing sees only
    ''' this message, since the format check passes on empty input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator25() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator25 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator25"
        __ctrl.ControlToValidate = "TOTPMaxClockDrift"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "TOTP Clock Drift is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269285, 207, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1248() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269492, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Presence check for TOTPDefaultTimeStep, completing its pairing with the digits-only
    ''' RegularExpressionValidator41.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator26() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator26 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator26"
        __ctrl.ControlToValidate = "TOTPDefaultTimeStep"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "TOTP Time Step is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269502, 207, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1249() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269709, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Presence check for HOTPLookAheadWindowSize. Together with RegularExpressionValidator42, the
    ''' field must be non-blank and consist of digits only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator27() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator27 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator27"
        __ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "HOTP Look Ahead Window is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269719, 219, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1250() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269938, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Presence check for HOTPDefaultOTPDigits, paired with RegularExpressionValidator43. A
    ''' whitespace-only entry trims to empty and fails here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator28() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator28 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator28"
        __ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "HOTP Number of Digits is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 269948, 215, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1251() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270163, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' SyslogDateFormat gets only a presence check here. Any non-blank text passes this page's
    ''' validation, whatever format it describes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator29() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator29 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator29"
        __ctrl.ControlToValidate = "SyslogDateFormat"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Syslog Date Format is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270173, 208, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1252() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270381, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Only the presence of SelfDestructEncryptionKey is checked. No control built here validates
    ''' the key's length or content, and whitespace-only input counts as blank.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator30() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator30 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RequiredFieldValidator30"
        __ctrl.ControlToValidate = "SelfDestructEncryptionKey"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Self Destruct Message Encryption Key is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 270391, 235, False})
        Return __ctrl
    End Function
End Class
End Namespace
