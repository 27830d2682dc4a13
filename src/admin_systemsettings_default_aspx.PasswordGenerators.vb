' Builds one section of the system-settings admin page: password history comparison, password
' generator policies, bad-password alerts and clipboard clearing. Literal HTML blocks hold the
' headings and layout. Between them sit input controls, and each of these is stored in a page
' field so page code can read and set its value. Each control builder first stores the new control
' in its field, then applies the skin, sets its ID and layout, and finally calls a helper Sub.
' That helper adds list items in a fixed order, and the order sets both the display order and the
' item indexes. Item builders only create items, and the helper Subs are their only callers.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control994() As Global.System.Web.UI.LiteralControl
        ' The text is written to the response unencoded, so the br and strong tags render as
        ' markup. The leading line breaks and spaces only affect whitespace in the HTML source.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "      " & vbCrLf & "                        <strong>Enable the ‘View & Compare History of Changes’ menu option for Password records for users who have the following permissions to the Password List:</strong><br />" & vbCrLf & "                        ")
        ' The trace call receives the new control, Nothing and two fixed numbers. The last Boolean
        ' is True for every literal text block in this class and False for every input control and
        ' combo item.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204352, 269, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control996() As Global.System.Web.UI.WebControls.ListItem
        ' ListItem is not a Control, so unlike the combo items further down, these items get no
        ' skin or trace call. Each item carries only a string Value and display Text.
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' The permission values go "1", "5" and "10" across the View, Modify and Administrator
        ' items. They are strings, so any numeric comparison needs a parse first.
        item.Value = "1"
        item.Text = "View Access"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control997() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "5"
        item.Text = "Modify Access"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control998() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "10"
        item.Text = "Administrator Access"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control995(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Add order fixes both position and index. After this runs, Items(0) is View Access,
        ' Items(1) is Modify Access and Items(2) is Administrator Access, shown left to right.
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control996()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control997()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control998()
        __ctrl.Add(item3)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEnableCompareScreen() As Global.System.Web.UI.WebControls.CheckBoxList
        ' A CheckBoxList lets several permission levels be ticked at once. Ticking Administrator
        ' does not tick the lower levels, because each item's Selected flag is independent.
        Dim ctrl As New Global.System.Web.UI.WebControls.CheckBoxList()
        ' The field is assigned first, so the page member points at this exact instance before any
        ' property is set or any item is added.
        Me.EnableCompareScreen = ctrl
        ' The stylesheet skin is applied before the explicit properties below. Any value set
        ' afterwards, such as RepeatDirection, overrides what the skin supplied.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EnableCompareScreen"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack makes every tick or untick submit the page straight away, instead of
        ' waiting for another control to post.
        ctrl.AutoPostBack = True
        ' The items are added last, into the list's own Items collection, so they sit inside the
        ' configured control.
        Me.__BuildControl__control995(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204621, 404, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control999() As Global.System.Web.UI.LiteralControl
        ' Heading text for the radio list that follows. It uses the same raw-markup output as the
        ' other literal blocks.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the ‘View & Compare History of Changes’ screen for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205025, 188, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1001() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' These three options use consecutive values "1" to "3": show the password fields, mask
        ' them, or hide them. Only one can be chosen, because the list is a RadioButtonList.
        item.Value = "1"
        item.Text = "Show the value of the password fields"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1002() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2"
        item.Text = "Mask the value of the password fields"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1003() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3"
        item.Text = "Hide the password fields altogether"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1000(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' The fixed order gives Items(0) value "1" and Items(2) value "3". So for these three
        ' entries the index is always the value minus one.
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1001()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1002()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1003()
        __ctrl.Add(item3)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCompareScreenPasswordVisibility() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Radio list with single selection for how password fields appear on the compare screen.
        ' SelectedValue is an empty string until an item is selected.
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.CompareScreenPasswordVisibility = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CompareScreenPasswordVisibility"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' This list has no AutoPostBack. A change reaches the server only when some other control
        ' or button posts the page.
        Me.__BuildControl__control1000(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205213, 466, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1004() As Global.System.Web.UI.LiteralControl
        ' Heading text for the Yes/No choice that blocks personal generator policy settings.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205679, 194, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1006() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' The values "True" and "False" match the text Boolean.ToString produces. A selected value
        ' can therefore be passed to Boolean.Parse, or compared with a Boolean converted to a
        ' string.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1007() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1005(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' "Yes" is added first, so Items(0) always holds "True" and Items(1) holds "False". The
        ' same pairing is repeated for every Yes/No list in this class.
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1006()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1007()
        __ctrl.Add(item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPersonalGenerator() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventPersonalGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventPersonalGenerator"
        ' Setting AutoPostBack before RepeatDirection has no effect on the result. Each property
        ' is independent, and the skin was already applied.
        ctrl.AutoPostBack = True
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1005(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205873, 313, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1008() As Global.System.Web.UI.LiteralControl
        ' Heading text for the option that allows Expire Password Now with only View access. It
        ' starts with a single br, unlike the earlier headings that use two.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to use the 'Expire Password Now' menu when they only have View access to the password:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206186, 210, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1010() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' Same "True"/"False" string pair as the other Yes/No lists. The selected value converts
        ' directly to a Boolean.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1011() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1009(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Items(0) is "True" (Yes) and Items(1) is "False" (No).
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1010()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1011()
        __ctrl.Add(item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpireNowViewAccess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ExpireNowViewAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExpireNowViewAccess"
        ' Choosing Yes or No here posts the page back at once.
        ctrl.AutoPostBack = True
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1009(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206396, 308, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1012() As Global.System.Web.UI.LiteralControl
        ' Heading text for automatically ticking the Password Reset and Account Heartbeat boxes on
        ' new records.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>When adding new password records where the Password List is configured for Password Resets, do you want to automatically check the Password Reset and Account Heartbeat checkboxes:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206704, 291, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1014() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' Same "True"/"False" value pair, so the choice reads as a Boolean string.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1015() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1013(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' The Yes item is added before No, which keeps the index order the same as the other
        ' Yes/No lists.
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1014()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1015()
        __ctrl.Add(item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckManagedSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.CheckManagedSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckManagedSettings"
        ' With AutoPostBack on, each change of this choice submits the page straight away.
        ctrl.AutoPostBack = True
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1013(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206995, 309, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1016() As Global.System.Web.UI.LiteralControl
        ' Heading text for the combo box that picks the default policy for the Tools menu
        ' generator.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator on the menu Tools -> Password Generator, select the following Password Generator Policy as the default:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207304, 243, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        ' No items are added in this builder, so the combo box has an empty Items collection after
        ' construction.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordGenerator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DefaultPasswordGenerator"
        ' The Metro skin is set after ApplyStyleSheetSkin, so it overrides any skin the stylesheet
        ' theme supplied for this control.
        ctrl.Skin = "Metro"
        ' The 300-pixel width is the same as the toolbar generator box below, so the two boxes
        ' line up.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ' With CausesValidation False, the postback triggered by changing the selection does not
        ' run page validators. A change is posted even when other fields would fail validation.
        ctrl.CausesValidation = False
        ' MaxHeight limits the height of the drop-down list to 220 pixels. Longer lists scroll
        ' instead of growing.
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The inline style goes through IAttributeAccessor as a raw attribute, so it is rendered
        ' as written. The float left lets the following table sit beside the box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207547, 338, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1017() As Global.System.Web.UI.LiteralControl
        ' This text opens a table, a row and a cell but does not close them. The closing tags come
        ' at the start of the __BuildControl__control1021 text, so the two literals must stay
        ' paired around whatever is rendered between them.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <table style=""padding: 0px; border: 0px; padding-top: 5px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>And prevent users from selecting a different Policy</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207885, 290, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1019() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' "True" and "False" values again, so the lock-policy choice reads as a Boolean string.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1020() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1018(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Items(0) is Yes ("True") and Items(1) is No ("False").
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1019()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1020()
        __ctrl.Add(item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventGeneratorChange() As Global.System.Web.UI.WebControls.RadioButtonList
        ' This radio list sets no AutoPostBack, unlike most of the Yes/No lists here. Its value is
        ' only submitted with a later postback.
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventGeneratorChange = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PreventGeneratorChange"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1018(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 208175, 327, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1021() As Global.System.Web.UI.LiteralControl
        ' The first part closes the table, row and cell opened by __BuildControl__control1017. The
        ' rest adds spacing and the heading for the toolbar generator setting.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                                               " & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator icon in the top right-hand side of the screen, use the following Password Generator settings to generate random passwords:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 208502, 425, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGeneratorToolbar() As Global.Telerik.Web.UI.RadComboBox
        ' This box is set up exactly like DefaultPasswordGenerator: Metro skin, 300 pixels wide, a
        ' 220-pixel drop-down, auto postback, no validation and the same inline style. It is also
        ' left without items.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.DefaultPasswordGeneratorToolbar = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DefaultPasswordGeneratorToolbar"
        ctrl.Skin = "Metro"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBack = True
        ' Turning off validation means changing this box posts back even if other inputs on the
        ' page are invalid.
        ctrl.CausesValidation = False
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 208927, 345, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1022() As Global.System.Web.UI.LiteralControl
        ' Heading text for the bad-password alert rating, preceded by three line breaks.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209272, 215, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1024() As Global.Telerik.Web.UI.RadComboBoxItem
        ' RadComboBoxItem is a control, unlike ListItem, so it gets a stylesheet skin and a trace
        ' call of its own.
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Allow Bad Passwords"
        ' "Allow Bad Passwords" has value "5", which is above every rating value. It is still
        ' added first, so it is displayed at the top of the list.
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 209682, 64, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1025() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Very Poor"
        ' The rating values rise with strength: Very Poor "0", Weak "1", Average "2", Strong "3"
        ' and Excellent "4".
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 209780, 54, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1026() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Weak"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 209868, 49, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1027() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Average"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 209951, 52, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1028() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Strong"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 210037, 51, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1029() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Excellent"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 210122, 54, False})
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1023(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Because "5" is added first, the index and value differ for every rating. The rating with
        ' value n sits at index n + 1. For example, Average is at index 3 with value "2", and
        ' Excellent is at index 5 with value "4".
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1024()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1025()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1026()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1027()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1028()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1029()
        __ctrl.Add(item6)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
        ' This combo box has a fixed list of six items and no AutoPostBack. A new rating is sent
        ' only with a later postback.
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.BadPasswordStrengthIndicator = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BadPasswordStrengthIndicator"
        ctrl.Skin = "Metro"
        ' At 225 pixels it is narrower than the 300-pixel generator boxes. Its style adds only top
        ' padding and no float.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added after the skin and other properties are set, into this box's own Items
        ' collection.
        Me.__BuildControl__control1023(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209487, 775, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1030() As Global.System.Web.UI.LiteralControl
        ' Heading text for the clipboard timer. The literal includes a note on which browsers
        ' support it.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;(this is only possible in older versions of Internet Explorer)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 210262, 269, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoClearClipboard() As Global.System.Web.UI.WebControls.TextBox
        ' A plain TextBox holds the number of seconds as text. Any conversion to a number happens
        ' wherever Text is read.
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.AutoClearClipboard = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoClearClipboard"
        ' MaxLength is rendered as the input's maxlength attribute, so the browser enforces it.
        ' Text that reaches the server is not cut to 100 characters by this property.
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The inline margin is added as a raw style attribute through IAttributeAccessor, next to
        ' the width set through the Width property.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 210531, 121, False})
        Return ctrl
    End Function

End Class
End Namespace
