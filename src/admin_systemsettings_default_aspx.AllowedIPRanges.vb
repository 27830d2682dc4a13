' Builds the controls of the system settings tab that holds the allowed IP ranges. The tab is a
' page view whose children are HTML literal fragments alternating with input controls: the web
' allowed ranges box, the drop-down for the authentication required outside those ranges, the
' remote inactivity timeout, and the API and emergency-access allowed ranges boxes. AllowedIPPage
' is the entry point and calls each builder once, so call order is render order. Each input
' builder stores its new control in the matching page member, which is how the inherited page
' class reaches it. The drop-down's 22 items are built one method per item and appended by a
' single filler method.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Like every builder in this class, it is marked as non-user code, so the debugger steps over
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As System.Web.UI.LiteralControl
        ' The leading line breaks and indentation are part of the rendered output and are emitted
        ' exactly as written. The opening tags close the cell, row and table that hold the
        ' allowed-ranges text box, which AllowedIPPage adds just before this literal. The last
        ' line opens the "Authentication Option" label that the DeniedIPAuthOption drop-down
        ' follows.
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>If the Passwordstate web site is accessed outside of one of the IP Ranges listed above, force the user to authenticate using the following method:</strong>" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Authentication Option:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48455, 498, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item builders 175 through 196 share one shape. Each creates the item and applies the page
    ''' theme skin first, so the Text and Value set afterwards override any skin values. It then
    ''' returns the item unattached; only __BuildControl__control174 adds it to the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is only the label the drop-down shows; Value is the code a selection carries, and
        ' the two are set independently.
        __ctrl.Text = "Deny Access Altogether"
        ' This item is added first, so its list index is 0 and its value is also "0".
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49154, 67, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD Authentication"
        ' Second item, index 1, value "1". For the first five items, position and value still
        ' coincide.
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49255, 69, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Google Authenticator"
        ' Value "2" pairs with value "5" on __BuildControl__control186, whose label is the same
        ' method without the "Manual AD and" prefix.
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49358, 79, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ' "3" pairs with "6" on __BuildControl__control187, and the next item's "4" pairs with "7"
        ' on __BuildControl__control188. For the pairs starting at 2, 3 and 4, the standalone code
        ' is the combined code plus three.
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49471, 85, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49590, 85, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        ' The value jumps to "9" while the position is index 5, so from here on index and value
        ' differ. Code that reads the selection must use the item's Value, not its position.
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49709, 83, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        ' From here on, combined options take a value n and the matching standalone option takes n
        ' + 1: 9/10, 11/12, 13/14, 15/16 and 17/18. This one pairs with "12" on
        ' __BuildControl__control190.
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49826, 84, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Duo Authentication"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49944, 78, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and SafeNet Authentication"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50056, 82, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and One-Time Password"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50172, 77, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RADIUS Authentication"
        ' Value "20" is the last combined option, at index 10. It pairs with "21" on the final
        ' item, __BuildControl__control196.
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50283, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        ' This is the first standalone item: value "5" at index 11.
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50398, 65, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RSA SecurID Authentication"
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50497, 71, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ScramblePad Authentication"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50602, 71, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        ' Value "10" is one above the combined email pin option's "9" in
        ' __BuildControl__control180.
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50707, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50811, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Authentication"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50915, 64, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51013, 68, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        ' Value "18" at index 18 only happens to match; the items on both sides have values that
        ' differ from their indexes.
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51115, 63, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Separate Password"
        ' Value "8" falls between neighbours valued "18" and "19", yet this is the 20th item,
        ' index 19. Any mapping of codes to behaviour must key on the value.
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51212, 62, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        ' Neither "19" nor "8" has an "Manual AD and" counterpart among these items; "0" and "1"
        ' also stand alone.
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51308, 66, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        ' Value "21" is the highest code. Across the 22 items, each value from 0 to 21 appears
        ' exactly once, so a stored value always identifies a single item.
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51408, 67, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the drop-down's item collection: each builder is called and its item appended
    ''' immediately, so the list shows items in exactly this call order. The combined "Manual AD
    ''' and" options come first and the standalone ones after. Reordering these lines changes
    ''' display order and indexes but not values. A new option needs its own builder, a call here,
    ''' and a Value not already used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control174(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control175()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control176()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control177()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control178()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control179()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control180()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control195()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control196()
        __ctrl.Add(__ctrl22)
    End Sub

    ''' <summary>
    ''' Creates the drop-down that picks the authentication required when the site is reached from
    ''' outside the allowed ranges, as the preceding literal's label states.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDeniedIPAuthOption() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        ' The page member is set before any property, so it refers to this exact instance, which
        ' AllowedIPPage then places in the tree.
        Me.DeniedIPAuthOption = __ctrl
        ' The skin is applied before the explicit settings below, so ID, Skin, Width and the
        ' others override theme values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DeniedIPAuthOption"
        __ctrl.Skin = "Metro"
        ' A postback raised by this drop-down does not run page validation.
        __ctrl.CausesValidation = False
        __ctrl.Width = New System.Web.UI.WebControls.Unit(330.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Caps the open list at 300 pixels tall, however many items it holds.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The live Items collection is passed in, so the filler adds items directly to this
        ' drop-down after its own properties are set.
        Me.__BuildControl__control174(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 48953, 2614, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This markup sits between the drop-down and the timeout box. Its label states that the
    ''' timeout is in minutes and applies only to sessions outside the allowed ranges.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Inactivity Time Out for sessions outside the Allowed IP Ranges above (mins)</strong>:" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                           ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51567, 232, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the entry box for the remote inactivity timeout that follows the minutes label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteInactivityTimeout() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.RemoteInactivityTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteInactivityTimeout"
        ' This limits only the length of the entry. The box accepts any characters, so converting
        ' Text to a number is left to the code that reads it.
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(230.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' "0" is shown on first render. On a postback, ASP.NET loads the posted entry over this
        ' default.
        __ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51799, 102, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the table, then the fieldset of the remote-access section, and opens the API section.
    ''' Its final table cell is where the APIAllowedIPRanges box is placed next. Its text says
    ''' requests outside these ranges get status 403.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                             <br />" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">API Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate API below - a HTTP Status Code 403 (Forbidden) will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                            <strong>Note :</strong> Each individual Password List can also have their own specific Allowed IP Ranges by editing the settings for the Password List, and specifying network ranges under the API Key & Settings tab<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51901, 882, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a box for the API allowed ranges, 950 pixels wide and 7 rows tall, with no MaxLength
    ''' set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIAllowedIPRanges() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.APIAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIAllowedIPRanges"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(950.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine renders a textarea, so the entry can span several lines. How the text is split
        ' into ranges is up to the code that reads Text.
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52783, 110, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the API fieldset and opens the emergency-access one. Its text says requests to the
    ''' emergency login page from outside these ranges get a 404.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Emergency Access Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Emergency Access Login page - a HTTP 404 page doesn't exist will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52893, 724, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Configured exactly like APIAllowedIPRanges, differing only in the member it fills and its
    ''' ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmergencyAllowedIPRanges() As System.Web.UI.WebControls.TextBox
        Dim __ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.EmergencyAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmergencyAllowedIPRanges"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(950.0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53617, 116, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This is the last literal of the page view: it closes the emergency-access table and
    ''' fieldset, then a div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53733, 203, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the tab by creating the page view, then adding literals and input controls
    ''' alternately as its children. Each literal opens tables or fieldsets that the next literal
    ''' closes, so the HTML is well formed only in this exact order. A new control has to go between
    ''' the right pair of literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.AllowedIPPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedIPPage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control172()
        ' Children are added through IParserAccessor.AddParsedSubObject, the same hook the markup
        ' parser uses to add content to a control.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox = Me.__BuildControlAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control173()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBox = Me.__BuildControlDeniedIPAuthOption()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control197()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.TextBox = Me.__BuildControlRemoteInactivityTimeout()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control198()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.TextBox = Me.__BuildControlAPIAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control199()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As System.Web.UI.WebControls.TextBox = Me.__BuildControlEmergencyAllowedIPRanges()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 46954, 7004, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This markup renders after the tab's page view. Its HTML comments reach the browser unchanged
    ''' and mark the end of the allowed-IP tab and the start of the API tab.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Allowed IP Address Ranges Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of API Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53958, 130, True})
        Return __ctrl
    End Function

End Class
End Namespace
