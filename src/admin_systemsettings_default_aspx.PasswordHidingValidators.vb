' Builds the password, timeout and hiding validators of the system settings page, one function per
' control, along with the whitespace literals placed between them. Every validator builder follows
' the same order: create the control, store it in the page field of the same name, apply the style
' sheet skin, set ID, target input, display mode, message and, where present, the pattern and
' Enabled flag, pass it to __PageInspector_SetTraceData, then return it. Each literal builder
' makes a LiteralControl holding a line break and eight spaces and passes it to the same trace
' call. The page fields are the only state these builders share. They make each validator
' reachable from other members of the class, and the Enabled value set here is only its starting
' value.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the required-field check on VeryPoorComplexity. It starts disabled and shows no
    ''' inline text, so until Enabled becomes True it never blocks a postback. Once enabled, its
    ''' message surfaces only through a ValidationSummary, if the page has one. DebuggerNonUserCode
    ''' makes the debugger step over this function when Just My Code is on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator8() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' A new instance is made on every call, so calling this builder twice yields two distinct
        ' validators.
        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        ' The field is assigned before any property is set, so the field and the returned control
        ' are the same object. A second call would point the field at the newer validator.
        Me.RequiredFieldValidator8 = ctrl

        ' The theme skin is applied before the assignments below, so each value set afterwards
        ' overrides what the skin sets for this control type. Moving this call after them would
        ' let the skin win instead.
        ctrl.ApplyStyleSheetSkin(Me)

        ' The ID must be unique within the naming container; ASP.NET throws when a control with a
        ' duplicate ID is added.
        ctrl.ID = "RequiredFieldValidator8"
        ' Must name an input control in the same naming container; if none exists, ASP.NET throws
        ' an HttpException when the validator checks its properties. The check fails when the
        ' trimmed input equals InitialValue (empty by default), so input made only of spaces also
        ' fails.
        ctrl.ControlToValidate = "VeryPoorComplexity"
        ' With None, no error text is rendered beside the input and no space is reserved for it.
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' A disabled validator is skipped on both client and server, so IsValid stays True for it.
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Very Poor Password Complexity is a required field"

        ' The third and fourth arguments chain through the file: 247998 + 236 = 248234, the first
        ' number passed for the literal built next. Every later pair continues the chain the same
        ' way. The last argument is False for every validator and True for every literal.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 247998, 236, False)

        ' The control is returned without being added to any parent here.
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace that follows RequiredFieldValidator8. It gets no ID and no page field,
    ''' so the returned reference is the only handle to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1176() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' ChrW(13) and ChrW(10) form a CRLF line break. The leading empty string adds nothing, so
        ' the text is 10 characters: two break characters plus eight spaces. It is written to the
        ' response unchanged.
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        ' The 10 here equals the literal's length, and 248234 + 10 = 248244, the first number
        ' passed for RequiredFieldValidator9.
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248234, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the required-field check on WeakComplexity, disabled at first like the other
    ''' complexity checks. RegularExpressionValidator7 targets the same input and also starts
    ''' disabled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator9() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator9 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator9"
        ctrl.ControlToValidate = "WeakComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ' Shown only through a validation summary, because Display is None.
        ctrl.ErrorMessage = "Weak Password Complexity is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248244, 227, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the line break and indentation that follow RequiredFieldValidator9.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1177() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248471, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on AverageComplexity. It rejects empty or all-space
    ''' input only once Enabled is set to True.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator10() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator10 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator10"
        ctrl.ControlToValidate = "AverageComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Average Password Complexity is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248481, 234, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator10; its text is identical
    ''' to that of every other literal builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1178() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248715, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on StrongComplexity, following the same steps as
    ''' the other complexity validators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator11() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator11 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator11"
        ctrl.ControlToValidate = "StrongComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Strong Password Complexity is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248725, 232, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator11.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1179() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248957, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on ExcellentComplexity, the last of the five
    ''' complexity inputs, which run from VeryPoor to Excellent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator12() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator12 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator12"
        ctrl.ControlToValidate = "ExcellentComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Excellent Password Complexity is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 248967, 238, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator12.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1180() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249205, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the required-field check on PasswordMaskingLength. Unlike RequiredFieldValidator8
    ''' through 18, it starts enabled, so an empty or all-space value fails validation on every
    ''' validated postback. It does not check that the value is numeric.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator20() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator20 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator20"
        ctrl.ControlToValidate = "PasswordMaskingLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Assigning True matches the default, but it fixes the starting state after the skin has
        ' been applied.
        ctrl.Enabled = True
        ctrl.ErrorMessage = "Password Masking Length is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249215, 233, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator20.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1181() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249448, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on LengthValue1. Like the HideIn and other
    ''' LengthValue checks after it, this one starts disabled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator13() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator13 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator13"
        ctrl.ControlToValidate = "LengthValue1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ' Shown only through a validation summary, because Display is None.
        ctrl.ErrorMessage = "Password Length 1 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249458, 219, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator13.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1182() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249677, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on HideIn1, the partner input of LengthValue1 in
    ''' the numbered length and hide-in pairs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator14() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator14 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator14"
        ctrl.ControlToValidate = "HideIn1"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 1 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249687, 206, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator14.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1183() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249893, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on LengthValue2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator15() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator15 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator15"
        ctrl.ControlToValidate = "LengthValue2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password Length 2 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 249903, 219, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator15.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1184() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250122, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on HideIn2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator16() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator16 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator16"
        ctrl.ControlToValidate = "HideIn2"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 2 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250132, 206, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator16.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1185() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250338, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on LengthValue3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator17() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator17 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator17"
        ctrl.ControlToValidate = "LengthValue3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Password Length 3 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250348, 219, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator17.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1186() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250567, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled required-field check on HideIn3, the last of the three length and
    ''' hide-in pairs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator18() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator18 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator18"
        ctrl.ControlToValidate = "HideIn3"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Hide In 3 is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250577, 206, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator18.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1187() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250783, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the required-field check on HACheckForImages. No Enabled assignment appears, so it
    ''' keeps the value it has after the skin, True by default, and checks on every validated
    ''' postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidator19() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator

        ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator19 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RequiredFieldValidator19"
        ctrl.ControlToValidate = "HACheckForImages"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "High Availability Image Check is a required field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 250793, 219, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RequiredFieldValidator19.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1188() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251012, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on InactivityTimeout. A RegularExpressionValidator treats empty or
    ''' all-whitespace input as valid, so it only tests non-blank text. It is never disabled here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator1() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator1 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator1"
        ctrl.ControlToValidate = "InactivityTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' The first digit must be 1 to 9, so "30", "+5", "5." and "12.000" match, while "0", "05",
        ' "5.5", "-3", "1,000" and " 5" fail. On the server, .NET's \d also matches non-ASCII
        ' decimal digits after the first character.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251022, 298, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1189() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251320, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on RemoteInactivityTimeout, using the same expression as
    ''' RegularExpressionValidator1: for example, "15" passes, "0" fails and blank input is not
    ''' tested.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator2() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator2 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator2"
        ctrl.ControlToValidate = "RemoteInactivityTimeout"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ' The message is joined across two source lines; at run time it is a single string ending
        ' in "setting".
        ctrl.ErrorMessage = "Please enter a positive integer value for the Allowed IP Ranges Inactivity Time Out" & _
            " setting"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251330, 324, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1190() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251654, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on ScramblePadMinPinLength. It uses the same expression as
    ''' RegularExpressionValidator1, so "4" and "4.0" pass and "0" fails.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator3() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator3 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator3"
        ctrl.ControlToValidate = "ScramblePadMinPinLength"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251664, 309, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1191() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251973, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on AutoClearClipboard. It uses a different expression from
    ''' RegularExpressionValidator1 through 3, shown below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator4() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator4 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator4"
        ctrl.ControlToValidate = "AutoClearClipboard"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ' Here the first digit may be 0, so "0", "007", "0." and "10.00" all match, while "1.5",
        ' "-1" and "+" fail.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 251983, 309, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1192() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252292, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on AutoHidePasswords, with the same zero-allowing expression as
    ''' RegularExpressionValidator4, so "0" passes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator5() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator5 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator5"
        ctrl.ControlToValidate = "AutoHidePasswords"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Set Time field"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252302, 287, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator5.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1193() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252589, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the pattern check on VeryPoorComplexity, the same input as RequiredFieldValidator8,
    ''' and it also starts disabled. Enabling only this one still lets blank input through. Enabling
    ''' only RequiredFieldValidator8 accepts any non-blank text, such as "abc".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator6() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator6 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator6"
        ctrl.ControlToValidate = "VeryPoorComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' Disabled at first, matching its required-field partner on the same input.
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252599, 315, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator6.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1194() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252914, 10, True)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the disabled pattern check on WeakComplexity, the partner of RequiredFieldValidator9.
    ''' With the zero-allowing expression, "0" and "25" pass once it is enabled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRegularExpressionValidator7() As Global.System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As Global.System.Web.UI.WebControls.RegularExpressionValidator

        ctrl = New Global.System.Web.UI.WebControls.RegularExpressionValidator

        Me.RegularExpressionValidator7 = ctrl

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "RegularExpressionValidator7"
        ctrl.ControlToValidate = "WeakComplexity"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 252924, 306, False)

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whitespace literal that follows RegularExpressionValidator7. Its trace numbers,
    ''' 253230 and 10, end the chain of values passed through this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1195() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 253230, 10, True)

        Return ctrl
    End Function

End Class
End Namespace
