' Builds the Hosts tab of the system settings page and the start of the Miscellaneous tab as a
' tree of server controls: static HTML fragments in LiteralControl objects interleaved with text
' boxes, radio button lists and a Telerik combo box. Each builder that makes an input control
' stores it in the matching page field, applies the page's stylesheet skin, sets its ID and
' layout, and passes it to __PageInspector_SetTraceData before returning it.
' __BuildControlHostsPage calls the builders in the exact order the fragments must appear, because
' the literals open and close HTML elements that only balance in that sequence. The stored fields
' let other code in the class reach the heartbeat, offline-host and timeout inputs by name.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder; the same attribute on every
    ''' builder below keeps stepping focused on page logic rather than on control construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As Global.System.Web.UI.LiteralControl
        ' The fragment first closes the fieldset opened by content that HostsPage adds before it.
        ' It then opens the Host Heartbeat Polling fieldset and ends mid-sentence with a
        ' non-breaking space, so the ManagedHostOfflineDays box added next renders inline inside
        ' the bold span.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </fieldset>" & vbCrLf & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Host Heartbeat Polling</legend>" & vbCrLf &
            "                        Each Host will be polled daily to check the online status, during the hours specified for the relevant Operating System. The polling hours per Operating System can be changed on the screen Administration -> Passwordstate Administration -> Host Types and Operating Systems." & vbCrLf &
            "                        " & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <span style=""float: left;""><strong>If a Managed Host cannot be reached for &nbsp;")
        ' Hands the literal and a set of fixed values to __PageInspector_SetTraceData. The same
        ' call ends every builder that returns a control to HostsPage; the ListItem builders and
        ' the item-filling subs skip it.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142127, 717, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' The page field is assigned before configuration, so the instance reached through
        ' ManagedHostOfflineDays is the same one that is added to the tree.
        ManagedHostOfflineDays = textBox
        ' The skin is applied before the explicit properties below, so the width and length set
        ' here override whatever the page's theme gives a TextBox.
        textBox.ApplyStyleSheetSkin(Me)
        ' The ID is the key for this box's posted form value and view state; renaming it would
        ' stop a posted value from reaching the box on postback.
        textBox.ID = "ManagedHostOfflineDays"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength only limits what the browser lets the user type; the box holds text, so any
        ' numeric meaning is up to the code that reads it.
        textBox.MaxLength = 100
        ' With AutoPostBack off, editing the days value sends nothing until the form is submitted
        ' by some other control.
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 142844, 120, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control585() As Global.System.Web.UI.LiteralControl
        ' Closes the bold span opened by the preceding literal, so this fragment must stay
        ' directly after ManagedHostOfflineDays; the radio list that follows completes the
        ' sentence "... Days in a row, then".
        Dim literal As New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142964, 62, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control587() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        ' Selected True on value "0" makes Do Nothing the initial choice for managed hosts
        ' whenever no posted or stored value replaces it.
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' In the managed list, value "1" means set the host to unmanaged. The unmanaged list below
        ' uses "1" for delete, so the same number stands for different actions depending on which
        ' list it comes from.
        item.Value = "1"
        item.Text = "Set the Host to Unmanaged"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control589() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' Delete has value "2" here but "1" in the unmanaged list. For example, SelectedValue "2"
        ' from ManagedHostOfflineProcess and SelectedValue "1" from UnmanagedHostOfflineProcess
        ' both choose Delete the Host.
        item.Value = "2"
        item.Text = "Delete the Host"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control586(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Items are added in the order Do Nothing, Set Unmanaged, Delete, which with horizontal
        ' layout is their left-to-right order on screen. Reordering these calls moves the buttons
        ' but not their values, which each item builder sets explicitly.
        Dim doNothingItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control587()
        items.Add(doNothingItem)
        Dim unmanagedItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control588()
        items.Add(unmanagedItem)
        Dim deleteItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control589()
        items.Add(deleteItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlManagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        ManagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ManagedHostOfflineProcess"
        ' Horizontal repeat direction puts the options on one line beside the floated label span.
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.CausesValidation = False
        ' Choosing an option posts the page back at once. CausesValidation False on the line above
        ' keeps page validators from blocking that postback, for example while a days box holds
        ' text that would fail validation.
        list.AutoPostBack = True
        ' The float style is written through IAttributeAccessor as a raw attribute on the list's
        ' outer element. It matches the float: left span before it, so the label and the options
        ' sit side by side.
        DirectCast(list, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Items are filled into this list's own collection, so the preselected "0" item is the
        ' list's SelectedValue until a user choice or posted data changes it.
        Me.__BuildControl__control586(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 143026, 471, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control590() As Global.System.Web.UI.LiteralControl
        ' Two line breaks end the managed row, and a new floated bold span starts the unmanaged
        ' sentence. It again ends with a non-breaking space so UnmanagedHostOfflineDays follows
        ' inline.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <span style=""float: left;""><strong>If an Unmanaged Host cannot be reached for &nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143497, 152, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineDays() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' Stored in UnmanagedHostOfflineDays before configuration, as with the managed-host box.
        UnmanagedHostOfflineDays = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "UnmanagedHostOfflineDays"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 143649, 122, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control591() As Global.System.Web.UI.LiteralControl
        ' Closes the unmanaged row's span. The text is identical to the managed-row fragment, but
        ' it needs its own instance because a control can sit at only one place in the tree.
        Dim literal As New Global.System.Web.UI.LiteralControl(" Days in a row, then</strong></span>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 143771, 62, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control593() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        ' Do Nothing is also preselected for unmanaged hosts.
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control594() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        ' In this list "1" means delete, unlike the managed list where "1" means set to unmanaged.
        item.Text = "Delete the Host"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control592(ByVal items As Global.System.Web.UI.WebControls.ListItemCollection)
        ' The unmanaged list gets only these two options, added in display order.
        Dim doNothingItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control593()
        items.Add(doNothingItem)
        Dim deleteItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control594()
        items.Add(deleteItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUnmanagedHostOfflineProcess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As New Global.System.Web.UI.WebControls.RadioButtonList()
        UnmanagedHostOfflineProcess = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "UnmanagedHostOfflineProcess"
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        list.CausesValidation = False
        ' Like the managed list, a new selection posts back immediately, and validation is skipped
        ' for that postback.
        list.AutoPostBack = True
        DirectCast(list, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control592(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 143833, 383, False})
        Return list
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control595() As Global.System.Web.UI.LiteralControl
        ' Starts the ping sentence; PingPacketSize fills the gap before " bytes".
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>For the Heartbeat Ping Test, use a Packet Size of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144216, 126, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPingPacketSize() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        PingPacketSize = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PingPacketSize"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 144342, 112, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As Global.System.Web.UI.LiteralControl
        ' Ends the packet-size sentence and starts "send ...", which HBPingRequests completes.
        Dim literal As New Global.System.Web.UI.LiteralControl(" bytes</strong>" & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>For the Heartbeat Ping Test, send ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144454, 123, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHBPingRequests() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HBPingRequests = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBPingRequests"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 144577, 112, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control597() As Global.System.Web.UI.LiteralControl
        ' Sits between HBPingRequests and HBPingTimeout, so the row reads "send [requests] echo
        ' requests, with a timeout of [timeout] milliseconds".
        Dim literal As New Global.System.Web.UI.LiteralControl(" echo requests, with a timeout of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144689, 34, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHBPingTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HBPingTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBPingTimeout"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 144723, 111, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
        ' Ends the ping sentence in milliseconds and opens the open-port sentence, whose value
        ' comes from HBOpenPortTimeout.
        Dim literal As New Global.System.Web.UI.LiteralControl(" milliseconds</strong>" & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <strong>For the Heartbeat Open Port Test, use a timeout of ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144834, 145, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHBOpenPortTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        HBOpenPortTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HBOpenPortTimeout"
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.MaxLength = 100
        textBox.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 144979, 115, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As Global.System.Web.UI.LiteralControl
        ' Tells the user that the port test runs only after a failed ping. It then closes the
        ' heartbeat fieldset and opens the Host Connectivity Timeout Settings fieldset, leaving a
        ' non-breaking space before OpenTimeout.
        Dim literal As New Global.System.Web.UI.LiteralControl(" milliseconds</strong> (port test is only executed if ping test fails)" & vbCrLf &
            "                        </fieldset>" & vbCrLf & vbCrLf & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Host Connectivity Timeout Settings</legend>" & vbCrLf & vbCrLf &
            "                        Specify timeout settings for the execution Discovery, Reset and Password Validation Scripts." & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>Specify the timeout period for establishing a connection to the remote Host:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145094, 577, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOpenTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' AutoPostBack is not set here, so it stays at the TextBox default of off. The box is 100
        ' px wide, twice the heartbeat boxes.
        OpenTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "OpenTimeout"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 145671, 89, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(" milliseconds" & vbCrLf &
            "                        <br />   <br />    " & vbCrLf & vbCrLf &
            "                        <strong>Specify the the maximum time that any operation can run:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145760, 165, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOperationTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' Stored in OperationTimeout; its surrounding text labels the value in milliseconds, the
        ' same unit as OpenTimeout.
        OperationTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "OperationTimeout"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 145925, 94, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
        ' Closes the connectivity fieldset and the div that encloses this tab's content. Together
        ' with the opening literals, this keeps the tab's markup balanced only if no fragment is
        ' dropped or reordered.
        Dim literal As New Global.System.Web.UI.LiteralControl(" milliseconds" & vbCrLf &
            "                        <br /> " & vbCrLf & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                                                             " & vbCrLf &
            "                        " & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146019, 220, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ' Stored in HostsPage before its children are built, so the field refers to the page view
        ' while it is still being filled.
        HostsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "HostsPage"
        Dim introLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control576()
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        ' AddParsedSubObject appends each child to the page view in call order, and each builder
        ' call also assigns its page field. Swapping the calls for ManagedHostOfflineDays and
        ' __BuildControl__control585 would render " Days in a row, then</strong></span>" before
        ' the box and leave the box outside the bold span.
        parser.AddParsedSubObject(introLiteral)
        parser.AddParsedSubObject(Me.__BuildControlVirtualMachineType())
        parser.AddParsedSubObject(Me.__BuildControl__control584())
        parser.AddParsedSubObject(Me.__BuildControlManagedHostOfflineDays())
        parser.AddParsedSubObject(Me.__BuildControl__control585())
        parser.AddParsedSubObject(Me.__BuildControlManagedHostOfflineProcess())
        parser.AddParsedSubObject(Me.__BuildControl__control590())
        parser.AddParsedSubObject(Me.__BuildControlUnmanagedHostOfflineDays())
        parser.AddParsedSubObject(Me.__BuildControl__control591())
        parser.AddParsedSubObject(Me.__BuildControlUnmanagedHostOfflineProcess())
        parser.AddParsedSubObject(Me.__BuildControl__control595())
        parser.AddParsedSubObject(Me.__BuildControlPingPacketSize())
        parser.AddParsedSubObject(Me.__BuildControl__control596())
        parser.AddParsedSubObject(Me.__BuildControlHBPingRequests())
        parser.AddParsedSubObject(Me.__BuildControl__control597())
        parser.AddParsedSubObject(Me.__BuildControlHBPingTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control598())
        parser.AddParsedSubObject(Me.__BuildControlHBOpenPortTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control599())
        parser.AddParsedSubObject(Me.__BuildControlOpenTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control600())
        parser.AddParsedSubObject(Me.__BuildControlOperationTimeout())
        parser.AddParsedSubObject(Me.__BuildControl__control601())
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 140840, 5421, False})
        Return pageView
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As Global.System.Web.UI.LiteralControl
        ' These HTML comments are sent to the browser and only mark where the Hosts tab ends and
        ' the Miscellaneous tab begins in the rendered source.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf &
            "                <!-- Beginning of Miscellaneous Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146261, 120, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and a three-column table whose first row has the locale label, its
        ' required-field asterisk and a colon cell. The value cell is left open for
        ' LocaleComboBox.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf &
            "                       <br />" & vbCrLf &
            "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td class=""tdStyle"">Default Locale (Date Format)<span class=""requiredField"">*</span></td>" & vbCrLf &
            "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf &
            "                            <td class=""tdStyle"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146440, 454, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        LocaleComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LocaleComboBox"
        ' The Metro skin name is set after ApplyStyleSheetSkin, so it overrides any skin from the
        ' page theme.
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxHeight caps the drop-down at 300 px, so a long locale list scrolls instead of
        ' growing. The Sort setting on the next line orders the items by text, ascending.
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        comboBox.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 146894, 140, False})
        Return comboBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As Global.System.Web.UI.LiteralControl
        ' Closes the locale cell and row and opens the Inactivity Time Out row, leaving its value
        ' cell open for InactivityTimeout.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td class=""tdStyle"">Inactivity Time Out (mins)<span class=""requiredField"">*</span></td>" & vbCrLf &
            "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf &
            "                            <td class=""tdStyle"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147034, 359, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        InactivityTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "InactivityTimeout"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' "0" is only the initial text; on postback the posted value loads after creation and
        ' replaces it.
        textBox.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 147393, 96, False})
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As Global.System.Web.UI.LiteralControl
        ' Closes the settings table and prints the Base URL heading with a line break, so SiteURL
        ' appears on its own line below it.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                    </table>" & vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <strong>Specify the Base URL for your site, which is used within the body of emails, permalinks, etc:</strong><br />" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147489, 308, True})
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSiteURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        SiteURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SiteURL"
        ' SiteURL allows 200 characters, double the other boxes. Its 420 px width matches
        ' LocaleComboBox, so the two line up.
        textBox.MaxLength = 200
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 147797, 85, False})
        Return textBox
    End Function

End Class
End Namespace
