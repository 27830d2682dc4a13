' Builds the controls and static HTML for one stretch of the system settings admin page. That
' stretch holds a password strength combo box, numeric text boxes for the failed-login lockout
' count and the Active Directory error delay, the TOTP and HOTP one-time password settings, and
' the SAML2 settings for the primary and high-availability sites. Each input builder creates a
' fresh control, stores it in the inherited page field of the same name so other page members
' reach that exact instance, applies the theme skin, sets its ID and layout, and returns it. The
' literal fragments carry the labels plus the closing and opening fieldset tags, so they only nest
' correctly when rendered in the same sequence as these builders. List builders fill an items
' collection by calling per-item builders in a fixed order, and that order is the order the
' options appear.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the password strength combo box and binds it to PasswordStrengthComboBox. The
    ''' DebuggerNonUserCode attribute, carried by every builder here, makes the debugger step over
    ''' these methods. This builder adds no items, so the list starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The field and the returned control are the same instance, so any property set later
        ' through either reference changes what renders.
        Me.PasswordStrengthComboBox = ctrl
        ' ApplyStyleSheetSkin applies the theme's stylesheet skin first; the explicit ID, Skin and
        ' sizes assigned afterwards override any values the theme set for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthComboBox"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(307.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack submits the form as soon as the selection changes. CausesValidation False
        ' lets that postback go through even when validators elsewhere on the page would fail on a
        ' half-filled form.
        ctrl.AutoPostBack = True
        ctrl.CausesValidation = False
        ' MaxHeight caps the open drop-down at 220 pixels, so a longer list scrolls instead of
        ' growing.
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Every builder hands its control and a fixed set of values to
        ' __PageInspector_SetTraceData before returning. The last Boolean is True for the literal
        ' fragments and False for the inputs and combo items.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79996, 325, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the lockout count. It opens with two line breaks to separate it from the combo box
    ''' above, and it ends with a line break so BruteForceAttempts renders directly beneath the bold
    ''' prompt.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                         <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80321, 397, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the number of failed logins before an active session is locked out. This
    ''' builder attaches no validator or numeric restriction, so the posted text can be empty or
    ''' non-numeric.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBruteForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.BruteForceAttempts = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BruteForceAttempts"
        ' MaxLength becomes the HTML maxlength attribute, which only limits characters typed in
        ' the browser. A limit of 100 allows far more digits than any integer type holds, so it is
        ' no range check.
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' An empty Text is only the starting state of the new control; a stored setting appears
        ' only if it is assigned after construction.
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80718, 104, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the Active Directory error delay. The prompt states the delay exists so that a
    ''' wrong password and an unknown account cannot be told apart by how quickly the error returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("                                   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                         <strong>In the event of a failed Active Directory Login attempt, delay the returned error message by the number of seconds below - to obfuscate whether the failed login was caused by an unknown account, or incorrect password:</strong> " & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80822, 501, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the delay in seconds before a failed Active Directory login error is returned.
    ''' It is shaped exactly like BruteForceAttempts: 100-character limit, 300 pixels wide, empty
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPauseADLoginError() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PauseADLoginError = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PauseADLoginError"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81323, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts with the note that 0 means no delay, which applies to PauseADLoginError just before
    ''' it. It then closes the failed-login div, fieldset, table cell, row and table, and opens the
    ''' Time-Based One-Time Password fieldset with the clock drift prompt. Because it both closes
    ''' and opens tags, it must render between PauseADLoginError and TOTPMaxClockDrift.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" (Setting to 0 will not cause any delay with returning failed login messages)" & vbCrLf & "                                    </div>" & vbCrLf & "                                </fieldset>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Time-Based One-Time Password Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for TOTP (Time-Based) One-Time Password Authentication below - TOTP can be hardware token or software based.<br /><br />" & vbCrLf & vbCrLf & "                            <strong>Allow hardware tokens to have a maximum Clock Drift of:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81426, 877, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the largest clock drift allowed for hardware tokens; the fragment that follows
    ''' gives the unit as seconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPMaxClockDrift() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.TOTPMaxClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPMaxClockDrift"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82303, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Supplies the "specify in seconds" suffix for the drift box. It then starts the prompt for
    ''' the default time step, which the label says applies to new user accounts.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" specify in seconds" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Specify the default Time Step setting (seconds) which will apply to new user accounts added to Passwordstate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82406, 289, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the default TOTP time step in seconds. The next fragment suggests 30 or 60, but
    ''' nothing here enforces either value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPDefaultTimeStep() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.TOTPDefaultTimeStep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPDefaultTimeStep"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82695, 105, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the 30-or-60 hint, closes the TOTP fieldset, and opens the Counter-Based One-Time
    ''' Password fieldset with the look-ahead window prompt.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Counter-Based One-Time Password Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for HOTP (Counter-Based) One-Time Password Authentication below - HOTP can be hardware token or software based.<br /><br />" & vbCrLf & vbCrLf & "                            <strong>Specify the Look Ahead Window Size for finding a Counter match:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82800, 739, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the HOTP look-ahead window size. Per the trailing label, it is how many
    ''' counters ahead are searched for a match, so a value of 10 lets a code up to ten counter
    ''' steps ahead be found.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.HOTPLookAheadWindowSize = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPLookAheadWindowSize"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83539, 109, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the look-ahead hint after the window box, then starts the prompt for the default number
    ''' of one-time password digits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" Look ahead (x) number of counters to find a match" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Specify the default number of Digits used for the One-Time Password:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83648, 279, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the default digit count of one-time passwords. The hint that follows suggests 6
    ''' or 8, and like the other numeric boxes it accepts any text up to 100 characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.HOTPDefaultOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPDefaultOTPDigits"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83927, 106, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the 6-or-8 hint, closes the HOTP fieldset, and opens the primary site's SAML2 fieldset.
    ''' The NameID prompt notes that the chosen field is also used by the other SAML settings in
    ''' this section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" Generally 6 or 8 digits" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Primary Site's SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for your Primary instance of Passwordstate.<br /><br />                             " & vbCrLf & vbCrLf & "                             <strong>Select which field in Passwordstate you want to compare against the SAML Response's Name Identifier - NameID:</strong> (this is also used for other SAML Settings below as well).<br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84033, 827, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First NameID option. Its Value and Text are the same string, so reading either the selected
    ''' value or the selected text gives UserID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "UserID"
        item.Text = "UserID"
        Return item
    End Function

    ''' <summary>
    ''' Here Value "EmailAddress" differs from the displayed "Email Address". Code that reads
    ''' SelectedValue sees the form without a space, so any comparison must use that string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "EmailAddress"
        item.Text = "Email Address"
        Return item
    End Function

    ''' <summary>
    ''' UserPrincipalName option; Value and Text match, as with UserID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "UserPrincipalName"
        item.Text = "UserPrincipalName"
        Return item
    End Function

    ''' <summary>
    ''' Fills the given collection with UserID, EmailAddress and UserPrincipalName, in that order,
    ''' giving them indexes 0, 1 and 2. Reordering these calls changes what each SelectedIndex
    ''' means. Add does no duplicate check, so calling this twice on one collection lists every
    ''' option twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control340(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim userIdItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control341()
        __ctrl.Add(userIdItem)
        Dim emailItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control342()
        __ctrl.Add(emailItem)
        Dim upnItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control343()
        __ctrl.Add(upnItem)
    End Sub

    ''' <summary>
    ''' Radio list that chooses which user field is matched against the SAML response's NameID. It
    ''' has no AutoPostBack and no preselected item, so SelectedValue stays empty until one is set
    ''' or chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLNameID() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SAMLNameID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLNameID"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passes the list's own Items collection, so the three options belong to this radio list;
        ' they lay out left to right because RepeatDirection is Horizontal.
        Me.__BuildControl__control340(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84860, 420, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label placing the X.509 Certificate prompt on its own line below the NameID radio buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                            <br />" & vbCrLf & "                                                       " & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85280, 266, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Multi-line box for the primary site's X.509 certificate text. It has seven visible rows and
    ''' is 750 pixels wide, and no MaxLength is set on it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLCertificate"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        ' IAttributeAccessor writes a raw style attribute onto the rendered textarea. overflow-y
        ' auto shows a vertical scrollbar only when the pasted certificate runs past seven rows.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85546, 141, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the certificate type combo box that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control345() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85687, 143, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' SHA1 option for the primary certificate type. Unlike the plain NameID ListItems, each
    ''' RadComboBoxItem gets the theme skin and a trace call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 85982, 52, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 86068, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds SHA1 and then SHA256, so SHA1 sits first in the drop-down and SHA256 second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control346(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim sha1Item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control347()
        __ctrl.Add(sha1Item)
        Dim sha256Item As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control348()
        __ctrl.Add(sha256Item)
    End Sub

    ''' <summary>
    ''' Combo box for the primary certificate type, 145 pixels wide. Unlike PasswordStrengthComboBox
    ''' it sets no AutoPostBack, so changing it does not submit the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.SAMLCertType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLCertType"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control346(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85830, 384, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the IDP Target URL box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br /><br />" & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86214, 204, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the identity provider target URL. It allows 1000 characters, ten times the
    ''' limit on the numeric boxes, and is 750 pixels wide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLIDPTargetURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLIDPTargetURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86418, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the IDP Issuer URL box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86521, 174, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the identity provider issuer URL, with the same 1000-character limit and width
    ''' as the target URL box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLIDPIssuerURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLIDPIssuerURL"
        ctrl.MaxLength = 1000
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86695, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Label for the audience restriction. Its note marks the value as mandatory for some
    ''' providers, but this builder adds no required-field validator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86798, 214, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Text box for the SAML audience restriction. It is as wide as the URL boxes but limited to
    ''' 100 characters, so a longer audience value cannot be typed in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLAudienceRestriction = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLAudienceRestriction"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87012, 109, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the primary SAML fieldset and opens the high-availability site's SAML2 fieldset,
    ''' going straight to its certificate prompt. This section has no NameID choice of its own; the
    ''' primary prompt says its NameID field is used by the other SAML settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                     <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">High Availability Site's SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for your High Availability instance of Passwordstate - this is only required if you use a different URL for your High Availability site.<br /><br />" & vbCrLf & "                                                        " & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87121, 843, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Certificate box for the high-availability site. It copies SAMLCertificate's settings:
    ''' multi-line, seven rows, 750 pixels, and a scrollbar that appears only when needed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.HASAMLCertificate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HASAMLCertificate"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87964, 143, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Certificate type label for the high-availability section, matching the primary one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88107, 145, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' SHA1 option for the high-availability certificate type. It is a new instance rather than the
    ''' primary site's item, because a control can belong to only one parent collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88406, 52, False})
        Return item
    End Function
End Class
End Namespace
