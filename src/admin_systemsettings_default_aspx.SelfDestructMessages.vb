' Builds part of the admin system-settings page's control tree. Each private function creates one
' control or literal HTML fragment, stores any named control in the matching page field, applies
' the theme skin, sets its properties and registers it through __PageInspector_SetTraceData.
' Container builders such as the ProxyServerPage view call smaller builders in sequence and append
' each result through IParserAccessor.AddParsedSubObject, so call order is render order. The
' literal fragments carry the opening and closing HTML tags around the inputs. Every builder
' creates a new instance, so calling a named builder twice points its page field at the newer
' control.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the XForwardedAddresses text box and stores it in the page field, so the code-behind
    ''' works with the same instance that ProxyServerPage appends near the end of its child list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlXForwardedAddresses() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.XForwardedAddresses = ctrl
        ' The theme skin is applied before the explicit Width, TextMode and Rows assignments, so
        ' those assignments override any value the skin sets for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "XForwardedAddresses"
        ' The box is 1050 pixels wide and 7 rows tall. Rows only takes effect because TextMode is
        ' MultiLine, which renders a textarea rather than a single-line input.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1050.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.Rows = 7
        ' Registration comes after every property is set. Its last flag is False here, as for
        ' every non-literal control in this file, while literal fragments pass True.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231694, 112, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1102() As Global.System.Web.UI.LiteralControl
        ' Closes, in order, a table cell, row, table, inner div, fieldset and outer div. It must
        ' stay the last child appended to ProxyServerPage, or the tab's HTML nesting breaks.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                                 " & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                        " & vbCrLf & "                        </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231806, 316, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the RadPageView for the proxy and syslog tab by alternating literal markup
    ''' fragments with input controls, appending each one right after it is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.ProxyServerPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyServerPage"
        ' AddParsedSubObject appends children in call order, so the order of these
        ' build-and-append pairs is exactly the rendered order. Moving a control without its
        ' neighbouring literals would put it inside the wrong table cell.
        Dim literal1087 As Global.System.Web.UI.LiteralControl = __BuildControl__control1087()
        ' Control implements IParserAccessor.AddParsedSubObject explicitly, so the view must be
        ' accessed through the interface to reach that method.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal1087)
        Dim syslogServerBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlSyslogServer()
        parser.AddParsedSubObject(syslogServerBox)
        Dim literal1088 As Global.System.Web.UI.LiteralControl = __BuildControl__control1088()
        parser.AddParsedSubObject(literal1088)
        Dim syslogServerPortBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlSyslogServerPort()
        parser.AddParsedSubObject(syslogServerPortBox)
        Dim literal1089 As Global.System.Web.UI.LiteralControl = __BuildControl__control1089()
        parser.AddParsedSubObject(literal1089)
        Dim syslogDateFormatBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlSyslogDateFormat()
        parser.AddParsedSubObject(syslogDateFormatBox)
        Dim literal1090 As Global.System.Web.UI.LiteralControl = __BuildControl__control1090()
        parser.AddParsedSubObject(literal1090)
        Dim syslogFormatImageButton As Global.System.Web.UI.WebControls.ImageButton = __BuildControlSyslogFormatButton()
        parser.AddParsedSubObject(syslogFormatImageButton)
        Dim literal1091 As Global.System.Web.UI.LiteralControl = __BuildControl__control1091()
        parser.AddParsedSubObject(literal1091)
        Dim sysLogDateExampleLabel As Global.System.Web.UI.WebControls.Label = __BuildControlSysLogDateExample()
        parser.AddParsedSubObject(sysLogDateExampleLabel)
        Dim literal1092 As Global.System.Web.UI.LiteralControl = __BuildControl__control1092()
        parser.AddParsedSubObject(literal1092)
        Dim syslogUDPList As Global.System.Web.UI.WebControls.RadioButtonList = __BuildControlSyslogUDP()
        parser.AddParsedSubObject(syslogUDPList)
        Dim literal1096 As Global.System.Web.UI.LiteralControl = __BuildControl__control1096()
        parser.AddParsedSubObject(literal1096)
        Dim image17Ctrl As Global.System.Web.UI.WebControls.Image = __BuildControlImage17()
        parser.AddParsedSubObject(image17Ctrl)
        Dim literal1097 As Global.System.Web.UI.LiteralControl = __BuildControl__control1097()
        parser.AddParsedSubObject(literal1097)
        Dim proxyServerBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlProxyServer()
        parser.AddParsedSubObject(proxyServerBox)
        Dim literal1098 As Global.System.Web.UI.LiteralControl = __BuildControl__control1098()
        parser.AddParsedSubObject(literal1098)
        Dim proxyUserNameBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlProxyUserName()
        parser.AddParsedSubObject(proxyUserNameBox)
        Dim literal1099 As Global.System.Web.UI.LiteralControl = __BuildControl__control1099()
        parser.AddParsedSubObject(literal1099)
        Dim proxyPasswordBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlProxyPassword()
        parser.AddParsedSubObject(proxyPasswordBox)
        Dim literal1100 As Global.System.Web.UI.LiteralControl = __BuildControl__control1100()
        parser.AddParsedSubObject(literal1100)
        Dim visibilityImageButton As Global.System.Web.UI.WebControls.ImageButton = __BuildControlVisibilityButton()
        parser.AddParsedSubObject(visibilityImageButton)
        Dim literal1101 As Global.System.Web.UI.LiteralControl = __BuildControl__control1101()
        parser.AddParsedSubObject(literal1101)
        Dim xForwardedAddressesBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlXForwardedAddresses()
        parser.AddParsedSubObject(xForwardedAddressesBox)
        ' Appended last because its markup closes the table, fieldset and divs that earlier
        ' fragments in this view opened.
        Dim literal1102 As Global.System.Web.UI.LiteralControl = __BuildControl__control1102()
        parser.AddParsedSubObject(literal1102)
        ' The container registers only after all its children are attached, whereas leaf controls
        ' register right after their own properties are set.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 222812, 9332, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1103() As Global.System.Web.UI.LiteralControl
        ' Holds only whitespace and two HTML comments, marking the end of the proxy server tab and
        ' the start of the self destruct messages tab, so it renders nothing visible.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Proxy Server Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Self Destruct Messages Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232144, 152, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1104() As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and the first fieldset, with its installation-instructions legend and
        ' explanatory text. That fieldset is closed by the fragment from
        ' __BuildControl__control1108, which therefore has to come after the two download links.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        Please specify settings below as appropriate for the Self Destruct Message Site." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Self Destruct Site Installation Instructions</legend>" & vbCrLf &
            " " & vbCrLf &
            "                            By default, you do not need to install the Self Destruct Message site, as it is accessible as part of an ""embedded"" URL within your main Passwordstate web site i.e. with /selfdestruct appended to the end of your URL." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            If you would however like to install this site separately, in your DMZ as an example, you can use the buttons below for this - all data from the Passwordstate web site is pushed to the Self Destruct site, and the Self Destruct site does not need access back to Passwordstate." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232350, 1055, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1105() As Global.System.Web.UI.LiteralControl
        ' Caption for SelfDestructManualButton. LinkButton converts it into the link's Text.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Self Destruct Install Guide")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233562, 27, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the install-guide LinkButton and stores it in SelfDestructManualButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructManualButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.SelfDestructManualButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructManualButton"
        ctrl.CssClass = "stLink2"
        ' With CausesValidation False, a click posts back without running the page's validators,
        ' so invalid input elsewhere on the settings page cannot block this link.
        ctrl.CausesValidation = False
        ' The script runs in the browser's click handler. The string has no return statement, so
        ' the script's result does not cancel the postback that the LinkButton's href triggers
        ' next.
        ctrl.OnClientClick = "DownloadSelfDestructInstructions();"
        ' LinkButton turns a parsed LiteralControl child into its Text property instead of keeping
        ' it as a child, so the link renders as "Self Destruct Install Guide".
        Dim literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1105()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233405, 201, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1106() As Global.System.Web.UI.LiteralControl
        ' A single-space fragment that separates the two download links on the rendered line.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233606, 1, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1107() As Global.System.Web.UI.LiteralControl
        ' Caption for DownloadSelfDestructButton, converted into its Text the same way as the
        ' guide link's caption.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Download Self Destruct Installer")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233763, 32, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the installer-download LinkButton. It differs from SelfDestructManualButton only in
    ''' ID, caption and client function DownloadSelfDestructInstaller, and likewise skips validation
    ''' and lets the postback continue after the script.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDownloadSelfDestructButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.DownloadSelfDestructButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DownloadSelfDestructButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "DownloadSelfDestructInstaller();"
        Dim literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1107()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233607, 205, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1108() As Global.System.Web.UI.LiteralControl
        ' Closes the installation fieldset, opens the Self Destruct Settings fieldset and ends
        ' with the bold prompt that labels the SelfDestructForcePassphrase list rendered right
        ' after it.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" " & vbCrLf &
            "                             <br /><br />                       " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />                                              " & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">                      " & vbCrLf &
            "                        <legend class=""title"">Self Destruct Settings</legend>" & vbCrLf &
            "                            Please specify the URL for your Self Destruct Message site, and the encryption key to be used so messages can be read.                    " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Enforce the use of Passphrase protection for every Self Destruct Message sent:</strong><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233812, 719, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First item of the force-passphrase list. List items get no trace registration; only controls
    ''' and literals do.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1110() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' The values are the exact strings Boolean.ToString returns, so Boolean.Parse accepts
        ' them, while users see "Yes" or "No". Neither item sets Selected, so the list starts with
        ' SelectedIndex -1 and SelectedValue "" until something selects one.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1111() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the passed collection in place, with Yes at index 0 and No at index 1. Calling it
    ''' twice on the same collection would add a second Yes/No pair, because Add does not check for
    ''' duplicates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1109(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1110()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1111()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the force-passphrase RadioButtonList and stores it in SelfDestructForcePassphrase.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructForcePassphrase() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SelfDestructForcePassphrase = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructForcePassphrase"
        ' Horizontal puts Yes and No on one line instead of the default vertical stack.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The helper receives ctrl.Items itself, so the items go straight into this list after the
        ' skin and layout are set.
        __BuildControl__control1109(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234531, 308, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1112() As Global.System.Web.UI.LiteralControl
        ' Prompt for the SelfDestructSeePhassphrase list that follows it.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                            <strong>Allow users to see the value of Passphrases when composing Self Destruct Messages:</strong><br />" & vbCrLf &
            "                             ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234839, 216, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' A separate "True"/"Yes" item for the second list. Selected is stored on the ListItem, so
    ''' sharing one item between lists would tie their selections together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1114() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1115() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes-then-No order as __BuildControl__control1109, so index 0 means Yes in both lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1113(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1114()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1115()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the list stored in SelfDestructSeePhassphrase. Its ID has the same spelling, so
    ''' posted form keys and FindControl lookups must use "SelfDestructSeePhassphrase" exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructSeePhassphrase() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SelfDestructSeePhassphrase = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructSeePhassphrase"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1113(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235055, 307, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1116() As Global.System.Web.UI.LiteralControl
        ' Prompt for ShowSelfDestructPassword, the third Yes/No list.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                        <strong>Show the 'Send Self Destruct Message' Actions menu item for Password records:</strong><br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235362, 192, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First item of the ShowSelfDestructPassword list, again with value "True" and text "Yes".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1118() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1119() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Third copy of the Yes/No filler, used only by __BuildControlShowSelfDestructPassword.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1117(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1118()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control1119()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the list stored in ShowSelfDestructPassword, with the same horizontal layout and item
    ''' order as the other two lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowSelfDestructPassword() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowSelfDestructPassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowSelfDestructPassword"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control1117(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235554, 293, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1120() As Global.System.Web.UI.LiteralControl
        ' Draws a divider and opens a two-column table. The first row's label cell is 140 px wide,
        ' while the rows opened by __BuildControl__control1122 and __BuildControl__control1124 use
        ' 120 px label cells.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                            <div class=""line"" style=""width: 100%;""></div>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                              <table>" & vbCrLf &
            "                                  <tr>" & vbCrLf &
            "                                    <td style=""height: 25px; width: 140px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235847, 325, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the default-passphrase row, placed in the left table cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Text = "Default Passphrase: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236172, 78, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1121() As Global.System.Web.UI.LiteralControl
        ' Closes the caption cell and opens the value cell that holds
        ' SelfDestructDefaultPassphrase.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236250, 128, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the default passphrase text box. It is 460 px wide like the URL and key boxes,
    ''' single-line, and has no MaxLength, so the browser imposes no length limit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructDefaultPassphrase() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SelfDestructDefaultPassphrase = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructDefaultPassphrase"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236378, 89, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1122() As Global.System.Web.UI.LiteralControl
        ' Explains that this passphrase applies when protection is mandatory and the recipient
        ' contact has none, then closes the row and opens the URL row.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf &
            "                                        If Passphrase protection is mandatory, and no Passphrase is associated with the contact you are sending a message to, then this Passphrase will be used to protect the message.<br /><br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                              <tr>" & vbCrLf &
            "                                    <td style=""height: 25px; width: 120px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236467, 452, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label7"
        ctrl.Text = "Separate Site URL: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236919, 77, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1123() As Global.System.Web.UI.LiteralControl
        ' Closes the caption cell and opens the value cell for SelfDestructURL.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236996, 128, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructURL() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SelfDestructURL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructURL"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength 100 renders as the input's maxlength attribute, so browsers stop input at 100
        ' characters. The text box itself does not trim or reject longer posted values.
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237124, 91, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1124() As Global.System.Web.UI.LiteralControl
        ' Notes that a URL is only needed for a separately installed site, then opens the
        ' encryption-key row, whose cells are 35 px tall instead of 25.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf &
            "                                        You only need to specify a URL here if you have installed the Self Destrict Message web site separate from your main Passwordstate install.<br /><br />" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""height: 35px; width: 120px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237215, 418, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label8"
        ctrl.Text = "Encryption Key: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237633, 74, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1125() As Global.System.Web.UI.LiteralControl
        ' The asterisk is plain markup with the requiredField class. It marks the key as mandatory
        ' visually but does not itself enforce a value.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 35px; vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237707, 164, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the encryption key text box: 460 px wide, single-line, and without MaxLength.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructEncryptionKey() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.SelfDestructEncryptionKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructEncryptionKey"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237871, 85, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1126() As Global.System.Web.UI.LiteralControl
        ' A single space that separates the key box from the Generate New Key link.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237956, 1, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1127() As Global.System.Web.UI.LiteralControl
        ' Caption that LinkButton converts into GenerateNewSelfDestructKeyButton's Text.
        Dim ctrl As New Global.System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 238070, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the GenerateNewSelfDestructKeyButton link. Unlike the two download links it sets no
    ''' OnClientClick, so a click is an immediate postback. CausesValidation False lets that
    ''' postback skip the page's validators.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewSelfDestructKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton()
        Me.GenerateNewSelfDestructKeyButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateNewSelfDestructKeyButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        Dim literal As Global.System.Web.UI.LiteralControl = __BuildControl__control1127()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237957, 146, False})
        Return ctrl
    End Function
End Class
End Namespace
