' Builds part of the system settings page's Active Directory options tab and the opening of its
' allowed IP ranges tab. Each builder method creates one control or one fixed HTML fragment,
' applies the page skin, passes it to __PageInspector_SetTraceData and returns it to its caller.
' The sync-interval combo box gets its hourly choices from __BuildControl__control132, which calls
' one item builder per entry and adds each result in turn.
' __BuildControlActiveDirectoryOptionsPage then adds controls and HTML fragments to the page view,
' and the order of those calls is the order in which they render. Builders for named controls
' assign the new control to the page's field of the same name before configuring it.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the "2 Hours" choice for the sync-interval list. Value is the interval in minutes, so
    ''' 2 × 60 = 120. The displayed Text and the posted Value must be changed together, or the label
    ''' will no longer match the stored number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        ' Applies the page's stylesheet theme skin first. Properties assigned afterwards, such as
        ' Text and Value, override anything the skin sets.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2 Hours"
        item.Value = "120"
        ' Hands the item and its own fixed set of trace numbers to __PageInspector_SetTraceData.
        ' Each entry's numbers differ, so copying a builder to add an interval means copying these
        ' values as they stand.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43090, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "3 Hours" choice, stored as 3 × 60 = 180 minutes. It follows the same skin, text, value and
    ''' trace pattern as the entry before it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3 Hours"
        item.Value = "180"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43206, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "4 Hours" choice, whose Value is 240, which is 4 × 60 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4 Hours"
        item.Value = "240"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43322, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "5 Hours" choice, with Value 300 minutes. A caller reading the selection gets this string,
    ''' not the hour count.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5 Hours"
        item.Value = "300"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43438, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "6 Hours" choice. 6 hours × 60 gives the Value 360.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6 Hours"
        item.Value = "360"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43554, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "7 Hours" choice, stored as 420 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7 Hours"
        item.Value = "420"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43670, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "8 Hours" choice. 8 × 60 = 480 is the value posted when it is selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8 Hours"
        item.Value = "480"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43786, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "9 Hours" choice, with Value 540 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9 Hours"
        item.Value = "540"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 43902, 54, False})
        Return item
    End Function

    ''' <summary>
    ''' "10 Hours" choice, stored as 600 minutes. From here on, the second trace number changes from
    ''' 54 to 55 along with the longer text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10 Hours"
        item.Value = "600"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44018, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "11 Hours" choice, Value 660 (11 × 60).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11 Hours"
        item.Value = "660"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44135, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "12 Hours" choice. Its 720 minutes are half of the final 1440 entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12 Hours"
        item.Value = "720"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44252, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "13 Hours" choice, stored as 780 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13 Hours"
        item.Value = "780"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44369, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "14 Hours" choice, Value 840 (14 × 60).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14 Hours"
        item.Value = "840"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44486, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "15 Hours" choice, Value 900 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15 Hours"
        item.Value = "900"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44603, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "16 Hours" choice, stored as 960 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16 Hours"
        item.Value = "960"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44720, 55, False})
        Return item
    End Function

    ''' <summary>
    ''' "17 Hours" choice, Value 1020. It is the first four-digit value, and its second trace number
    ''' rises to 56.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17 Hours"
        item.Value = "1020"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44837, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "18 Hours" choice, stored as 1080 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18 Hours"
        item.Value = "1080"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 44955, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "19 Hours" choice, Value 1140 (19 × 60).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19 Hours"
        item.Value = "1140"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45073, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "20 Hours" choice, stored as 1200 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20 Hours"
        item.Value = "1200"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45191, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "21 Hours" choice, Value 1260 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21 Hours"
        item.Value = "1260"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45309, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "22 Hours" choice, stored as 1320 (22 × 60).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22 Hours"
        item.Value = "1320"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45427, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "23 Hours" choice, Value 1380 minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23 Hours"
        item.Value = "1380"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45545, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' "24 Hours" choice, Value 1440 (24 × 60). It is the largest interval offered and the last one
    ''' added to the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "24 Hours"
        item.Value = "1440"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 45663, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the sync-interval combo box's item collection in place. Add order is display order, so
    ''' the choices run from the item built by __BuildControl__control133 through the 1440-minute
    ''' entry. To insert an interval, write a new builder and add its call at the matching position.
    ''' Each call creates a fresh item, so no instance is shared between entries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control132(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item133 As RadComboBoxItem = __BuildControl__control133()
        __ctrl.Add(item133)
        Dim item134 As RadComboBoxItem = __BuildControl__control134()
        __ctrl.Add(item134)
        Dim item135 As RadComboBoxItem = __BuildControl__control135()
        __ctrl.Add(item135)
        Dim item136 As RadComboBoxItem = __BuildControl__control136()
        __ctrl.Add(item136)
        Dim item137 As RadComboBoxItem = __BuildControl__control137()
        __ctrl.Add(item137)
        Dim item138 As RadComboBoxItem = __BuildControl__control138()
        __ctrl.Add(item138)
        Dim item139 As RadComboBoxItem = __BuildControl__control139()
        __ctrl.Add(item139)
        Dim item140 As RadComboBoxItem = __BuildControl__control140()
        __ctrl.Add(item140)
        Dim item141 As RadComboBoxItem = __BuildControl__control141()
        __ctrl.Add(item141)
        Dim item142 As RadComboBoxItem = __BuildControl__control142()
        __ctrl.Add(item142)
        Dim item143 As RadComboBoxItem = __BuildControl__control143()
        __ctrl.Add(item143)
        Dim item144 As RadComboBoxItem = __BuildControl__control144()
        __ctrl.Add(item144)
        Dim item145 As RadComboBoxItem = __BuildControl__control145()
        __ctrl.Add(item145)
        Dim item146 As RadComboBoxItem = __BuildControl__control146()
        __ctrl.Add(item146)
        Dim item147 As RadComboBoxItem = __BuildControl__control147()
        __ctrl.Add(item147)
        Dim item148 As RadComboBoxItem = __BuildControl__control148()
        __ctrl.Add(item148)
        Dim item149 As RadComboBoxItem = __BuildControl__control149()
        __ctrl.Add(item149)
        Dim item150 As RadComboBoxItem = __BuildControl__control150()
        __ctrl.Add(item150)
        Dim item151 As RadComboBoxItem = __BuildControl__control151()
        __ctrl.Add(item151)
        Dim item152 As RadComboBoxItem = __BuildControl__control152()
        __ctrl.Add(item152)
        Dim item153 As RadComboBoxItem = __BuildControl__control153()
        __ctrl.Add(item153)
        Dim item154 As RadComboBoxItem = __BuildControl__control154()
        __ctrl.Add(item154)
        Dim item155 As RadComboBoxItem = __BuildControl__control155()
        __ctrl.Add(item155)
        Dim item156 As RadComboBoxItem = __BuildControl__control156()
        __ctrl.Add(item156)
        Dim item157 As RadComboBoxItem = __BuildControl__control157()
        __ctrl.Add(item157)
        Dim item158 As RadComboBoxItem = __BuildControl__control158()
        __ctrl.Add(item158)
        Dim item159 As RadComboBoxItem = __BuildControl__control159()
        __ctrl.Add(item159)
        Dim item160 As RadComboBoxItem = __BuildControl__control160()
        __ctrl.Add(item160)
        Dim item161 As RadComboBoxItem = __BuildControl__control161()
        __ctrl.Add(item161)
        Dim item162 As RadComboBoxItem = __BuildControl__control162()
        __ctrl.Add(item162)
        Dim item163 As RadComboBoxItem = __BuildControl__control163()
        __ctrl.Add(item163)
        Dim item164 As RadComboBoxItem = __BuildControl__control164()
        __ctrl.Add(item164)
        Dim item165 As RadComboBoxItem = __BuildControl__control165()
        __ctrl.Add(item165)
        Dim item166 As RadComboBoxItem = __BuildControl__control166()
        __ctrl.Add(item166)
        Dim item167 As RadComboBoxItem = __BuildControl__control167()
        __ctrl.Add(item167)
        Dim item168 As RadComboBoxItem = __BuildControl__control168()
        __ctrl.Add(item168)
    End Sub

    ''' <summary>
    ''' Builds the combo box that selects the Active Directory sync interval.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncInterval() As RadComboBox
        Dim comboBox As New RadComboBox()
        ' Assigns the page field before any configuration, so the field and the returned control
        ' are the same object.
        ADSyncInterval = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "ADSyncInterval"
        comboBox.Skin = "Metro"
        ' Sets the box to 180 pixels wide. MaxHeight then limits the drop-down to 220 pixels, so
        ' with this many entries the list scrolls rather than growing.
        Dim size As New Unit(180.0R, UnitType.Pixel)
        comboBox.Width = size
        size = New Unit(220.0R, UnitType.Pixel)
        comboBox.MaxHeight = size
        ' Posts the page back to the server as soon as the selected interval changes.
        comboBox.AutoPostBack = True
        ' Fills the items only after the box is configured. Passing comboBox.Items lets
        ' __BuildControl__control132 add directly into the control's own collection.
        __BuildControl__control132(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 41312, 4549, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Fixed HTML that starts with closing td, tr and table tags. It only yields valid markup when
    ''' placed after the fragments that opened those tags, which is where
    ''' __BuildControlActiveDirectoryOptionsPage adds it. It ends with the label for the pause text
    ''' box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                </td>" & vbCrLf &
            "                                            </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                                 " & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                   <strong>When synchronizing Security Groups, or querying the status of an AD User Account, pause for (x) seconds between consecutive calls to Active Directory</strong>:<br />" & vbCrLf &
            "                               ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 45861, 597, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the text box for the pause between consecutive Active Directory calls. The label
    ''' before it gives the unit as seconds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupSyncPause() As TextBox
        Dim textBox As New TextBox()
        SecurityGroupSyncPause = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SecurityGroupSyncPause"
        ' MaxLength caps typed input at 100 characters. Only the length is limited here, not the
        ' content.
        textBox.MaxLength = 100
        Dim size As New Unit(300.0R, UnitType.Pixel)
        textBox.Width = size
        ' Starts empty, so the box shows a value only if something assigns Text after
        ' construction.
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 46458, 108, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Fixed HTML that must come directly after the pause box, so the note about 0 meaning no pause
    ''' reads on the same line. It then closes the div, the fieldset and the outer div of the Active
    ''' Directory tab.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As LiteralControl
        Dim literal As New LiteralControl(" (Setting to 0 will cause no pause)" & vbCrLf &
            "                                 </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46566, 215, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the Active Directory options tab as a RadPageView. The local variables are
    ''' declared in a different order from the one in which they are added. Rendering follows the
    ''' AddParsedSubObject calls: the intro, four radio button lists, the hour and minute combo
    ''' boxes, the sync interval and the pause box, each followed by its HTML fragment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As RadPageView
        Dim pageView As New RadPageView()
        ActiveDirectoryOptionsPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "ActiveDirectoryOptionsPage"
        Dim introLiteral As LiteralControl = __BuildControl__control73()
        Dim hourComboBox As RadComboBox
        Dim hourLiteral As LiteralControl
        Dim minuteComboBox As RadComboBox
        Dim minuteLiteral As LiteralControl
        Dim intervalComboBox As RadComboBox
        Dim intervalLiteral As LiteralControl
        Dim pauseTextBox As TextBox
        Dim pauseLiteral As LiteralControl
        Dim autoAddUsersList As RadioButtonList
        Dim autoAddUsersLiteral As LiteralControl
        Dim enabledStatusList As RadioButtonList
        Dim enabledStatusLiteral As LiteralControl
        Dim deleteStatusList As RadioButtonList
        Dim deleteStatusLiteral As LiteralControl
        Dim noSecurityGroupsList As RadioButtonList
        Dim noSecurityGroupsLiteral As LiteralControl
        ' Adds each control through IParserAccessor, which appends it to the page view's child
        ' controls. The order of calls therefore fixes both the control order and the HTML order.
        Dim parser As IParserAccessor = CType(pageView, IParserAccessor)
        ' The intro fragment goes first because later fragments close tags it may open. Moving it
        ' would break the nesting.
        parser.AddParsedSubObject(introLiteral)
        autoAddUsersList = __BuildControlADSyncAutoAddUsers()
        parser.AddParsedSubObject(autoAddUsersList)
        autoAddUsersLiteral = __BuildControl__control77()
        parser.AddParsedSubObject(autoAddUsersLiteral)
        enabledStatusList = __BuildControlSyncADEnabledStatus()
        parser.AddParsedSubObject(enabledStatusList)
        enabledStatusLiteral = __BuildControl__control81()
        parser.AddParsedSubObject(enabledStatusLiteral)
        deleteStatusList = __BuildControlSyncADDeleteStatus()
        parser.AddParsedSubObject(deleteStatusList)
        deleteStatusLiteral = __BuildControl__control86()
        parser.AddParsedSubObject(deleteStatusLiteral)
        noSecurityGroupsList = __BuildControlADNoSecurityGroups()
        parser.AddParsedSubObject(noSecurityGroupsList)
        noSecurityGroupsLiteral = __BuildControl__control91()
        parser.AddParsedSubObject(noSecurityGroupsLiteral)
        ' The hour and minute combo boxes are added after all four radio button lists, even though
        ' they are declared first.
        hourComboBox = __BuildControlAD_HourRadComboBox()
        parser.AddParsedSubObject(hourComboBox)
        hourLiteral = __BuildControl__control117()
        parser.AddParsedSubObject(hourLiteral)
        minuteComboBox = __BuildControlAD_MinuteRadComboBox()
        parser.AddParsedSubObject(minuteComboBox)
        minuteLiteral = __BuildControl__control131()
        parser.AddParsedSubObject(minuteLiteral)
        ' The interval box must sit between the minute fragment and __BuildControl__control169.
        ' That fragment's closing tags end the table that holds this box.
        intervalComboBox = __BuildControlADSyncInterval()
        parser.AddParsedSubObject(intervalComboBox)
        intervalLiteral = __BuildControl__control169()
        parser.AddParsedSubObject(intervalLiteral)
        pauseTextBox = __BuildControlSecurityGroupSyncPause()
        parser.AddParsedSubObject(pauseTextBox)
        ' The last child. Its closing tags end the tab's fieldset and container div, so nothing
        ' should be added after it inside this page view.
        pauseLiteral = __BuildControl__control170()
        parser.AddParsedSubObject(pauseLiteral)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 31589, 15214, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Fixed fragment placed between tab views. It emits HTML comments marking where one tab ends
    ''' and the next begins; they appear in the page source but are not displayed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                <!-- End of Active Directory Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Allowed IP Address Ranges Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46803, 151, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opening markup of the allowed IP ranges tab: instructions, a fieldset with a legend, and a
    ''' table whose first cell is left open. The AllowedIPRanges text box lands inside that cell
    ''' only if it is added right after this fragment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                        By default, all IP Addresses are allowed to make access the Passwordstate web site and make calls to the API. If you want to restrict which IP Addresses can do this, you can <strong>specify the Allowed IP Ranges below</strong>.<br /><br />" & vbCrLf &
            "                        <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf &
            "                        <strong>Note 2:</strong> Specify one IP Address or range per line<br />" & vbCrLf &
            "                        <strong>Note 3:</strong> Regardless of the settings below, you will always be able to access Passwordstate if logged into your web server directly, or via the Emergency Access account<br /><br />" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Web Site Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate web site below.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47009, 1339, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the multi-line box for allowed IP ranges, which the instructions above ask to hold
    ''' one address or range per line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPRanges() As TextBox
        Dim textBox As New TextBox()
        AllowedIPRanges = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AllowedIPRanges"
        Dim size As New Unit(950.0R, UnitType.Pixel)
        textBox.Width = size
        textBox.TextMode = TextBoxMode.MultiLine
        ' Rows sets only the visible height of seven lines. More lines can be entered and the box
        ' scrolls, because Rows limits nothing.
        textBox.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 48348, 107, False})
        Return textBox
    End Function

End Class
End Namespace
