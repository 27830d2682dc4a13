' Builds part of the system settings page's control tree: the usage tracking and user acceptance
' policy tab views, the multi-page container that holds every settings tab, the Save and Save &
' Close link buttons, and a set of required-field validators. Each builder creates one control,
' stores it in the page field of the same name, applies the page's stylesheet skin and sets
' properties. Composite builders then call the child builders and append the results through
' IParserAccessor.AddParsedSubObject. LiteralControl builders supply the raw HTML between server
' controls, so a tag opened in one literal is often closed in a later one. The order of the
' AddParsedSubObject calls is therefore the order in which the markup renders.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Assembles the usage tracking tab view as three children in a fixed order: an opening
    ''' literal, the UsageTrackingDIV subtree and a closing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        ' The field is assigned before any configuration, so page code reading UsageTrackingPage
        ' works with the same instance that is placed in the tree.
        UsageTrackingPage = ctrl
        ' The stylesheet skin is applied before ID and other properties are set, so any value
        ' assigned afterwards overrides what the skin supplied.
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "UsageTrackingPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control1146()
        ' AddParsedSubObject appends children in call order, and that order is the render order
        ' inside the page view.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlUsageTrackingDIV())
        parser.AddParsedSubObject(__BuildControl__control1155())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242908, 1425, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1156() As LiteralControl
        ' This text sits between the usage tracking view and the user acceptance policy view in
        ' the multi-page's child sequence, so it renders as the HTML comments marking the boundary
        ' between the two tabs.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244333, 138, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1157() As LiteralControl
        ' This literal opens a div and a table that it does not close; the table is closed in
        ' __BuildControl__control1162 and the div in __BuildControl__control1165. Splitting or
        ' reordering these literals would leave the HTML unbalanced.
        Dim ctrl As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    User Acceptance Policies can be applied globally to all Users of Passwordstate. Please specify appropriate options below:" & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"" border = ""0"">" & vbCrLf & "                    <tr>" & vbCrLf & "                    <td style=""width: 350px;"">" & vbCrLf & "                        User Acceptance Policy Option<span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244520, 528, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1159() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        ' Text is what the user sees in the dropdown, while Value ("No Policy") is the string
        ' server code reads for the chosen option.
        ctrl.Text = "No Policy Required"
        ctrl.Value = "No Policy"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245191, 71, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1160() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        ctrl.Text = "Yes - Mandatory for Each New Session"
        ctrl.Value = "Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245292, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1161() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Telerik.Web.UI.RadComboBoxItem()
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        ctrl.Text = "Yes - Acceptance Required"
        ctrl.Value = "Acceptance"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245411, 79, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the combo's item collection in display order: "No Policy", "Mandatory", "Acceptance".
    ''' Swapping the Add calls changes the dropdown order and the item indexes, but not the values.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1158(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noPolicyItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1159()
        __ctrl.Add(noPolicyItem)
        Dim mandatoryItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1160()
        __ctrl.Add(mandatoryItem)
        Dim acceptanceItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1161()
        __ctrl.Add(acceptanceItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPComboBox() As Telerik.Web.UI.RadComboBox
        Dim ctrl As New Telerik.Web.UI.RadComboBox()
        ' The combo is stored in UAPComboBox so page code can read the selected policy value on
        ' postback.
        UAPComboBox = ctrl
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "UAPComboBox"
        ' Skin and Width are set through a RadDataBoundControl cast; the 265 pixel width fits
        ' inside the 350 pixel label cell opened by the preceding literal.
        DirectCast(ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
        DirectCast(ctrl, Telerik.Web.UI.RadDataBoundControl).Width = New Unit(265.0, UnitType.Pixel)
        ' Items are added to the combo's own Items collection after styling, so the three policy
        ' options exist as soon as the combo is returned.
        __BuildControl__control1158(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245048, 524, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1162() As LiteralControl
        ' Closes the td, tr and table opened in __BuildControl__control1157, then starts the
        ' heading for the policy text editor that follows in the page view.
        Dim ctrl As New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245572, 230, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1164() As Telerik.Web.UI.EditorCssFile
        Dim cssFile As New Telerik.Web.UI.EditorCssFile()
        ' The "~" prefix resolves against the application root, so the editor's content area is
        ' styled by this stylesheet wherever the page is mounted.
        cssFile.Value = "~/App_Themes/EditorContentArea.css"
        Return cssFile
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1163(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
        Dim cssFile As Telerik.Web.UI.EditorCssFile = __BuildControl__control1164()
        ' The collection is cast to its strongly typed base so that Add can be called with an
        ' EditorCssFile.
        DirectCast(__ctrl, Telerik.Web.StronglyTypedStateManagedCollection(Of Telerik.Web.UI.EditorCssFile)).Add(cssFile)
    End Sub

    ''' <summary>
    ''' Builds the rich-text editor holding the user acceptance policy text and stores it in
    ''' RadEditor1 so page code can load and save its content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Telerik.Web.UI.RadEditor
        Dim ctrl As New Telerik.Web.UI.RadEditor()
        RadEditor1 = ctrl
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "RadEditor1"
        ctrl.Skin = "Metro"
        ' Width is 100 percent of the containing div, which has 10px padding, while the height is
        ' a fixed 330 pixels.
        ctrl.Width = New Unit(100.0, UnitType.Percentage)
        ctrl.Height = New Unit(330.0, UnitType.Pixel)
        ' With NewLineMode P, pressing Enter starts a new paragraph element rather than inserting
        ' a line break.
        ctrl.NewLineMode = Telerik.Web.UI.EditorNewLineModes.P
        ' The toolbar layout is read from this XML file under App_Data, so toolbar changes are
        ' made in that file, not here.
        ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        ' The numeric value is cast straight to the enum, so it is used exactly as given even if
        ' no single named member matches it.
        ctrl.StripFormattingOnPaste = CType(512, Telerik.Web.UI.EditorStripFormattingOptions)
        ' Only Design and Preview are combined, so the editor offers no raw HTML mode.
        ctrl.EditModes = Telerik.Web.UI.EditModes.Design Or Telerik.Web.UI.EditModes.Preview
        ' Enum.ToObject turns the integer into an EditorFilters value, which allows a combined
        ' flag value to be assigned even when no single named member equals it.
        ctrl.ContentFilters = CType(System.Enum.ToObject(GetType(Telerik.Web.UI.EditorFilters), 98947), Telerik.Web.UI.EditorFilters)
        ' The inline margin is set as a raw attribute, so it is written to the editor's markup as
        ' given and is not handled as a typed property.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")
        ' The content stylesheet is attached last, after the editor's other settings.
        __BuildControl__control1163(ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 245802, 638, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1165() As LiteralControl
        ' Closes the padded div opened in __BuildControl__control1157 and ends the policy tab's
        ' markup.
        Dim ctrl As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246440, 46, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the policy tab as opening HTML, the policy combo, a closing-table literal, the
    ''' editor and a closing-div literal. The markup only nests correctly in this exact order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        UAPPage = ctrl
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "UAPPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control1157()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlUAPComboBox())
        parser.AddParsedSubObject(__BuildControl__control1162())
        parser.AddParsedSubObject(__BuildControlRadEditor1())
        parser.AddParsedSubObject(__BuildControl__control1165())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244471, 2037, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1166() As LiteralControl
        ' Marks the end of the last tab view; it is the final child the multi-page receives.
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246508, 74, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the container for every settings tab. Children alternate between separator literals
    ''' and page views, giving 20 page views in the order below. For example, UsageTrackingPage is
    ''' the 19th and UAPPage the 20th, so as zero-based indexes they are 18 and 19.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = ctrl
        DirectCast(ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(ctrl, Control).ID = "RadMultiPage1"
        ' SelectedIndex 0 opens on the first page view added below, the Active Directory options
        ' view.
        ctrl.SelectedIndex = 0
        ' Width and CssClass are set through a RadWebControl cast; the 1193 pixel width is close
        ' to the 1195 pixel button row built in __BuildControl__control1167.
        DirectCast(ctrl, Telerik.Web.UI.RadWebControl).Width = New Unit(1193.0, UnitType.Pixel)
        DirectCast(ctrl, Telerik.Web.UI.RadWebControl).CssClass = "multiPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control72()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(openingLiteral)
        parser.AddParsedSubObject(__BuildControlActiveDirectoryOptionsPage())
        parser.AddParsedSubObject(__BuildControl__control171())
        parser.AddParsedSubObject(__BuildControlAllowedIPPage())
        parser.AddParsedSubObject(__BuildControl__control201())
        parser.AddParsedSubObject(__BuildControlAPIKeyPage())
        parser.AddParsedSubObject(__BuildControl__control240())
        parser.AddParsedSubObject(__BuildControlRadPageView1())
        parser.AddParsedSubObject(__BuildControl__control287())
        parser.AddParsedSubObject(__BuildControlAuthenticationPage())
        parser.AddParsedSubObject(__BuildControl__control409())
        parser.AddParsedSubObject(__BuildControlBrandingPage())
        parser.AddParsedSubObject(__BuildControl__control495())
        parser.AddParsedSubObject(__BuildControlCheckUpdatesPage())
        parser.AddParsedSubObject(__BuildControl__control507())
        parser.AddParsedSubObject(__BuildControlEmailOptionsPage())
        parser.AddParsedSubObject(__BuildControl__control554())
        parser.AddParsedSubObject(__BuildControlFolderOptionsPage())
        parser.AddParsedSubObject(__BuildControl__control568())
        parser.AddParsedSubObject(__BuildControlHighAvailabilityPage())
        parser.AddParsedSubObject(__BuildControl__control575())
        parser.AddParsedSubObject(__BuildControlHostsPage())
        parser.AddParsedSubObject(__BuildControl__control602())
        parser.AddParsedSubObject(__BuildControlMiscellaneousPage())
        parser.AddParsedSubObject(__BuildControl__control676())
        parser.AddParsedSubObject(__BuildControlMobileAccessPage())
        parser.AddParsedSubObject(__BuildControl__control727())
        parser.AddParsedSubObject(__BuildControlPasswordListOptionsPage())
        parser.AddParsedSubObject(__BuildControl__control988())
        parser.AddParsedSubObject(__BuildControlPasswordOptionsPage())
        parser.AddParsedSubObject(__BuildControl__control1070())
        parser.AddParsedSubObject(__BuildControlPasswordResetPage())
        parser.AddParsedSubObject(__BuildControl__control1086())
        parser.AddParsedSubObject(__BuildControlProxyServerPage())
        parser.AddParsedSubObject(__BuildControl__control1103())
        parser.AddParsedSubObject(__BuildControlRadPageView2())
        parser.AddParsedSubObject(__BuildControl__control1145())
        parser.AddParsedSubObject(__BuildControlUsageTrackingPage())
        parser.AddParsedSubObject(__BuildControl__control1156())
        parser.AddParsedSubObject(__BuildControlUAPPage())
        parser.AddParsedSubObject(__BuildControl__control1166())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31391, 215214, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1167() As LiteralControl
        ' Opens a 1195px row with a right-floated inner div that holds the two save buttons. Both
        ' divs are closed in __BuildControl__control1171 after the buttons are added.
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 1195px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246605, 107, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1168() As LiteralControl
        Dim ctrl As New LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246843, 4, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim ctrl As New LinkButton()
        ' SaveButton is assigned to its field first, so its server click handling refers to this
        ' instance.
        SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ' With CausesValidation off, a click on this button does not run the page's server-side
        ' validators during the postback, unlike SaveCloseButton, which keeps the default of true.
        ctrl.CausesValidation = False
        ' The client script result is returned from the click handler, so when checkPageValid
        ' returns false the browser does not post back.
        ctrl.OnClientClick = "return checkPageValid()"
        Dim captionLiteral As LiteralControl = __BuildControl__control1168()
        Dim parser As IParserAccessor = ctrl
        ' The caption "Save" is a literal child of the link, so it renders as the link's inner
        ' text.
        parser.AddParsedSubObject(captionLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246712, 152, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1169() As LiteralControl
        ' A whitespace-only literal; it keeps the two buttons as separate inline elements with
        ' spacing between them.
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246864, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1170() As LiteralControl
        Dim ctrl As New LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246985, 12, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Save &amp; Close link. It shares SaveButton's CSS class and client-side check but
    ''' leaves CausesValidation at its default, so server validators do run when it is clicked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As LinkButton
        Dim ctrl As New LinkButton()
        SaveCloseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveCloseButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "return checkPageValid()"
        Dim captionLiteral As LiteralControl = __BuildControl__control1170()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(captionLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 246874, 140, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1171() As LiteralControl
        ' Closes the float and row divs opened in __BuildControl__control1167, then adds vertical
        ' spacing before the validators.
        Dim ctrl As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247014, 64, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Requires a value in the control with ID InactivityTimeout. The validator sits outside the
    ''' tab views, but the ID must still resolve from its naming container when validation runs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator3"
        ctrl.ControlToValidate = "InactivityTimeout"
        ' Display None renders nothing at the validator's own position, so its ErrorMessage
        ' appears only where validator messages are gathered.
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Inactivity Time Out is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247078, 209, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1172() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247287, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator1"
        ' This targets the inactivity timeout that applies to allowed IP ranges, a different
        ' control from the one checked by RequiredFieldValidator3.
        ctrl.ControlToValidate = "RemoteInactivityTimeout"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247297, 237, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1173() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247534, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator6"
        ' Fails validation when the AutoClearClipboard control is left empty; the message names
        ' the field for the user.
        ctrl.ControlToValidate = "AutoClearClipboard"
        ctrl.Display = ValidatorDisplay.None
        ctrl.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247544, 220, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1174() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247764, 10, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
        Dim ctrl As New RequiredFieldValidator()
        RequiredFieldValidator7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator7"
        ctrl.ControlToValidate = "AutoHidePasswords"
        ctrl.Display = ValidatorDisplay.None
        ' The validator starts disabled, so it does not check AutoHidePasswords or report its
        ' message unless Enabled is set to true.
        ctrl.Enabled = False
        ctrl.ErrorMessage = "Set Time is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247774, 214, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1175() As LiteralControl
        ' A trailing whitespace literal that separates the last validator from whatever markup
        ' follows it.
        Dim ctrl As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 247988, 10, True})
        Return ctrl
    End Function
End Class
End Namespace
