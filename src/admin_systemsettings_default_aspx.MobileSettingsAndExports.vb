' Builds part of the system settings page's control tree: the end of the Mobile Access tab and the
' start of the Password List options tab. Each builder creates one control and, where the page has
' a field of the same name, stores it there. It then applies the page skin, sets fixed properties
' and fills the control's items through a helper that adds them in display order.
' __BuildControlMobileAccessPage assembles the mobile tab by alternating literal HTML with input
' controls, so the order of its AddParsedSubObject calls is the order in which they render.
' Selections come back as strings, such as "4" to "10" for PIN length and "True" or "False" for
' the export permissions.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Fills the MobileTheme item collection with five items; the order of the Add calls is the
        ''' order the drop-down lists them, and whichever item is first sits at index 0.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control709(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(__BuildControl__control710())
            __ctrl.Add(__BuildControl__control711())
            __ctrl.Add(__BuildControl__control712())
            __ctrl.Add(__BuildControl__control713())
            __ctrl.Add(__BuildControl__control714())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlMobileTheme() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            ' The page field is assigned before any property is set, so page code that reads
            ' MobileTheme after the tree is built works with this same instance.
            MobileTheme = ctrl
            ' ApplyStyleSheetSkin runs before ID, Skin and Width are assigned, so these explicit
            ' values override any matching values from the page's stylesheet theme; moving it
            ' below them would let the theme win instead.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileTheme"
            ' Selects the Telerik "Metro" visual skin, which is separate from the ASP.NET theme
            ' skin applied on the line above.
            ctrl.Skin = "Metro"
            ctrl.Width = New Unit(330.0, UnitType.Pixel)
            __BuildControl__control709(ctrl.Items)
            ' Passes the control and fixed position values to the page inspector hook. In every
            ' call in this file the final Boolean is True for literal text and False for server
            ' controls and combo items.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161566, 886, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control715() As LiteralControl
            ' Static markup that separates the theme selector from the PIN length selector; the
            ' three line breaks give each setting its own visual row.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Mobile Access Pin Number for user authentication must be a minimum length of:</strong>&nbsp;<br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162452, 202, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Each PIN length item uses the same string for Text and Value, so the value read back can
        ''' be parsed directly as the minimum length shown to the user.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control717() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "4"
            ctrl.Value = "4"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162810, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control718() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "5"
            ctrl.Value = "5"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162886, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control719() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "6"
            ctrl.Value = "6"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162962, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control720() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "7"
            ctrl.Value = "7"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163038, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control721() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "8"
            ctrl.Value = "8"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163114, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control722() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "9"
            ctrl.Value = "9"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163190, 46, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control723() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "10"
            ctrl.Value = "10"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163266, 48, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds seven items with values 4 to 10 in ascending order, so the minimum PIN length can
        ''' only be chosen from that range. For example, picking the fifth item posts back "8".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control716(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            __ctrl.Add(__BuildControl__control717())
            __ctrl.Add(__BuildControl__control718())
            __ctrl.Add(__BuildControl__control719())
            __ctrl.Add(__BuildControl__control720())
            __ctrl.Add(__BuildControl__control721())
            __ctrl.Add(__BuildControl__control722())
            __ctrl.Add(__BuildControl__control723())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessPinCodeLength() As Telerik.Web.UI.RadComboBox
            Dim ctrl As New Telerik.Web.UI.RadComboBox()
            ' The field assignment comes first, as in the other builders, so
            ' MobileAccessPinCodeLength refers to this combo once the tree exists.
            MobileAccessPinCodeLength = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileAccessPinCodeLength"
            ctrl.Skin = "Metro"
            ' The 45-pixel width only needs to fit labels of one or two digits, from "4" to "10".
            ctrl.Width = New Unit(45.0, UnitType.Pixel)
            ' The items are added after Skin and Width are set, but before the combo is attached
            ' to the page view.
            __BuildControl__control716(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162654, 782, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control724() As LiteralControl
            ' Label markup for the inactivity timeout, which is entered in minutes according to
            ' the caption.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Inactivity Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163436, 168, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMobileTimeout() As TextBox
            Dim ctrl As New TextBox()
            MobileTimeout = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileTimeout"
            ' MaxLength limits typing in the browser's input to 100 characters. The value arrives
            ' on the server as a string, and nothing in this builder restricts it to digits.
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163604, 92, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control725() As LiteralControl
            ' Label for the lockout threshold. The caption describes a number of failed logins,
            ' after which the active session is locked.
            Dim ctrl As New LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                   " & vbCrLf & "                    <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>&nbsp;<br />" & vbCrLf & "                    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163696, 285, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMobileBrutForceAttempts() As TextBox
            Dim ctrl As New TextBox()
            ' The field name is spelled "MobileBrutForceAttempts", and the control ID below uses
            ' the same spelling, so any lookup by ID must match it exactly.
            MobileBrutForceAttempts = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileBrutForceAttempts"
            ctrl.MaxLength = 100
            ctrl.Width = New Unit(170.0, UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163981, 101, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control726() As LiteralControl
            ' Closes the div that wraps the mobile tab's content. It must stay the last child
            ' added to MobileAccessPage, or the rendered markup nests incorrectly.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164082, 82, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessPage() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            MobileAccessPage = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileAccessPage"
            ' The introductory literal is built first because it opens the tab's markup. Every
            ' later child renders inside it, up to the closing literal.
            Dim introLiteral As LiteralControl = __BuildControl__control677()
            ' Casting to IParserAccessor lets children be attached as if they had been parsed from
            ' markup. Each AddParsedSubObject call appends, so this sequence fixes the visual
            ' layout: text, control, text, control, and so on.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(introLiteral)
            parser.AddParsedSubObject(__BuildControlMobileAccessEnabled())
            parser.AddParsedSubObject(__BuildControl__control681())
            parser.AddParsedSubObject(__BuildControlMobileAccessPermissionsDefault())
            parser.AddParsedSubObject(__BuildControl__control685())
            parser.AddParsedSubObject(__BuildControlMobileAuthenticationOption())
            parser.AddParsedSubObject(__BuildControl__control708())
            parser.AddParsedSubObject(__BuildControlMobileTheme())
            parser.AddParsedSubObject(__BuildControl__control715())
            parser.AddParsedSubObject(__BuildControlMobileAccessPinCodeLength())
            parser.AddParsedSubObject(__BuildControl__control724())
            parser.AddParsedSubObject(__BuildControlMobileTimeout())
            parser.AddParsedSubObject(__BuildControl__control725())
            parser.AddParsedSubObject(__BuildControlMobileBrutForceAttempts())
            parser.AddParsedSubObject(__BuildControl__control726())
            ' The page view is traced only after all of its children are attached, so the whole
            ' subtree exists when the hook sees it.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157418, 6768, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control727() As LiteralControl
            ' The HTML comments here are sent to the browser as part of the page source; they mark
            ' where one tab's markup ends and the next begins.
            Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164186, 144, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control728() As LiteralControl
            ' Opens a div with 10-pixel padding for the Password List tab and contains the first
            ' export question; later literals in that tab continue inside it.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164395, 354, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control730() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            ' Marking "Yes" as Selected makes private-list export enabled by default whenever no
            ' stored value changes the selection.
            item.Selected = True
            item.Text = "Yes"
            ' ListItem is not a server control, so it gets no skin application and no trace call,
            ' unlike the combo items.
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control731() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control729(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(__BuildControl__control730())
            __ctrl.Add(__BuildControl__control731())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlExportPrivatePasswordLists() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            ExportPrivatePasswordLists = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportPrivatePasswordLists"
            ' Horizontal repeat places the two radio buttons side by side, right after the bold
            ' question text.
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control729(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164749, 311, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control732() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165060, 199, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control734() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            ' Unlike the private-list item, this one does not set Selected, so the shared-list
            ' question starts with neither option checked unless a value is assigned elsewhere.
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control735() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control733(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(__BuildControl__control734())
            __ctrl.Add(__BuildControl__control735())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlExportSharedPasswordLists() As RadioButtonList
            Dim ctrl As New RadioButtonList()
            ExportSharedPasswordLists = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExportSharedPasswordLists"
            ctrl.RepeatDirection = RepeatDirection.Horizontal
            ' Adds the same True/False pair as the private-list control, so both settings can be
            ' read back the same way, as the string "True" or "False".
            __BuildControl__control733(ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165259, 294, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control736() As LiteralControl
            ' Caption for the code page selector, which applies to both importing and exporting.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165553, 212, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control738() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Use Web Server Default Code Page"
            ' "0" is the only value in this list that is not an encoding name; it stands for the
            ' web server's default. Anything reading this selection has to tell "0" apart from the
            ' named encodings.
            ctrl.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 165958, 77, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control739() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Arabic (864)"
            ' Value holds the encoding name, while Text is the readable label shown in the list.
            ctrl.Value = "IBM864"
            ' The tooltip repeats the encoding name from Value, so users can see the exact code
            ' page while hovering over an item.
            ctrl.ToolTip = "CodePage = IBM864"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166069, 90, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control740() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ' The label shows "ASMO 708" with a space, but the value uses a hyphen, "ASMO-708".
            ' Code should compare Value, not Text.
            ctrl.Text = "Arabic (ASMO 708)"
            ctrl.Value = "ASMO-708"
            ctrl.ToolTip = "CodePage = ASMO-708"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166193, 99, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control741() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Arabic (DOS)"
            ctrl.Value = "DOS-720"
            ctrl.ToolTip = "CodePage = DOS-720"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166326, 92, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control742() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Arabic (ISO)"
            ' The ISO items use lower-case names such as "iso-8859-6", while others, such as
            ' "IBM864", are upper-case. The values keep their case exactly as shown.
            ctrl.Value = "iso-8859-6"
            ctrl.ToolTip = "CodePage = iso-8859-6"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166452, 98, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control743() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ' Items follow the alphabetical order of their labels. For example, "Arabic (ISO)"
            ' comes before "Arabic (Mac)", which comes before "Arabic (Windows)".
            ctrl.Text = "Arabic (Mac)"
            ctrl.Value = "x-mac-arabic"
            ctrl.ToolTip = "CodePage = x-mac-arabic"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166584, 102, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control744() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Arabic (Windows)"
            ctrl.Value = "windows-1256"
            ctrl.ToolTip = "CodePage = windows-1256"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166720, 106, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control745() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.Text = "Baltic (DOS)"
            ' "ibm775" is lower-case here, unlike "IBM864" above. Any comparison against stored
            ' values has to allow for this mixed casing.
            ctrl.Value = "ibm775"
            ctrl.ToolTip = "CodePage = ibm775"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166860, 90, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control746() As Telerik.Web.UI.RadComboBoxItem
            Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
            ctrl.ApplyStyleSheetSkin(Me)
            ' The Baltic items follow the Arabic ones in label order; "Baltic (DOS)" sorts before
            ' "Baltic (ISO)".
            ctrl.Text = "Baltic (ISO)"
            ctrl.Value = "iso-8859-4"
            ctrl.ToolTip = "CodePage = iso-8859-4"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 166984, 98, False})
            Return ctrl
        End Function

    End Class
End Namespace
