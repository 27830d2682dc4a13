' Builds the closing part of the system settings page's control tree: a validation summary, hidden
' text inputs that carry logo, background and branding state across postbacks, a hidden text area,
' and a script block that starts an Ace code editor. Each control builder creates one control,
' stores it in the matching page field, applies the page's stylesheet skin where the control
' supports it, and sets its ID and properties. It then passes the control and a fixed array to
' __PageInspector_SetTraceData and returns it. The literal builders in between return the
' whitespace and markup between these controls, so the returned controls must be added in this
' order for the HTML to nest correctly.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1253() As System.Web.UI.LiteralControl
        ' The literal holds only spaces and line breaks, rendered verbatim, so it changes the page
        ' source layout and nothing else.
        Dim literal As New System.Web.UI.LiteralControl("                               " & vbCrLf & vbCrLf & "        ")
        ' Every literal builder here passes True as the last array entry, and every control
        ' builder passes False; the other numbers are fixed per control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 270626, 43, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary
        Dim summary As New System.Web.UI.WebControls.ValidationSummary()
        ' The page field is set before any property, so it refers to the same instance the builder
        ' returns and configures.
        ValidationSummary1 = summary
        ' The skin is applied first so that the ID, height and display settings below override any
        ' values the theme skin supplies.
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New System.Web.UI.WebControls.Unit(67.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' With ShowMessageBox on and ShowSummary off, validation errors appear only in a browser
        ' alert box and not inline, so the 67-pixel height has a visible effect only if
        ' ShowSummary is turned back on.
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 270669, 120, False})
        Return summary
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1254() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 270789, 11, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenTitleLogoFileName() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        HiddenTitleLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenTitleLogoFileName"
        ' With CausesValidation off, a postback raised by this box does not run the page's
        ' validators.
        box.CausesValidation = False
        ' The style is written as a raw attribute through IAttributeAccessor. The input is still
        ' rendered and its value still posts back with the form, even though the user cannot see
        ' it.
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 270800, 119, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1255() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 270919, 9, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLogoChanged() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        ' This box follows the same hidden-input pattern as HiddenTitleLogoFileName and forms a
        ' pair with it: one box holds a file name and the other a change marker.
        TitleLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TitleLogoChanged"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 270928, 112, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1256() As System.Web.UI.LiteralControl
        ' The HTML comment inside this literal goes to the browser as part of the markup, so it is
        ' visible in the page source but not on screen.
        Dim literal As New System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Title Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271040, 86, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenDialogLogoFileName() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        ' The dialog logo pair repeats the title logo pattern exactly; only the field, the ID and
        ' the trace numbers differ.
        HiddenDialogLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenDialogLogoFileName"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271126, 120, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1257() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271246, 9, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDialogLogoChanged() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        DialogLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "DialogLogoChanged"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271255, 113, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1258() As System.Web.UI.LiteralControl
        ' The marker comment for the dialog logo is sent to the client, just like the title logo
        ' comment.
        Dim literal As New System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Dialog Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271368, 87, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenMobileLogoFileName() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        ' The mobile logo pair is built the same way, and it also has a marker box followed by a
        ' descriptive HTML comment.
        HiddenMobileLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenMobileLogoFileName"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271455, 120, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1259() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271575, 9, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileLogoChanged() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        MobileLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileLogoChanged"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271584, 113, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1260() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Mobile Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271697, 87, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenBackgroundFileName() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        ' The background pair follows the same pattern; its marker box is named
        ' BackgroundImageChanged rather than following the Logo naming.
        HiddenBackgroundFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenBackgroundFileName"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271784, 120, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1261() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271904, 9, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBackgroundImageChanged() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        BackgroundImageChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "BackgroundImageChanged"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 271913, 118, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1262() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Background in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272031, 86, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrandingImageIndex() As System.Web.UI.WebControls.TextBox
        Dim box As New System.Web.UI.WebControls.TextBox()
        ' This hidden box, unlike the four pairs above, has no partner box and no descriptive
        ' comment after it.
        BrandingImageIndex = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "BrandingImageIndex"
        box.CausesValidation = False
        CType(box, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 272117, 114, False})
        Return box
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1263() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272231, 11, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenUsageTrackingCode() As System.Web.UI.HtmlControls.HtmlTextArea
        ' HtmlTextArea is an HTML control rather than a web control, so no skin is applied and no
        ' CausesValidation setting exists for it.
        Dim area As New System.Web.UI.HtmlControls.HtmlTextArea()
        HiddenUsageTrackingCode = area
        area.ID = "HiddenUsageTrackingCode"
        ' The display:none style hides the text area, but its content still posts back with the
        ' form.
        CType(area, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {area, Nothing, 272242, 88, False})
        Return area
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1264() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272330, 12, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1265() As System.Web.UI.LiteralControl
        ' The script calls the global ace object and jQuery's $ and looks up an element with id
        ' editor. All three must be available before this literal renders; if any is missing, the
        ' first failing statement throws and the rest do not run. Because parseInt of a numeric
        ' literal returns the same number, the editor is fixed at 450 by 1170 pixels. Focusing the
        ' editor sends keystrokes such as Ctrl-S to it, and gotoLine(1) places the cursor on the
        ' first line.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "        <script>" & vbCrLf &
            "            var editor = ace.edit(""editor"");" & vbCrLf &
            "            editor.setShowPrintMargin(false);" & vbCrLf &
            "            editor.getSession().setMode(""ace/mode/powershell""); //PowerShell Script" & vbCrLf &
            vbCrLf &
            "            $(""#editor"").height(parseInt(450));" & vbCrLf &
            "            $(""#editor"").width(parseInt(1170));" & vbCrLf &
            vbCrLf &
            "            //Give the editor focus so we can capture Ctrl-S" & vbCrLf &
            "            editor.focus();" & vbCrLf &
            "            editor.gotoLine(1);" & vbCrLf &
            "        </script>" & vbCrLf &
            "        ")
        ' This entry's second number is much larger than the other literals' because the script
        ' text is far longer.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272398, 451, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        ' The ID is set through a cast to Control, which makes the call resolve to the base
        ' Control property.
        CType(codeBlock, System.Web.UI.Control).ID = "RadCodeBlock2"
        ' The script literal is built here on demand. It is not among the standalone literals
        ' returned to the caller, so it renders only as a child of this code block.
        Dim script As System.Web.UI.LiteralControl = __BuildControl__control1265()
        ' AddParsedSubObject is called once, so the code block's sole child is the script literal,
        ' added the same way parsed markup would be.
        CType(codeBlock, System.Web.UI.IParserAccessor).AddParsedSubObject(script)
        ' The code block's trace data is registered after its child's, because building the child
        ' already registered the script literal inside the call above.
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 272342, 530, False})
        Return codeBlock
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1266() As System.Web.UI.LiteralControl
        ' This literal closes two div elements opened in earlier markup, so dropping it or moving
        ' it before the controls above leaves the page's layout elements unbalanced.
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272872, 44, True})
        Return literal
    End Function
End Class
End Namespace
