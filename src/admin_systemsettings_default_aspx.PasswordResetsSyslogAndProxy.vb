' Builds the Password Reset tab's content and the Syslog, proxy and X-Forwarded-For parts of the
' next tab for the system settings admin page, one control per method. Each builder creates a
' control and stores it in the page field of the same name, so page code can read and set it. It
' then applies the page's stylesheet skin, sets fixed properties, reports the control to
' __PageInspector_SetTraceData and returns it. __BuildControlPasswordResetPage calls its builders
' in a fixed order and appends each result to a Telerik RadPageView. Literal fragments open HTML
' tags that later fragments close, so controls must be added in declaration order for the markup
' to nest.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Value "True" is paired with the "Shared Password Lists" text, so a ticked first box reads
    ''' back as "True" through APREnabled's items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1082() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Shared Password Lists"
        Return item
    End Function

    ''' <summary>
    ''' Value "False" goes with the "Private Password Lists" text; the page sees only these strings,
    ''' never the displayed labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1083() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "Private Password Lists"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two items in a fixed order: index 0 is True/Shared and index 1 is False/Private.
    ''' Code that selects or reads an item by index depends on this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1081(ByVal items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1082()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1083()
        items.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPREnabled() As CheckBoxList
        Dim list As New CheckBoxList()
        APREnabled = list
        ' The skin is applied before the explicit settings below, so ID, layout and postback
        ' values set here take precedence over any skin values.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "APREnabled"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' With AutoPostBack on, ticking or unticking either box submits the page at once and
        ' raises the list's SelectedIndexChanged on the server. The user does not need to press a
        ' save button.
        list.AutoPostBack = True
        ' Passes the list's own Items collection, so the two options are added directly to this
        ' control.
        __BuildControl__control1081(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 221662, 355, False})
        Return list
    End Function

    ''' <summary>
    ''' Ends just after the bold ODAC path heading and its line break, so the ODPNETFolder box added
    ''' next renders under that heading.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1084() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                <br />" & vbCrLf & "                                    " & vbCrLf & "                                 <strong>Path to where you have installed the Oracle Data Access Components (ODAC):</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222017, 282, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlODPNETFolder() As TextBox
        Dim box As New TextBox()
        ODPNETFolder = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ODPNETFolder"
        ' The 255-character limit reaches the browser only as the input's maxlength attribute.
        ' Server code cannot assume the posted text is that short.
        box.MaxLength = 255
        box.Width = New Unit(300.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 222299, 90, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1085() As LiteralControl
        ' Closes the inner div and fieldset opened by earlier fragments, then the tab's outer div.
        ' It must stay the last child of the page view, or later controls would fall outside the
        ' tab's layout.
        Dim literal As New LiteralControl(vbCrLf & "                                 <br />                               " & vbCrLf & "                            </div>" & vbCrLf & "                        </fieldset>" & vbCrLf & "                          " & vbCrLf & "                            <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222389, 255, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        PasswordResetPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "PasswordResetPage"
        ' The order of the AddParsedSubObject calls below is the render order. Literal text and
        ' input controls alternate, so each input sits inside the HTML cell or block that the
        ' literal before it opened.
        Dim introLiteral As LiteralControl = __BuildControl__control1071()
        ' Children are added through IParserAccessor, the same path the page parser uses, which
        ' appends each object to the page view's Controls collection.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        Dim validateList As RadioButtonList = __BuildControlValidateADPasswordsInSync()
        parser.AddParsedSubObject(validateList)
        Dim afterValidateLiteral As LiteralControl = __BuildControl__control1075()
        parser.AddParsedSubObject(afterValidateLiteral)
        Dim actionsList As RadioButtonList = __BuildControlAllowADActions()
        parser.AddParsedSubObject(actionsList)
        Dim afterActionsLiteral As LiteralControl = __BuildControl__control1079()
        parser.AddParsedSubObject(afterActionsLiteral)
        Dim delayBox As TextBox = __BuildControlDelayPasswordResetTasks()
        parser.AddParsedSubObject(delayBox)
        Dim afterDelayLiteral As LiteralControl = __BuildControl__control1080()
        parser.AddParsedSubObject(afterDelayLiteral)
        Dim enabledList As CheckBoxList = __BuildControlAPREnabled()
        parser.AddParsedSubObject(enabledList)
        Dim afterEnabledLiteral As LiteralControl = __BuildControl__control1084()
        parser.AddParsedSubObject(afterEnabledLiteral)
        Dim folderBox As TextBox = __BuildControlODPNETFolder()
        parser.AddParsedSubObject(folderBox)
        Dim closingLiteral As LiteralControl = __BuildControl__control1085()
        parser.AddParsedSubObject(closingLiteral)
        ' Reported only after all twelve children are attached, so the page view passed here
        ' already contains its full subtree.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 218772, 3894, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1086() As LiteralControl
        ' Contains only HTML comments and whitespace. They mark the tab boundary in the page
        ' source and produce nothing visible.
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Password Reset Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222666, 146, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1087() As LiteralControl
        ' Opens a padding div, the Syslog fieldset, the explanatory text and a three-column table.
        ' It leaves the first row's third cell open, so the SyslogServer box that follows lands in
        ' it.
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Syslog Server Details</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & vbCrLf & "                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & vbCrLf & "                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                         <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Syslog Server :" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 222869, 1092, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServer() As TextBox
        Dim box As New TextBox()
        SyslogServer = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SyslogServer"
        ' Host name input limited to 100 characters. The 170-pixel width matches the other inputs
        ' in this table so their left edges line up.
        box.MaxLength = 100
        box.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 223961, 90, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1088() As LiteralControl
        ' Closes the host name row and opens the Port Number row, again leaving the input cell
        ' open.
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Port Number:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 224051, 504, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogServerPort() As TextBox
        Dim box As New TextBox()
        SyslogServerPort = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SyslogServerPort"
        box.MaxLength = 100
        box.Width = New Unit(170.0, UnitType.Pixel)
        ' Pre-filled with 514, the conventional syslog port, on first render. On postback the
        ' submitted text replaces it. This is a plain text box, so nothing here rejects
        ' non-numeric input.
        box.Text = "514"
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 224555, 97, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1089() As LiteralControl
        ' Closes the port row and opens the Date Formatting row.
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr><tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Date Formatting:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 224652, 482, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogDateFormat() As TextBox
        Dim box As New TextBox()
        SyslogDateFormat = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "SyslogDateFormat"
        ' Holds a date format string of at most 50 characters. SysLogDateExample shows a sample of
        ' it, refreshed by SyslogFormatButton.
        box.MaxLength = 50
        box.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 225134, 93, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1090() As LiteralControl
        ' A non-breaking space separates the format box from the refresh icon so they cannot wrap
        ' apart.
        Dim literal As New LiteralControl("&nbsp; " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 225227, 41, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogFormatButton() As ImageButton
        Dim button As New ImageButton()
        SyslogFormatButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SyslogFormatButton"
        button.ImageUrl = "~/images/black-sync-16.png"
        button.ImageAlign = ImageAlign.NotSet
        button.ToolTip = "Click to refresh date format example"
        ' Disabling validation lets the refresh click post back even when other fields on the page
        ' would fail their validators.
        button.CausesValidation = False
        ' Written through IAttributeAccessor, the style is emitted verbatim. The -2px bottom
        ' margin lowers the 16-pixel icon to sit level with the text box.
        CType(button, IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px")
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 225268, 216, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1091() As LiteralControl
        ' Opens a <strong> element that __BuildControl__control1092 closes, so the example label
        ' rendered between them appears in bold.
        Dim literal As New LiteralControl("&nbsp;" & vbCrLf & "                                <br />" & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 225484, 88, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSysLogDateExample() As Label
        ' No Text is set, so the label renders empty until page code fills in the formatted
        ' example.
        Dim exampleLabel As New Label()
        SysLogDateExample = exampleLabel
        exampleLabel.ApplyStyleSheetSkin(Me)
        exampleLabel.ID = "SysLogDateExample"
        Me.__PageInspector_SetTraceData(New Object() {exampleLabel, Nothing, 225572, 61, False})
        Return exampleLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1092() As LiteralControl
        ' Closes the <strong> and the date row, then opens the Protocol row for the SyslogUDP
        ' list.
        Dim literal As New LiteralControl("</strong> " & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>                        <tr>" & vbCrLf & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                Protocol:" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 225633, 509, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1094() As ListItem
        ' UDP carries value "True". Choosing it makes SyslogUDP.SelectedValue equal "True", which
        ' matches the list's name.
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "UDP"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1095() As ListItem
        ' TCP carries value "False". For example, if a user picks TCP and posts, SelectedValue is
        ' "False", meaning "not UDP".
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "TCP"
        Return item
    End Function

    ''' <summary>
    ''' Fixes UDP at index 0 and TCP at index 1. No item is marked selected here, so with nothing
    ''' chosen the list's SelectedValue is an empty string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1093(ByVal items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1094()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1095()
        items.Add(secondItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSyslogUDP() As RadioButtonList
        Dim list As New RadioButtonList()
        SyslogUDP = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyslogUDP"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' The inline style shifts the rendered radio list 8 pixels left; it is written verbatim
        ' into the element's style attribute.
        CType(list, IAttributeAccessor).SetAttribute("style", "margin-left: -8px;")
        __BuildControl__control1093(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 226142, 330, False})
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1096() As LiteralControl
        ' Closes the Syslog table, div and fieldset, then opens the Proxy Server fieldset with its
        ' intro text. Image17 follows as the lead-in to the note.
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                        </div>" & vbCrLf & "                             </fieldset>" & vbCrLf & vbCrLf & "                         <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Proxy Server Details</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                  If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):" & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 226472, 649, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage17() As Global.System.Web.UI.WebControls.Image
        Dim infoImage As New Global.System.Web.UI.WebControls.Image()
        Image17 = infoImage
        infoImage.ApplyStyleSheetSkin(Me)
        infoImage.ID = "Image17"
        infoImage.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the icon's bottom with the bottom of the text line it starts, the note
        ' in the following literal.
        infoImage.ImageAlign = ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {infoImage, Nothing, 227121, 100, False})
        Return infoImage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1097() As LiteralControl
        ' Holds the synchronization note, then opens the proxy table with its first row's input
        ' cell left open for ProxyServer.
        Dim literal As New LiteralControl("&nbsp;Note: If you have the account below stored in a Password List which also allows synchronizing of passwords into Active Directory or local Windows Servers, then the password below will also be updated when a synchronization occurs." & vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            Proxy Server :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 227221, 910, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyServer() As TextBox
        Dim box As New TextBox()
        ProxyServer = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ProxyServer"
        ' Expects "ServerName:PortNumber", as the hint text rendered after it says. Nothing in
        ' this control parses or checks that format.
        box.MaxLength = 100
        box.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 228131, 89, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1098() As LiteralControl
        ' Begins with the format hint, which renders in the same cell right after ProxyServer. It
        ' then closes that row and opens the User Name row.
        Dim literal As New LiteralControl(" Format is ""ServerName:PortNumber""" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            User Name :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 228220, 657, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyUserName() As TextBox
        Dim box As New TextBox()
        ProxyUserName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ProxyUserName"
        ' Optional user name; per the hint that follows, it and the password are needed only when
        ' the proxy requires authentication.
        box.MaxLength = 100
        box.Width = New Unit(170.0, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 228877, 91, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1099() As LiteralControl
        ' Puts the authentication hint beside ProxyUserName, then opens the Password row whose
        ' cell stays open for ProxyPassword.
        Dim literal As New LiteralControl(" Only specify UserName & Password if you need to authenticate" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                            Password :" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 228968, 683, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProxyPassword() As TextBox
        Dim box As New TextBox()
        ProxyPassword = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "ProxyPassword"
        box.MaxLength = 100
        box.Width = New Unit(170.0, UnitType.Pixel)
        ' Password mode renders an input of type password, and ASP.NET does not write the Text
        ' value back into it. After any postback the box comes back empty unless the user types it
        ' again.
        box.TextMode = TextBoxMode.Password
        ' Both the property and the explicit autocomplete="off" attribute ask the browser not to
        ' offer or store entries for this field.
        box.AutoCompleteType = AutoCompleteType.Disabled
        CType(box, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 229651, 158, False})
        Return box
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1100() As LiteralControl
        ' Whitespace only; it keeps ProxyPassword and VisibilityButton in the same table cell.
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 229809, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVisibilityButton() As ImageButton
        Dim button As New ImageButton()
        VisibilityButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "VisibilityButton"
        button.ImageUrl = "~/images/zoomin.png"
        button.ImageAlign = ImageAlign.AbsMiddle
        button.ToolTip = "Click to toggle password visibility"
        ' The S suffix makes 101 a Short, the type TabIndex requires. Keyboard tabbing reaches
        ' this button after any controls with a lower positive index.
        button.TabIndex = 101S
        ' Like the refresh button, toggling visibility skips the page validators, so partly filled
        ' fields elsewhere do not block it.
        button.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 229855, 196, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1101() As LiteralControl
        ' Closes the proxy table, div and fieldset, then opens the X-Forwarded-For fieldset with
        ' its range-format notes. It ends inside an open table row and cell, so whatever is
        ' rendered next is placed in that cell.
        Dim literal As New LiteralControl("&nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                            </div>" & vbCrLf & "                       </fieldset>" & vbCrLf & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">X-Forwarded-For Support</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                                 When Passwordstate adds auditing data to the database, it records the IP Address of the client who initiated an action which triggered the audit event." & vbCrLf & "                                 <br /><br />" & vbCrLf & "                                 Passwordstate supports the ""X-Forwarded-For (XFF) HTTP header field"" for identifying the originating IP address of a client. If you use any form of Load Balancing, Firewalls or Proxy Server caching, you can configure the IP Address(es) of these trusted devices so the correct IP Address of the client is reported, instead of the IP Address of the Load Balancer/Proxy." & vbCrLf & "                                 <br /><br />" & vbCrLf & "                                 <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf & "                                 <strong>Note 2:</strong> Specify one IP Address or range per line<br /><br />" & vbCrLf & vbCrLf & "                                 <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 230051, 1643, True})
        Return literal
    End Function

End Class
End Namespace
