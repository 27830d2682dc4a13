' Builds the validators that check numeric and required fields on the settings form, plus the runs
' of whitespace text that sit between them. Each builder creates one control, stores it in the
' page field of the same name, applies the page skin, points it at a field by ID, hides its inline
' text, sets its pattern and message, records trace data and returns it. The builders share no
' state beyond those page fields and do not call one another. Some fields get two validators: a
' RequiredFieldValidator that rejects blank input, and a RegularExpressionValidator that lets
' blank input through but checks the format of anything typed.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the format check for MobileBrutForceAttempts. DebuggerNonUserCode makes the debugger
    ''' step over this builder and the others like it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator27() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        ' The field is assigned before the control is configured, and it holds the same object, so
        ' code-behind that reads RegularExpressionValidator27 sees every property set below.
        Me.RegularExpressionValidator27 = ctrl
        ' The skin is applied before the explicit properties so that the values set next override
        ' any the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator27"
        ' ControlToValidate is only an ID string, looked up in the same naming container when
        ' validation runs. If no control carries that ID, the validator throws an HttpException
        ' instead of passing silently.
        ctrl.ControlToValidate = "MobileBrutForceAttempts"
        ' With Display None the validator renders no inline text. ErrorMessage then reaches the
        ' user only through a ValidationSummary, if the page has one.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The whole value must match: an optional plus, a first digit from 1 to 9, more digits,
        ' then an optional dot followed only by zeros. So "5", "+12", "10." and "10.00" pass,
        ' while "0", "007", "1.5" and "-3" fail. Blank input is not checked by a
        ' RegularExpressionValidator.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Mobile Client Brute Force field on the Mobile Access Options tab"
        ' Passes the control, Nothing and three fixed values to the trace hook. The final flag is
        ' False for every validator here and True for every literal.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 259263, 344, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1215() As Global.System.Web.UI.LiteralControl
        ' Plain text made of a line break and eight spaces. It is rendered as-is between the
        ' validators, has no ID, and is not stored in any field.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 259607, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for PasswordGenComplianceRetries. The same pattern rejects "0", so at least one
    ''' retry must be entered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator28() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator28 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator28"
        ctrl.ControlToValidate = "PasswordGenComplianceRetries"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ' The message names the tab where the field lives, because Display None shows nothing
        ' beside the field itself.
        ctrl.ErrorMessage = "Please enter a positive integer value for the Password Generator Compliance Retries field on the Miscellaneous tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 259617, 353, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1216() As Global.System.Web.UI.LiteralControl
        ' Same whitespace text as the other single-line separators, returned fresh on each call so
        ' that no control instance is shared.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 259970, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for DelayPasswordResetTasks. Because a zero delay fails the pattern, "0" is
    ''' refused while "1" and "+1.0" are accepted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator29() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator29"
        ctrl.ControlToValidate = "DelayPasswordResetTasks"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Delay Password Reset Tasks field on the Password Reset Options tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 259980, 346, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1217() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260326, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for SecurityGroupSyncPause. It uses a different pattern from the
    ''' positive-number checks above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator30() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator30 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator30"
        ctrl.ControlToValidate = "SecurityGroupSyncPause"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The validator requires the match to cover the whole value, so this pattern accepts only
        ' plain digit strings. "0", "007" and "45" pass; "+5", "-5", "5.0" and "5 5" fail because
        ' \d+ cannot span the sign, dot or space.
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the pause between synchronizing Security Groups"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260336, 308, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1218() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260644, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for PingPacketSize.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator31() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator31 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator31"
        ctrl.ControlToValidate = "PingPacketSize"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The pattern sets no upper limit on digits, so a value like "99999999999" passes this
        ' check.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Ping Packet Size field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260654, 293, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1219() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260947, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for OpenTimeout. A value that passes may still carry a leading plus or trailing
    ''' dot and zeros, such as "+30.00", so anything reading the field receives that raw text rather
    ''' than a bare integer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator37() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator37 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator37"
        ctrl.ControlToValidate = "OpenTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the establishing a connection to Host field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260957, 307, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1220() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261264, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for OperationTimeout. It uses the positive-number pattern, so a zero or a
    ''' fractional limit such as "2.5" is rejected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator38() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator38 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator38"
        ctrl.ControlToValidate = "OperationTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the maximum time that any operation can run field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261274, 318, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1221() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261592, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for HeaderColumnPadding. Because the pattern rejects "0", padding must be at
    ''' least 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator49() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator49 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator49"
        ctrl.ControlToValidate = "HeaderColumnPadding"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the bottom padding for labels next to the main logo"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261602, 323, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1222() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261925, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for AuditArchiveActiveRows. It uses the digits-only pattern, so "0" passes here
    ''' even though the positive-number checks would reject it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator50() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator50 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator50"
        ctrl.ControlToValidate = "AuditArchiveActiveRows"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the number of active auditing data records to keep"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 261935, 311, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1223() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262246, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Format check for PauseADLoginError with the digits-only pattern: "0" and "010" are accepted,
    ''' "+10" is not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator51() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator51 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator51"
        ctrl.ControlToValidate = "PauseADLoginError"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "\b\d+\b"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed AD Login Pause field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262256, 287, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1224() As Global.System.Web.UI.LiteralControl
        ' The text carries two line breaks, each followed by eight spaces, so one extra blank line
        ' appears before the required-field validators.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262543, 20, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the blank check for ManagedHostOfflineDays, which pairs with
    ''' RegularExpressionValidator32 further down on the same field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator4() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        ' A RequiredFieldValidator fails when the trimmed value equals its InitialValue.
        ' InitialValue is left at its empty default here, so input of only spaces counts as
        ' missing.
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator4"
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' No ValidationExpression is set because this validator tests only for presence; the
        ' format is enforced by the separate regular-expression validator.
        ctrl.ErrorMessage = "Managed Host Offline Days is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262563, 245, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1225() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262808, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank check for UnmanagedHostOfflineDays, paired with RegularExpressionValidator33 for the
    ''' format.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator5() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator5"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Unmanaged Host Offline Days is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 262818, 249, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1226() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263067, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank check for HBPingRequests, paired with RegularExpressionValidator34 for the format.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator21() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator21"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Requests is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263077, 236, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1227() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263313, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank check for HBPingTimeout. No format check on this field is built in this part of the
    ''' class, so only emptiness is tested here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator22() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator22"
        ctrl.ControlToValidate = "HBPingTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Ping Timeout is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263323, 234, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1228() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263557, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank check for HBOpenPortTimeout. As with HBPingTimeout, only emptiness is tested here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator23() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator23"
        ctrl.ControlToValidate = "HBOpenPortTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Heartbeat Open Port Timeout is a required field - found on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263567, 243, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1229() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263810, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank check for PrivatePasswordListTitle, a text field, so any non-blank value passes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator24() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator = New Global.System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator24"
        ctrl.ControlToValidate = "PrivatePasswordListTitle"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' This message, unlike the others, names no tab.
        ctrl.ErrorMessage = "Private Password List Title is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 263820, 225, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1230() As Global.System.Web.UI.LiteralControl
        ' Two line breaks come before the indent here, one more than in the other separators.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264045, 12, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second validator on ManagedHostOfflineDays. With RequiredFieldValidator4, blank input fails
    ''' only the required check, "0" or "abc" fails only this one, and "3" passes both. At most one
    ''' of the two messages appears at a time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator32() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator32 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator32"
        ' The same ID as RequiredFieldValidator4 uses. Both validators must keep pointing at the
        ' same control for the pairing to hold.
        ctrl.ControlToValidate = "ManagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Managed Host Offline Days field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264057, 327, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1231() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264384, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second validator on UnmanagedHostOfflineDays. It rejects "0" and fractions such as "2.5",
    ''' while RequiredFieldValidator5 covers blank input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator33() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator33 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator33"
        ctrl.ControlToValidate = "UnmanagedHostOfflineDays"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Unmanaged Host Offline Days field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264394, 331, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1232() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264725, 10, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second validator on HBPingRequests. It requires at least one request, so "0" is rejected
    ''' while blank input is caught by RequiredFieldValidator21.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator34() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator = New Global.System.Web.UI.WebControls.RegularExpressionValidator()
        Me.RegularExpressionValidator34 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidator34"
        ctrl.ControlToValidate = "HBPingRequests"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Requests field on the Hosts tab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 264735, 317, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1233() As Global.System.Web.UI.LiteralControl
        ' The final separator in this part of the class, identical in text to the other
        ' single-line separators.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 265052, 10, True})
        Return ctrl
    End Function
End Class
End Namespace
