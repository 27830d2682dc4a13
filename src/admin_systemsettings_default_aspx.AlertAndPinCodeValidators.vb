' Builds the numeric-input validators for the admin system settings page, along with the
' whitespace literals that sit between them. Each validator builder creates a
' RegularExpressionValidator and stores it in the page field of the same name. It then applies the
' page's style sheet skin, points the validator at one input by ID, and sets a pattern, a message
' and a display mode. Finally it passes the validator to __PageInspector_SetTraceData and returns
' it. Each LiteralControl builder does the same without the field and the settings, and the page
' fields are the only state the builders share. RegularExpressionValidator skips empty or
' whitespace-only input, so these checks only constrain text that is actually present.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the check on AverageComplexity. It starts disabled, so neither the browser script nor
    ''' server-side validation tests it until something sets Enabled to True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator8() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        ' The field is assigned before any property is set, so the field and the returned
        ' validator are the same instance, and later changes made through the field, such as
        ' toggling Enabled, act on the validator this method returns.
        RegularExpressionValidator8 = ctrl
        ' The skin is applied first so that the ID, target, pattern and message assigned below
        ' override any skin values instead of being overwritten by them.
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator8"
        ' ControlToValidate is an ID resolved in the same naming container when validation runs,
        ' so a missing input with this ID makes the validator throw at that point, not here.
        ctrl.ControlToValidate = "AverageComplexity"
        ' Display None renders no inline text, so the ErrorMessage reaches the user only through
        ' something that gathers the page's validator messages, such as a ValidationSummary, while
        ' a failure still makes the page invalid.
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' The pattern is an optional plus, one digit, more digits, an optional dot, then zeros
        ' only, anchored at both ends: "25", "+25", "025", "25." and "25.000" match, while "25.5",
        ' "-3", "2 5" and "1e3" fail.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        ' The array holds the new control in its first slot, Nothing in its second and three
        ' constants fixed for this builder; it is created on each call, so builders share nothing
        ' through it.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 253240
        traceData(3) = 312
        traceData(4) = False
        ' This call runs after all configuration, so the control it receives already carries its
        ' final ID, target, pattern and message.
        page.__PageInspector_SetTraceData(traceData)
        ' result and ctrl are one reference, so the caller gets exactly the instance held in
        ' RegularExpressionValidator8.
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the whitespace that separates two validators in the markup: a carriage return, a line
    ''' feed and eight spaces, ten characters in all. It gets no ID and is not stored in any page
    ''' field here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1196() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        ' LiteralControl writes its Text exactly as given, with no encoding and no enclosing tag.
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 253552
        traceData(3) = 10
        traceData(4) = True
        ' Literals go through the same trace call as validators; the last slot is True for every
        ' literal in this set and False for every validator.
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the StrongComplexity check with the same pattern and disabled start as the
    ''' AverageComplexity one; each complexity check has its own Enabled flag, so enabling one
    ''' leaves the others off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator9() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator9 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator9"
        ctrl.ControlToValidate = "StrongComplexity"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Trace of "+8.0": [+]? takes the plus, [0-9] takes 8, \d* takes nothing, \.? takes the
        ' dot and [0]* takes 0, so it matches; "8.05" fails at the 5.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 253562
        traceData(3) = 310
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the StrongComplexity and ExcellentComplexity checks; each call creates a
    ''' new instance, so calling the builder twice yields two separate literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1197() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 253872
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Third disabled complexity check, aimed at ExcellentComplexity. No builder here compares the
    ''' three complexity values with one another; each is tested only for its own form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator10() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator10 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator10"
        ctrl.ControlToValidate = "ExcellentComplexity"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Leading zeros are accepted: "007" matches, and so does "0", because [0-9] admits 0 as
        ' the first digit.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 253882
        traceData(3) = 317
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the ExcellentComplexity check; it takes no part in validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1198() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254199
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Unlike the complexity, length and hide-in checks, this one is explicitly enabled, so it
    ''' tests PasswordMaskingLength on every validation pass no matter how those other checks are
    ''' set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator18() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator18 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator18"
        ctrl.ControlToValidate = "PasswordMaskingLength"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' A masking length of "0" or "0.00" passes; only a minus sign, a fraction with a non-zero
        ' digit, or a non-digit character makes the text fail.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' True is also the control's default, but setting it after ApplyStyleSheetSkin means any
        ' Enabled value that the skin supplies is overridden.
        ctrl.Enabled = True
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254209
        traceData(3) = 312
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace following the PasswordMaskingLength check; its Text is fixed at construction and
    ''' nothing here changes it afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1199() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254521
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the LengthValue1 check, which starts disabled and is followed by the HideIn1 check
    ''' below; the same pairing repeats for 2 and 3, and each of the six must be enabled on its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator11() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator11 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator11"
        ctrl.ControlToValidate = "LengthValue1"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' The pattern checks form, not size: "99999999999" matches even though it is beyond the
        ' Int32 range, so passing this check does not guarantee that the text fits in an Integer.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 1"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254531
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the LengthValue1 check; unlike the validator builders, this one applies no
    ''' skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1200() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254829
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Checks HideIn1 with the same zero-accepting pattern as LengthValue1, starting disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator12() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator12 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator12"
        ctrl.ControlToValidate = "HideIn1"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' The validator trims only to test for emptiness, so "   " counts as empty and passes,
        ' while " 5" is not empty and fails, because the pattern allows no spaces.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 1"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 254839
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the HideIn1 and LengthValue2 checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1201() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255124
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the disabled LengthValue2 check, the second of the three length fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator13() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator13 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator13"
        ctrl.ControlToValidate = "LengthValue2"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "12." matches because \.? can take the dot and [0]* can take no zeros, so accepted text
        ' is not always a plain digit string.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255134
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the LengthValue2 check; its ten characters are the same as those of every
    ''' other literal in this set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1202() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255432
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the disabled HideIn2 check, the second of the three hide-in fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator14() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator14 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator14"
        ctrl.ControlToValidate = "HideIn2"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "5abc" fails because $ must come right after the digits, dot and zeros, and the
        ' validator also requires the match to cover the whole text.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255442
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the HideIn2 and LengthValue3 checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1203() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255727
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the disabled LengthValue3 check, the last of the three length fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator15() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator15 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator15"
        ctrl.ControlToValidate = "LengthValue3"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Zero passes here: "0", "+0" and "0.0" all match because the first digit class is [0-9],
        ' unlike the [1-9] form used by the excessive-access, syslog, time, animation and pin-code
        ' checks below.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Password Length 3"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 255737
        traceData(3) = 298
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the LengthValue3 check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1204() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256035
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the disabled HideIn3 check, the last of the six length and hide-in checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator16() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator16 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator16"
        ctrl.ControlToValidate = "HideIn3"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "+3.00" passes because both the plus and zeros after a dot are allowed, while "3,0"
        ' fails because a comma is not in the pattern.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Please enter a positive integer value for Hide In 3"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256045
        traceData(3) = 285
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the HideIn3 and HACheckForImages checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1205() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256330
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' There is no Enabled assignment here, so this check stays enabled by default unless the skin
    ''' applied above sets Enabled otherwise; nothing below overrides a skin value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator17() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator17 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator17"
        ctrl.ControlToValidate = "HACheckForImages"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' This is still the zero-accepting form, so "0" is accepted for HACheckForImages, while
        ' the ExcessiveEvents and ExcessiveMinutes checks that follow reject it.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256340
        traceData(3) = 308
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the HACheckForImages check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1206() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256648
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the ExcessiveEvents check, the first to require 1 to 9 as the leading digit; like
    ''' HACheckForImages, it leaves Enabled to the skin or the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator19() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator19 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator19"
        ctrl.ControlToValidate = "ExcessiveEvents"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Trace of "0": [+]? takes nothing and [1-9] cannot take 0, so the match fails; "10"
        ' passes because only the first digit is restricted, and "05" fails for the same reason as
        ' "0".
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256658
        traceData(3) = 301
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the ExcessiveEvents and ExcessiveMinutes checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1207() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256959
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the ExcessiveMinutes check with the non-zero leading-digit pattern and no Enabled
    ''' assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator20() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator20 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator20"
        ctrl.ControlToValidate = "ExcessiveMinutes"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "1.000" matches, while "0.5" fails twice over: the leading 0 is not in [1-9], and 5 is
        ' not a zero.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 256969
        traceData(3) = 303
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the ExcessiveMinutes check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1208() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257272
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the SyslogServerPort check using the non-zero leading-digit pattern, so a port of "0"
    ''' is rejected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator21() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator21 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator21"
        ctrl.ControlToValidate = "SyslogServerPort"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Only the form is tested: "70000", "+443" and "443.0" all match, because the pattern sets
        ' no upper value and lets a dot and zeros follow the digits.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257282
        traceData(3) = 297
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the SyslogServerPort and FailedLoginThresholdCount checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1209() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257579
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Checks the count half of the failed-login threshold with the [0-9] form, so a count of "0"
    ''' passes while a time of "0" in the next check does not.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator22() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator22 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator22"
        ctrl.ControlToValidate = "FailedLoginThresholdCount"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "0", "+0" and "000" all pass as a count, while "-1" fails on the minus sign.
        ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts count"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257589
        traceData(3) = 309
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the FailedLoginThresholdCount check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1210() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257898
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Checks the time half of the failed-login threshold with the [1-9] form; with no Enabled
    ''' assignment, it follows the skin or the default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator23() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator23 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator23"
        ctrl.ControlToValidate = "FailedLoginThresholdTime"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' Trace of "+0.0": the plus is taken, then [1-9] meets 0 and the match fails; "+30.0"
        ' passes, taking 3, then 0 by \d*, the dot, and 0 by [0]*.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts minutes"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 257908
        traceData(3) = 310
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the FailedLoginThresholdTime and NodeAnimationCount checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1211() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258218
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the NodeAnimationCount check; its message names the Miscellaneous tab because Display
    ''' None shows the text away from the input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator24() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator24 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator24"
        ctrl.ControlToValidate = "NodeAnimationCount"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' The smallest text accepted is "1" or "+1"; a count of zero cannot get past this pattern.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Tree Node Animation count on the Miscellaneous tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258228
        traceData(3) = 325
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace after the NodeAnimationCount check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1212() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258553
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the TempPinCodeLength check; like the next one, its message names the Authentication
    ''' Options tab so the user can find the field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator25() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator25 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator25"
        ctrl.ControlToValidate = "TempPinCodeLength"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' No minimum above 1 and no maximum is imposed: "1" and "500" both match, so any other
        ' limit on pin length is outside this validator.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Length field on the Authentication Options tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258563
        traceData(3) = 339
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between the two temporary pin code checks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1213() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258902
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the TempPinCodeExpires check, the last validator in this set, with the non-zero
    ''' leading-digit pattern.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator26() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim result As System.Web.UI.WebControls.RegularExpressionValidator
        Dim ctrl As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator26 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))
        ctrl.ID = "RegularExpressionValidator26"
        ctrl.ControlToValidate = "TempPinCodeExpires"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ' "0" fails here just as it does for the length field, and since the pattern carries no
        ' unit, "15" is accepted however the field is later read.
        ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        ctrl.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Expires field on the Authentication Options tab"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 258912
        traceData(3) = 341
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' This is the last whitespace literal in the set; like every builder here, it only creates and
    ''' returns the control and never adds it to a parent itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1214() As System.Web.UI.LiteralControl
        Dim result As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 259253
        traceData(3) = 10
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function
End Class
End Namespace
