' Builds one stretch of the system settings page's control tree: the tail of a Check For Updates
' tab and the start of an Email Options tab. Each builder follows the same steps: it creates a
' control, applies the page's stylesheet skin, sets fixed properties, fills any list items through
' a helper that takes the item collection, reports the control to the page inspector trace hook,
' and returns it. Named controls are also assigned to page members so page code can read them.
' CheckUpdatesPage adds its children one by one in render order. The email options markup is split
' across literals that open and close div tags in different pieces, so those literals and the
' inputs between them must keep their sequence.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the last entry of the update-interval combo, "Every 30 Days", whose Value "30" is the
    ''' day count as text; it is the fourth item added by __BuildControl__control497.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control501() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Applying the page's stylesheet skin before setting Text and Value lets these explicit
        ' values take precedence over any skin defaults.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Every 30 Days"
        item.Value = "30"
        ' Passes the finished item, with fixed values, to the page inspector trace hook before
        ' returning it; the same call ends most builders here, while the plain ListItem builders
        ' skip it.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 125086, 59, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the given combo item collection in a fixed order: __BuildControl__control498 through
    ''' __BuildControl__control501. The dropdown lists its choices top to bottom in this order, so
    ''' swapping the calls reorders the options.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control497(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item30 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control498()
        __ctrl.Add(item30)
        Dim item31 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control499()
        __ctrl.Add(item31)
        Dim item32 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control500()
        __ctrl.Add(item32)
        Dim item33 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control501()
        __ctrl.Add(item33)
    End Sub

    ''' <summary>
    ''' Creates the update-check frequency combo and assigns it to the page's CheckForNewUpdates
    ''' member before configuring it, so page code sees the same instance that is placed on
    ''' CheckUpdatesPage.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckForNewUpdates() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.CheckForNewUpdates = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "CheckForNewUpdates"
        combo.Skin = "Metro"
        ' 225.0R is a Double literal, and with UnitType.Pixel the width renders as 225px.
        combo.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes a raw style attribute through IAttributeAccessor rather than a typed property,
        ' giving the combo 10px of top padding.
        CType(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items go into the combo's own Items collection only after the skin and properties are
        ' set.
        Me.__BuildControl__control497(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 124631, 592, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control502() As Global.System.Web.UI.LiteralControl
        ' Static markup between the combo and the radio list: two line breaks and the bold label
        ' for the build-alert audience, ending with a non-breaking space before the list.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Show new build alerts to:</strong>&nbsp;" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125223, 130, True})
        Return literal
    End Function

    ''' <summary>
    ''' Default audience choice, with Value "0". It is preselected, so the page shows this option
    ''' checked unless page code changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control504() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "All Users of Passwordstate"
        Return item
    End Function

    ''' <summary>
    ''' Restricting choice with Value "1"; it is not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control505() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Only Security Administrators"
        Return item
    End Function

    ''' <summary>
    ''' Adds "0" then "1", so the all-users option is index 0 and appears first in the horizontal
    ''' layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control503(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim allUsersItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control504()
        __ctrl.Add(allUsersItem)
        Dim adminsItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control505()
        __ctrl.Add(adminsItem)
    End Sub

    ''' <summary>
    ''' Builds the build-alert audience radio list, assigns it to ShowNewBuildsTo, lays its items
    ''' out horizontally and fills them through __BuildControl__control503.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlShowNewBuildsTo() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowNewBuildsTo = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowNewBuildsTo"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control503(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 125353, 330, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control506() As Global.System.Web.UI.LiteralControl
        ' Ends the update tab's content with two breaks and a closing div tag, so this literal has
        ' to stay the last child added to CheckUpdatesPage for the markup to nest as written.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                 </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125683, 79, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the Check For Updates page view: it creates the view and assigns it to
    ''' CheckUpdatesPage, then builds each child and attaches it immediately, alternating static
    ''' literals with the combo and the radio list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckUpdatesPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        Me.CheckUpdatesPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "CheckUpdatesPage"
        Dim openingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control496()
        Dim updatesCombo As Global.Telerik.Web.UI.RadComboBox
        Dim buildsLiteral As Global.System.Web.UI.LiteralControl
        Dim buildsRadioList As Global.System.Web.UI.WebControls.RadioButtonList
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        ' Children are attached through IParserAccessor.AddParsedSubObject, the entry point markup
        ' parsing uses. The call order here is therefore the order in which the five children
        ' render.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(pageView, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(openingLiteral)
        ' Each child is built just before it is attached; the combo and radio list builders also
        ' set their page members as a side effect.
        updatesCombo = Me.__BuildControlCheckForNewUpdates()
        parser.AddParsedSubObject(updatesCombo)
        buildsLiteral = Me.__BuildControl__control502()
        parser.AddParsedSubObject(buildsLiteral)
        buildsRadioList = Me.__BuildControlShowNewBuildsTo()
        parser.AddParsedSubObject(buildsRadioList)
        closingLiteral = Me.__BuildControl__control506()
        parser.AddParsedSubObject(closingLiteral)
        ' The page view is traced only after all five children are attached.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 123853, 1931, False})
        Return pageView
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control507() As Global.System.Web.UI.LiteralControl
        ' Holds only HTML comments marking the end of the update tab and the start of the email
        ' tab. It renders nothing visible but keeps the boundary readable in the page source.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Check For Updates Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Email Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125784, 132, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control508() As Global.System.Web.UI.LiteralControl
        ' Opens a div padded 10px on every side for the email options, then labels the
        ' failed-login alert question that FailedLoginAttemptsAlert answers.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    <strong>Send email alerts to Security Administrators (who have User Accounts role) for Failed Login Attempts</strong>&nbsp;(Applies to Web Site and Mobile Client authentication attempts):<br />" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125974, 316, True})
        Return literal
    End Function

    ''' <summary>
    ''' Yes option. Its Value is the string "True" rather than "1", unlike the audience list above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control510() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option with Value "False". Together with __BuildControl__control510, the selected value
    ''' is one of the two Boolean text forms, which Boolean.Parse accepts.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control511() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No, so Yes is index 0 and is shown on the left.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control509(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control510()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control511()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the failed-login alert Yes/No list and assigns it to FailedLoginAttemptsAlert.
    ''' Neither item is preselected here, so no choice is checked until a selection is set on the
    ''' list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFailedLoginAttemptsAlert() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.FailedLoginAttemptsAlert = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "FailedLoginAttemptsAlert"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control509(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 126290, 281, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control512() As Global.System.Web.UI.LiteralControl
        ' Closes the failed-login question with breaks and labels the next choice: which sender
        ' address self-destruct emails use.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>With the Self Destruct Message feature, send the self destruct emails via the Email Address of</strong>:<br />" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126571, 221, True})
        Return literal
    End Function

    ''' <summary>
    ''' Value "True" makes the logged-in user the sender.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control514() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "The user who is logged into Passwordstate"
        Return item
    End Function

    ''' <summary>
    ''' Value "False" makes the mailbox settings shown further down the page the sender, per the
    ''' item text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control515() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "The mailbox account settings you see below on this page"
        Return item
    End Function

    ''' <summary>
    ''' Same order as the Yes/No list: the "True" option comes first and sits on the left.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control513(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim loggedInUserItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control514()
        __ctrl.Add(loggedInUserItem)
        Dim mailboxItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control515()
        __ctrl.Add(mailboxItem)
    End Sub

    ''' <summary>
    ''' Builds the sender choice for self-destruct emails, assigns it to SendSelfDestructFromUser
    ''' and lays it out horizontally. No item is preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSendSelfDestructFromUser() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SendSelfDestructFromUser = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "SendSelfDestructFromUser"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control513(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 126792, 372, False})
        Return radioList
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control516() As Global.System.Web.UI.LiteralControl
        ' Introduces the failed-login threshold fields and opens a div with 10px top padding,
        ' which the literal from __BuildControl__control518 closes. Per the label, a count of 0
        ' means every failed attempt sends an email when the alert is set to Yes.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Only send Failed Login Attempt email alerts to Security Administrators if the following conditions are met - set Failed Login Count to 0 to disable</strong> (disabling this option means every failed login attempt will send an email if the setting above is set to Yes):<br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127164, 439, True})
        Return literal
    End Function

    ''' <summary>
    ''' Count half of the failed-login threshold, assigned to FailedLoginThresholdCount.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFailedLoginThresholdCount() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdCount = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FailedLoginThresholdCount"
        ' MaxLength becomes the rendered maxlength attribute, so the browser caps entry at four
        ' characters, which allows 9999 at most for digits. The server does not enforce this
        ' limit, and nothing here restricts the box to digits.
        textBox.MaxLength = 4
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 127603, 100, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control517() As Global.System.Web.UI.LiteralControl
        ' Text joining the two threshold boxes. With 5 and 10 entered, for example, the row reads
        ' "5 Failed Login Attempts, in the past 10 Minute(s)".
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Failed Login Attempts, in the past" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127703, 80, True})
        Return literal
    End Function

    ''' <summary>
    ''' Time window in minutes for the failed-login threshold, assigned to FailedLoginThresholdTime.
    ''' It has the same four-character limit and 30px width as the count box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFailedLoginThresholdTime() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.FailedLoginThresholdTime = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "FailedLoginThresholdTime"
        textBox.MaxLength = 4
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 127783, 99, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control518() As Global.System.Web.UI.LiteralControl
        ' Finishes the failed-login row with "Minute(s)" and the closing tag for the div opened by
        ' __BuildControl__control516. It then labels the excessive-events rule and opens another
        ' padded div, which __BuildControl__control520 closes.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>Alert Security Administrators if there are an excessive number of events (from a single user) for Viewing, Copying or Exporting Passwords. Alert if the following condition is met:</strong><br />" & vbCrLf & "                    <div style=""padding-top: 10px;"">" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127882, 420, True})
        Return literal
    End Function

    ''' <summary>
    ''' Event count for the excessive view, copy or export rule, assigned to ExcessiveEvents and
    ''' limited to four characters like the other threshold boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlExcessiveEvents() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.ExcessiveEvents = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ExcessiveEvents"
        textBox.MaxLength = 4
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 128302, 90, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control519() As Global.System.Web.UI.LiteralControl
        ' Joins the event count and minute boxes. With 50 and 5 entered, the row reads "50 Events
        ' are detected within 5 Minute(s)".
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Events are detected within" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128392, 72, True})
        Return literal
    End Function

    ''' <summary>
    ''' Window in minutes for the excessive-events rule, assigned to ExcessiveMinutes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlExcessiveMinutes() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.ExcessiveMinutes = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ExcessiveMinutes"
        textBox.MaxLength = 4
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(30.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 128464, 91, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl
        ' Closes the excessive-events div, then labels the first access-request combo. That combo
        ' picks extra Security Administrator recipients in addition to the list's own
        ' administrators.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                     Minute(s)" & vbCrLf & "                    </div>" & vbCrLf & "                    " & vbCrLf & "                    <br /><br />" & vbCrLf & "                        " & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, in addition to emailing the request to Password List Administrators, also email it to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128555, 432, True})
        Return literal
    End Function

    ''' <summary>
    ''' "None" choice for extra access-request recipients, with Value "0" and a thumbs-down icon.
    ''' The ImageUrl starts with "~", so it resolves against the application root.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control522() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send To Any"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 129172, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "1" sends to all Security Administrators, shown with a thumbs-up icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control523() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 129306, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "PL" is text, not a number, so this combo's selected value cannot always be parsed as
    ''' an integer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control524() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 129447, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds "0", "1" and "PL" in that order, so the none option is first and is index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control521(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noneItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control522()
        __ctrl.Add(noneItem)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control523()
        __ctrl.Add(allAdminsItem)
        Dim passwordListsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control524()
        __ctrl.Add(passwordListsItem)
    End Sub

    ''' <summary>
    ''' Builds SendAccessRequestsToSecurityAdmins with the same Metro skin, 225px width and top
    ''' padding as the update combo, filled through __BuildControl__control521.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSendAccessRequestsToSecurityAdmins() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.SendAccessRequestsToSecurityAdmins = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SendAccessRequestsToSecurityAdmins"
        combo.Skin = "Metro"
        combo.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control521(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 128987, 642, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control525() As Global.System.Web.UI.LiteralControl
        ' Labels the fallback recipient combo, which is used when a Password List has no
        ' administrators assigned.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>When users 'Request Access' to Passwords or Password Lists, if there are no Administrators assigned to the Password List, email the request to Security Administrators with the following roles:</strong>&nbsp;" & vbCrLf & "                    <br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129629, 355, True})
        Return literal
    End Function

    ''' <summary>
    ''' A separate item object with the same text, icon and Value "1" as the one in the first
    ''' access-request combo. Each combo gets its own items, so changing one does not alter the
    ''' other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control527() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130155, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' Matching "PL" item for the fallback combo, again its own instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control528() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130296, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds only two items. The fallback combo offers no "0" none choice, so its values are limited
    ''' to "1" and "PL".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control526(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control527()
        __ctrl.Add(allAdminsItem)
        Dim passwordListsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control528()
        __ctrl.Add(passwordListsItem)
    End Sub

    ''' <summary>
    ''' Builds SendAccessRequestsTo, styled like the other combos and assigned to its page member
    ''' before its two items are added through __BuildControl__control526.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        Me.SendAccessRequestsTo = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "SendAccessRequestsTo"
        combo.Skin = "Metro"
        combo.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(combo, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control526(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 129984, 494, False})
        Return combo
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control529() As Global.System.Web.UI.LiteralControl
        ' Labels the export alert setting, which asks which Security Administrator role receives
        ' an email when passwords are exported.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Send email alerts to Security Administrators (with the following role) when passwords are exported:</strong>&nbsp;<br />" & vbCrLf & "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130478, 217, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Do Not Send Alerts" choice with Value "0" and the thumbs-down icon. It matches the none
    ''' item of the first access-request combo in value and icon but has its own text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control531() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Send Alerts"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 130874, 108, False})
        Return item
    End Function

End Class
End Namespace
