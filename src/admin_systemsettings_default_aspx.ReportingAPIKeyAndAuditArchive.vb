' Builds part of the control tree for the system settings administration page: the end of the API
' keys tab, with the password generator and reporting key rows, and the start of the auditing
' archive tab. Each builder creates one control, item or HTML fragment. It stores named controls
' in the matching field inherited from admin_systemsettings_default, then returns the object.
' Container builders add the results to their parent in render order. The literal fragments open
' and close table cells, fieldsets and divs around the server controls, so the markup stays well
' formed only when the children are added in exactly the listed sequence. The builders report what
' they build to __PageInspector_SetTraceData, except the plain ListItem builders.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the link in the password generator key row. Its caption literal comes from
    ''' __BuildControl__control234, and APIKeyPage adds the link just before the fragment that
    ''' closes that row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewPGKeyButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        ' The page field is set before any property, so other page code reaches this same instance
        ' through GenerateNewPGKeyButton.
        Me.GenerateNewPGKeyButton = __ctrl
        ' The skin from the page's style sheet theme is applied first, so the ID and CssClass set
        ' below override any matching skin values instead of being replaced by them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewPGKeyButton"
        ' Both key generation links in this file use the stLink2 style class.
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control234()
        ' The literal is attached through IParserAccessor, the same route used for nested markup
        ' content, so it becomes the link's inner content, which is its visible caption.
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Registers the finished control with the page inspector hook. In this file the last
        ' element is True for LiteralControl fragments and False for server controls and combo
        ' items. The two numbers change from control to control and are passed through as they
        ' stand.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61569, 111, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the password generator row with a warning, then closes its table and fieldset. It
    ''' then opens the Reporting API Key fieldset and ends inside an open table cell that Label5
    ''' fills next. Because this fragment spans two sections, it must stay between the PG key link
    ''' and Label5 in APIKeyPage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                            </fieldset>" & vbCrLf & "    " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Reporting API Key</legend>" & vbCrLf & "                             A Reporting API Key is required for the reports on the screen Administration -> Passwordstate Administration -> Reporting to function, and if you would also like to execute any reports from withing your own external scripting environment.<br /><br />" & vbCrLf & "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61680, 940, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the reporting key text box. Its Text is fixed here, so changing the visible
    ''' wording means changing this assignment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Label
        Dim __ctrl As Label = New Label()
        Me.Label5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62620, 65, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the label cell and opens the cell that receives ReportingAPIKey. Both cells are
    ''' top-aligned with a 35px height so the label and the box line up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62685, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box for the reporting API key. No Text is set here, so it renders empty unless other
    ''' page code fills Me.ReportingAPIKey.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlReportingAPIKey() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.ReportingAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ReportingAPIKey"
        ' Unit takes a Double, and 300.0R with UnitType.Pixel renders as a 300px width in the
        ' style attribute.
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62797, 77, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Only whitespace sits between the text box and the Generate New Key link. The browser
    ''' collapses it to at most a single space, so it mainly keeps the rendered source indented.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62874, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption text for GenerateNewReportingAPIKeyButton, added as that link's only child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63004, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Link beside ReportingAPIKey. It is built the same way as GenerateNewPGKeyButton and differs
    ''' only in field, ID and caption source. No click handler is attached in this builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewReportingAPIKeyButton() As LinkButton
        Dim __ctrl As LinkButton = New LinkButton()
        Me.GenerateNewReportingAPIKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewReportingAPIKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control238()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62916, 121, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the reporting warning, which notes that clearing the key stops the reporting screen. It
    ''' then closes the table, the fieldset and the tab's padding div. It is the last child of
    ''' APIKeyPage, so the tab's markup must end here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf & "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                            </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63037, 475, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the API tab as a RadPageView by building each child and appending it in render
    ''' order. The calls alternate between literal HTML fragments and named controls. Each named
    ''' builder shown in this file also assigns its page field, so ReportingAPIKey, Label5 and both
    ''' links are set once this method returns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKeyPage"
        ' The opening fragment is held in a local only so it is added first. The remaining
        ' children are built inline, inside each AddParsedSubObject call.
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control202()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Child order is render order. Each fragment closes the markup of the control before it
        ' and opens the cell for the next one, so moving a control means moving its surrounding
        ' fragments too. For example, the tail runs Label5, __control236, ReportingAPIKey,
        ' __control237, the reporting link, then __control239, which closes the section.
        __parser.AddParsedSubObject(Me.__BuildControlAllowPreventAuditing())
        __parser.AddParsedSubObject(Me.__BuildControl__control206())
        __parser.AddParsedSubObject(Me.__BuildControlShowAPIToggleAdmins())
        __parser.AddParsedSubObject(Me.__BuildControl__control210())
        __parser.AddParsedSubObject(Me.__BuildControlAnonAPIAllowed())
        __parser.AddParsedSubObject(Me.__BuildControl__control214())
        __parser.AddParsedSubObject(Me.__BuildControlLabel2())
        __parser.AddParsedSubObject(Me.__BuildControl__control215())
        __parser.AddParsedSubObject(Me.__BuildControlAPIKey())
        __parser.AddParsedSubObject(Me.__BuildControl__control216())
        __parser.AddParsedSubObject(Me.__BuildControlGenerateNewKeyButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control218())
        __parser.AddParsedSubObject(Me.__BuildControlPreventAPIKeyQS())
        __parser.AddParsedSubObject(Me.__BuildControl__control222())
        __parser.AddParsedSubObject(Me.__BuildControlImg1())
        __parser.AddParsedSubObject(Me.__BuildControl__control223())
        __parser.AddParsedSubObject(Me.__BuildControlWinAPIAllowed())
        __parser.AddParsedSubObject(Me.__BuildControl__control227())
        __parser.AddParsedSubObject(Me.__BuildControlLabel1())
        __parser.AddParsedSubObject(Me.__BuildControl__control228())
        __parser.AddParsedSubObject(Me.__BuildControlHostsAPIKey())
        __parser.AddParsedSubObject(Me.__BuildControl__control229())
        __parser.AddParsedSubObject(Me.__BuildControlGenerateNewHostsKeyButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control231())
        __parser.AddParsedSubObject(Me.__BuildControlLabel3())
        __parser.AddParsedSubObject(Me.__BuildControl__control232())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordGeneratorAPIKey())
        __parser.AddParsedSubObject(Me.__BuildControl__control233())
        __parser.AddParsedSubObject(Me.__BuildControlGenerateNewPGKeyButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control235())
        __parser.AddParsedSubObject(Me.__BuildControlLabel5())
        __parser.AddParsedSubObject(Me.__BuildControl__control236())
        __parser.AddParsedSubObject(Me.__BuildControlReportingAPIKey())
        __parser.AddParsedSubObject(Me.__BuildControl__control237())
        __parser.AddParsedSubObject(Me.__BuildControlGenerateNewReportingAPIKeyButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control239())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54088, 9446, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Marker comments between the API tab and the Auditing Data tab. They appear in the rendered
    ''' HTML source because they are sent as part of a LiteralControl.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                <!-- End of API Tab -->" & vbCrLf & vbCrLf & "                 <!-- Beginning of Auditing Data Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63534, 119, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the auditing tab with explanatory text, a fieldset and an inner padding div. It leaves
    ''' the markup open just before the row count text box, which is added next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings below for archiving Auditing data into the AuditingArchive table - by keeping the number of rows in the main Auditing table to a reasonable level, will help with performance of the User Interface." & vbCrLf & "                    <br /><br />" & vbCrLf & "                     " & vbCrLf & "                        <fieldset style=""height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Auditing Archive Settings</legend>" & vbCrLf & "                             <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Specify the maximum number of rows you would like to keep in the Auditing table - any quantity of records exceeding this, will be moved to the AuditingArchive table.</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63707, 870, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text box for the maximum number of rows kept in the Auditing table; the fragment after it
    ''' states that 0 disables archiving. As a plain TextBox, its entry is read as a string, and any
    ''' numeric conversion happens wherever AuditArchiveActiveRows.Text is read.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuditArchiveActiveRows() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.AuditArchiveActiveRows = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuditArchiveActiveRows"
        __ctrl.Width = New Unit(325.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64577, 84, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Follows the row count box with the zero-disables note and the heading for the daily API
    ''' archive choice. It ends where AuditArchiveAPI is placed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("&nbsp;(setting to 0 will disable any archiving)" & vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " & vbCrLf & "                            <strong>Archive API Auditing data daily, regardless of the number of 'active' records specified above:</strong>&nbsp;<br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64661, 304, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option. Its Value is the string True, which Boolean.Parse accepts, so the selection can
    ''' be converted back to a Boolean.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.System.Web.UI.WebControls.ListItem
        ' ListItem is not a Control, so unlike the other builders there is no skin to apply and no
        ' trace call.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a list's existing Items collection instead of returning a control, adding Yes before
    ''' No. Because the caller sets a horizontal layout, this order is also the left-to-right order
    ''' on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control243(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control244()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control245()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Yes/No radio list for archiving API auditing data daily. No item is marked selected here, so
    ''' neither button is checked unless other code sets the selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuditArchiveAPI() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.AuditArchiveAPI = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuditArchiveAPI"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The collection is passed in so the helper can fill it in place. This happens after the
        ' skin and ID are applied.
        Me.__BuildControl__control243(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64965, 296, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the radio row and opens nested tables for the archive time. It ends inside an open,
    ''' top-aligned cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                                             " & vbCrLf & "                            " & vbCrLf & "                            <table>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td valign=""middle"">" & vbCrLf & "                                        <strong>Specify what time of data the archiving occurs:</strong><br />" & vbCrLf & "                                        <table>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65261, 596, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of a run of time option builders. Text and Value hold the same zero-padded two-digit
    ''' string, so a selection reads 00 rather than 0. Comparing the strings also gives the same
    ''' order as comparing the numbers, for example 09 before 10.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Unlike the ListItem builders, these items go through ApplyStyleSheetSkin and the trace
        ' call, as the server controls do.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "00"
        __ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66128, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same four steps with 01. Text and Value are kept identical, so a change to one string must
    ''' be made to the other as well.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "01"
        __ctrl.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66234, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "02"
        __ctrl.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66340, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "03"
        __ctrl.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66446, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "04"
        __ctrl.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66552, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "05"
        __ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66658, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "06"
        __ctrl.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66764, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "07"
        __ctrl.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66870, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "08"
        __ctrl.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66976, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "09"
        __ctrl.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67082, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' From 10 onward no padding is needed, yet every item in the run still has exactly two
    ''' characters.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67188, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "11"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67294, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "12"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67400, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "13"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67506, 48, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "14"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67612, 48, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Highest value built in this run. The values step by one from 00, and each builder repeats
    ''' the same steps with a new string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67718, 48, False})
        Return __ctrl
    End Function

End Class
End Namespace
