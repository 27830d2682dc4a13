' Builds part of an admin settings page's control tree at runtime. It creates a tab page view
' holding a text box, a radio list, hour and minute drop-downs, and the literal HTML between them,
' then the opening markup and option items of an authentication drop-down. Each item builder
' creates one RadComboBoxItem, applies the page's stylesheet skin, sets its text and value, and
' returns it. Collection builders call the item builders in a fixed order and add each result,
' which sets the display order. The page-view builder adds every child in sequence. Raw HTML tags
' that open in one literal close in a later one, so that sequence also keeps the markup balanced.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control264 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Construction, skinning and property setting all happen on this one reference, which is
        ' then returned to the collection builder that appends it to the hour list.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' ApplyStyleSheetSkin runs before Text and Value are set. Any stylesheet-theme values land
        ' first, and the explicit assignments below take precedence over them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are the same string, so the selected text and the selected value both
        ' give the hour. This builder supplies the seventeenth hour entry, so zero-based index 16
        ' holds 16.
        ctrl.Text = "16"
        ctrl.Value = "16"
        ' The finished item goes to the page-inspector trace hook with fixed arguments only after
        ' its text and value are set, and is then returned unchanged.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67824, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control265 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the eighteenth hour entry, so zero-based index 17 holds 17, and a posted value
        ' of 17 parses directly to hour 17.
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67930, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control266 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Same pattern as the previous item: index 18 holds 18, keeping position and hour equal
        ' for these last entries.
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68036, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The value has no prefix or padding, so an integer parse of 19 needs no trimming.
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68142, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This hour item is 20. The minute list also has an item 20, but each lives in its own
        ' combo's Items collection, so the two never clash.
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68248, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control269 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Index 21 holds 21. Inserting a builder call ahead of this one in the collection builder
        ' would shift every later index by one.
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68354, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and value are kept identical here as in every other hour item, so either property
        ' can be read back.
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68460, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control271 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control271() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the last hour item, added as the twenty-fourth entry, so 23 is the final choice
        ' at the bottom of the drop-down.
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68566, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control247(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Receives the hour combo's Items collection. Each builder result is added right away, so
        ' items appear in exactly this call order, twenty-four in all.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control248()
        ' Add appends to the end of the collection. Reordering these pairs or repeating one would
        ' change the list the user sees and the index of each hour.
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control249()
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control250()
        __ctrl.Add(ctrl3)
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control251()
        __ctrl.Add(ctrl4)
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control252()
        __ctrl.Add(ctrl5)
        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control253()
        __ctrl.Add(ctrl6)
        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control254()
        __ctrl.Add(ctrl7)
        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control255()
        __ctrl.Add(ctrl8)
        Dim ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control256()
        __ctrl.Add(ctrl9)
        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control257()
        __ctrl.Add(ctrl10)
        Dim ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control258()
        __ctrl.Add(ctrl11)
        Dim ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control259()
        __ctrl.Add(ctrl12)
        Dim ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control260()
        __ctrl.Add(ctrl13)
        Dim ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control261()
        __ctrl.Add(ctrl14)
        Dim ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control262()
        __ctrl.Add(ctrl15)
        Dim ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control263()
        __ctrl.Add(ctrl16)
        ' From here the entries come from the builders above: entry 17 holds 16, and the last
        ' entry holds 23, so each of these final eight items sits at the zero-based index equal to
        ' its hour.
        Dim ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control264()
        __ctrl.Add(ctrl17)
        Dim ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control265()
        __ctrl.Add(ctrl18)
        Dim ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control266()
        __ctrl.Add(ctrl19)
        Dim ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control267()
        __ctrl.Add(ctrl20)
        Dim ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control268()
        __ctrl.Add(ctrl21)
        Dim ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control269()
        __ctrl.Add(ctrl22)
        Dim ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control270()
        __ctrl.Add(ctrl23)
        Dim ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control271()
        ' The twenty-fourth and final Add. Nothing is added after it, so 23 stays last.
        __ctrl.Add(ctrl24)
    End Sub

    '''<summary>
    '''__BuildControlArchive_HourRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlArchive_HourRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' The new combo is stored in the page's Archive_HourRadComboBox field before any property
        ' is set, so page code can read the chosen hour through that field once the tree is built.
        Me.Archive_HourRadComboBox = ctrl
        ' The skin is applied before the explicit Skin, sizes and CSS class below, so those
        ' explicit settings win over any stylesheet-theme values.
        ctrl.ApplyStyleSheetSkin(Me)
        ' A fixed ID gives the control the same identity on every request, which ASP.NET relies on
        ' to restore its view state and posted selection.
        ctrl.ID = "Archive_HourRadComboBox"
        ctrl.Skin = "Metro"
        ' The drop-down panel is 280 pixels wide against a 45-pixel box, over six times wider (280
        ' / 45 ≈ 6.2), and DropDownCssClass names the style applied to that panel.
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Items are filled only after the styling properties, through the helper that adds the
        ' twenty-four hour entries in order.
        Me.__BuildControl__control247(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 65857, 2891, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control272 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control272() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Rendered right after the hour drop-down: a line break, a non-breaking space and the word
        ' Hour as its visible label. The surrounding whitespace only shapes the HTML source.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf &
                "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68748, 106, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control274 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control274() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' This is the first minute item. The minute list steps by five from 00 to 55, so every
        ' value it offers is a multiple of five between 0 and 55.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69119, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control275 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control275() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 05 keeps its leading zero in both Text and Value. A string comparison must include the
        ' zero, while an integer parse yields 5.
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69221, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control276 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control276() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the third minute entry at index 2, and 2 × 5 = 10, matching its value.
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69323, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control277 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control277() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Index 3 holds 15. Position times five equals the minute for every item in this list.
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69425, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control278 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control278() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Minute 20 sits at index 4.
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69527, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control279() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Values stay two-digit strings throughout, so they sort correctly as text as well as
        ' numbers.
        ctrl.Text = "25"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69629, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 30 is the seventh entry, at index 6 (6 × 5 = 30).
        ctrl.Text = "30"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69731, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control281() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 35 continues the five-minute step. No minute between the steps, such as 33, can be
        ' chosen from this list.
        ctrl.Text = "35"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69833, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control282 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control282() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 40 is at index 8.
        ctrl.Text = "40"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 69935, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control283 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control283() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 45 is at index 9.
        ctrl.Text = "45"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70037, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control284 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control284() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' 50 is at index 10.
        ctrl.Text = "50"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70139, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control285 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control285() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the last minute entry at index 11 (11 × 5 = 55). With 23 as the last hour, 23:55
        ' is the latest time the two lists together can express.
        ctrl.Text = "55"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70241, 48, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control273(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Twelve items are added in ascending order from 00 to 55 into the minute combo's
        ' collection. The call order fixes what the user sees.
        Dim ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control274()
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control275()
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control276()
        __ctrl.Add(ctrl3)
        Dim ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control277()
        __ctrl.Add(ctrl4)
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control278()
        __ctrl.Add(ctrl5)
        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control279()
        __ctrl.Add(ctrl6)
        Dim ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control280()
        __ctrl.Add(ctrl7)
        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control281()
        __ctrl.Add(ctrl8)
        Dim ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control282()
        __ctrl.Add(ctrl9)
        Dim ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control283()
        __ctrl.Add(ctrl10)
        Dim ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control284()
        __ctrl.Add(ctrl11)
        Dim ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control285()
        ' The twelfth and final Add. Nothing follows it, so 55 stays at the bottom.
        __ctrl.Add(ctrl12)
    End Sub

    '''<summary>
    '''__BuildControlArchive_MinuteRadComboBox builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlArchive_MinuteRadComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        ' Stored in the page's Archive_MinuteRadComboBox field before configuration, mirroring the
        ' hour combo, so page code can read the selected minute.
        Me.Archive_MinuteRadComboBox = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Archive_MinuteRadComboBox"
        ctrl.Skin = "Metro"
        ctrl.DropDownWidth = New Global.System.Web.UI.WebControls.Unit(280.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Same 280-pixel panel, CSS class and 45-pixel width as the hour combo, so the two boxes
        ' look alike side by side.
        ctrl.DropDownCssClass = "multipleRowsColumns"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(45.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filled with the twelve minute entries after all styling is set.
        Me.__BuildControl__control273(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 68854, 1561, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control286 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control286() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Renders the Minute label after the minute drop-down. It then closes the table cells,
        ' rows, tables, inner div, fieldset and outer div opened earlier in this page view, so
        ' removing or reordering it would leave that markup unbalanced.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    &nbsp;Minute" & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                </tr>" & vbCrLf &
                "                            </table>" & vbCrLf &
                "                                 </div>" & vbCrLf &
                "                        </fieldset>" & vbCrLf &
                "                        " & vbCrLf &
                "                    <br />" & vbCrLf & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70415, 524, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPageView1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView1() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView

        ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The page view is stored in the page's RadPageView1 field before any children are added.
        Me.RadPageView1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView1"
        Dim ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control241()
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses for declared markup. Each child joins the page view's controls in call
        ' order.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl

        parser.AddParsedSubObject(ctrl1)
        Dim ctrl2 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAuditArchiveActiveRows()
        ' The text box comes between the first two literals, so it renders inside whatever markup
        ' the first literal opens.
        parser.AddParsedSubObject(ctrl2)
        Dim ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control242()
        parser.AddParsedSubObject(ctrl3)
        Dim ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAuditArchiveAPI()
        parser.AddParsedSubObject(ctrl4)
        Dim ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control246()
        parser.AddParsedSubObject(ctrl5)
        Dim ctrl6 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlArchive_HourRadComboBox()
        ' The hour combo precedes the Hour label literal, and the minute combo follows it.
        ' Swapping these pairs would put each label next to the wrong drop-down.
        parser.AddParsedSubObject(ctrl6)
        Dim ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control272()
        parser.AddParsedSubObject(ctrl7)
        Dim ctrl8 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlArchive_MinuteRadComboBox()
        parser.AddParsedSubObject(ctrl8)
        Dim ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control286()
        ' The closing literal must be added last because it ends the markup that the earlier
        ' literals left open.
        parser.AddParsedSubObject(ctrl9)
        ' Traced only after all nine children are attached, so the page view handed to the hook
        ' already holds its full content.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 63653, 7308, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control287() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' HTML comments passed through to the browser in the page source. They mark where one
        ' tab's content ends and the next begins and do not change what is displayed.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Auditing Data Tab -->" & vbCrLf & vbCrLf &
                "                <!-- Beginning of Authentication Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 70961, 137, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control288 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control288() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Opens a div, a table with row and cell, a fieldset and a nested table with its own row
        ' and cell. All of them stay open, so the authentication drop-down that follows lands
        ' inside the innermost cell, and the closing tags must come from a later literal.
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    The default authentication option in Passwordstate is 'Passthrough AD Authentication'. This authentication option automatically passes your domain credentials from the browser to the Passwordstate web site, and does not require any input from the user." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                    " & vbCrLf &
                "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td style=""vertical-align: top;"">" & vbCrLf &
                "                                 <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
                "                                <legend class=""title"">Web Authentication Options</legend>" & vbCrLf &
                "                                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf &
                "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <td valign=""top"">" & vbCrLf &
                "                                                Please specify which 'System Wide' Authentication method will apply to users who do not have any options selected as per of their 'Preferences' or via a 'User Account Policies'." & vbCrLf &
                "                                                <br /><br />" & vbCrLf & vbCrLf &
                "                                                <strong>Choose Authentication Option:</strong>&nbsp;<br />" & vbCrLf &
                "                                                ")
        ' Traced with the literal after its full HTML string is fixed at construction.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 71158, 1464, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control290() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is the label shown to the user, while Value is a numeric code. Unlike the time
        ' lists, the two differ, so code must read Value to get 0 for this option.
        ctrl.Text = "Passthrough AD Authentication"
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 72891, 74, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control291() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD Authentication"
        ' Code 1. The authentication codes are assigned 0 through 4 in the same order the items
        ' are built, one distinct code per option.
        ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73019, 69, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control292() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and Google Authenticator"
        ' Code 2 pairs manual directory sign-in with an authenticator app as a second step. Only
        ' the Value string identifies it to code.
        ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73142, 79, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control293 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and RSA SecurID Authentication"
        ' Code 3. Each Value is distinct, so the selected value alone identifies the option
        ' regardless of the displayed text.
        ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73275, 85, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control294 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control294() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Manual AD and ScramblePad Authentication"
        ' Code 4 is the highest code among these authentication items, and its Text names a
        ' second-step method like codes 2 and 3.
        ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 73414, 85, False})
        Return ctrl
    End Function

End Class
End Namespace
